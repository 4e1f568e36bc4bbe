' Edits one record of a table whose name comes from the form's own name, through a toolbar of new,
' save, delete, search, navigate, print and default buttons that the keyboard handlers also
' trigger. The constructor sets the backtick-quoted table name, a view name kept only when that
' view exists, the owner criterion and an optional starting id, then collects the bound field
' controls; Load then fetches that id. Localizar is the one path that fills the fields from the
' database and reapplies the toolbar state. It clears ibln_control_search while it runs, so the
' focus handlers on Txt_Id and the other fields ignore the text it writes. idbl_Ctrl_Ids remembers
' the id last shown or focused, so leaving Txt_Id searches only when the id changed, and on
' closing the owner can be notified through a method named at construction.
Partial Public Class Frm_Cadastro_Pn_Estrutura_Estais

    ''' <summary>
    ''' Owner criterion from the caller; when non-empty, Load and Localizar disable Txt_Id, and it
    ''' is passed to every Search and Search_Table_Dinamic call.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id last loaded into or focused in Txt_Id, 0 meaning none; Txt_Id_LostFocus compares against
    ''' it to skip reloading the same record, and a positive value from the constructor makes Load
    ''' fetch it.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' False while Localizar or a key handler is acting, so that programmatic focus moves and text
    ''' writes do not trigger a search, select-all or case change in the focus handlers.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, invoked late-bound with this form as its argument while
    ''' closing; empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Result of Normalize_Table_Name on the form name, wrapped in backticks; callers strip the
    ''' backticks where a bare name is needed.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted `vw_` name built from the bare table name; emptied by the constructor when
    ''' that view does not exist.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Field controls bound to the table, collected once by Initialize_Controls and handed to every
    ''' Search call in Localizar.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    ''' <summary>
    ''' Parameters_Forms is optional; with Nothing the form opens with no owner criterion, no close
    ''' callback and no starting record.
    ''' </summary>
    Public Sub New(Optional Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        MyBase.New

        Me.InitializeComponent()
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before re-wrapping, so a table name `x` yields the view name
        ' `vw_x`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' IIf substitutes empty strings for Nothing so the later .Trim calls on these fields
            ' never receive Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id is kept; zero or negative leaves idbl_Ctrl_Ids at 0 so Load does
            ' no search, and the owner-criterion toolbar rule is applied only in this branch.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Initialize_Controls runs on the UI thread before the form loads, so
        ' ICtrl_Fields_Control_Search is filled by the time Localizar is called, including from Load.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()
        ' Get_Fields_Control receives the bare table name, with the backticks removed.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, istr_Table_Name.Replace("`", ""), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Pn_Estrutura_Estais_Load(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles MyBase.Load

        If Not Me.Owner Is Nothing Then Me.Icon = Me.Owner.Icon

        ' Without an owner criterion the toolbar gets its default state via the Excluir caption;
        ' with one, Txt_Id is locked so no other id can be typed in.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If

        ' A positive id from the constructor is loaded with broad navigation once the form is
        ' showing.
        If idbl_Ctrl_Ids > 0 Then
            Me.Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Pn_Estrutura_Estais_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        ' The form is disposed as soon as it closes, so it cannot be shown again after closing.
        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Pn_Estrutura_Estais_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If Not Me.Owner Is Nothing Then
            ' CallByName resolves the method at run time; if the owner has no public method of
            ' that name taking one argument, the call throws while closing.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key clicks first, previous, next or last, and Ctrl+F3 clicks Localizar,
    ''' only with no Alt or Shift held and only when the button is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Pn_Estrutura_Estais_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If

    End Sub

    Private Sub Frm_Cadastro_Pn_Estrutura_Estais_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.Control Then
            ' Cleared while the shortcut's button runs so focus changes it causes do not start a
            ' Txt_Id search; restored after the Select.
            Me.ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F acts as Novo while Fechar is disabled and closes the form otherwise;
                ' Escape below follows the same rule.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These Ctrl keys match a case but do nothing, and because SuppressKeyPress stays
                ' False the key still reaches the focused control.
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select

            Me.ibln_control_search = True

        Else
            ' Keys held with Alt or Shift bypass the function-key map entirely.
            If Not e.Alt AndAlso Not e.Shift Then

                Me.ibln_control_search = False

                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    ' F5, F11 and F12 are swallowed with no action.
                    Case Keys.F5
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True

                    Case Keys.F12
                        e.SuppressKeyPress = True

                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter

                        ' The flag is set back before moving focus so the left control's LostFocus
                        ' and the next control's GotFocus run their normal logic; Enter thus moves
                        ' forward like Tab, among tab stops, including nested controls, without
                        ' wrapping.
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    ' F4 and F9 match but are not suppressed.
                    Case Keys.F4

                    Case Keys.F9

                End Select

                Me.ibln_control_search = True

            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The caption is read after the rule call, lowercased and stripped of its & mnemonic, and
        ' compared with CO_Rule_New to choose whether Txt_Id or Txt_Sigla gets focus.
        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Me.Txt_Id.Enabled Then Me.Txt_Id.Focus()
        Else
            If Me.Txt_Sigla.Enabled Then Me.Txt_Sigla.Focus()
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim Espaco As Integer = -1
        ' An empty or non-numeric id is sent to Save as 0.
        Dim idbl_Cod_New_Old As Double = IIf(Microsoft.VisualBasic.IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)

        ' Save returns a status: 1 resets the toolbar, 2 means the record is deactivated and asks
        ' to reactivate it, and any other value leaves the form as it is.
        Espaco = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, idbl_Cod_New_Old, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If Espaco = 1 Then ' Novo..
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf Espaco = 2 Then

            ' Button2 is the default, so pressing Enter on this prompt declines reactivation.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & _
            "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, System.Windows.Forms.MessageBoxButtons.YesNo, _
            System.Windows.Forms.MessageBoxIcon.Question, System.Windows.Forms.MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The toolbar is reset only when reactivation succeeds.
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, idbl_Cod_New_Old, "", "") Then
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The id falls back to 0 when not numeric, and the toolbar is reset only when Exclude
        ' returns True.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(Microsoft.VisualBasic.IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), "", "", True) = True Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    ''' <summary>
    ''' Five buttons share this handler; it branches on the lowercased button name containing a
    ''' marker constant, and the first matching branch wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
       Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click

        Dim Button_Name As String = sender.Name.ToString.ToLower

        If Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then

            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the current id, or 0 when Txt_Id is not numeric.
            Me.Localizar(IIf(Microsoft.VisualBasic.IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' Previous falls back to 1, not 0, when Txt_Id is not numeric.
            Me.Localizar(IIf(Microsoft.VisualBasic.IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last pass id 0 and leave the position to the navigate type.
            Me.Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Me.Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If

        Button_Name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Call Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Only a numeric, positive id is marked as the default registry.
        If Microsoft.VisualBasic.IsNumeric(Me.Txt_Id.Text) Then
            If Me.Txt_Id.Text > 0 Then
                Call Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Me.Txt_Id.Text, "", "")
            End If
        End If

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Double-clicking the status bar opens the audit view for the current id, or 0 when Txt_Id
        ' is not numeric.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(Microsoft.VisualBasic.IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))

    End Sub

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As EventArgs) _
        Handles Txt_Id.LostFocus

        ' A positive id differing from the one recorded on entry loads that record: entering at 5
        ' and typing 7 searches 7 on leaving, while retyping 5 does nothing; empty text becomes
        ' "0" and other non-numeric text is left as it is.
        If ibln_control_search Then
            If IIf(Microsoft.VisualBasic.IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CType(sender.text, Double) Then
                    Call Localizar(CType(sender.Text, Double))
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If

    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search Then
            sender.SelectAll()

            ' Records the id on entry so LostFocus can tell whether it changed.
            idbl_Ctrl_Ids = CType(IIf(IsNumeric(sender.Text), sender.Text, 0), Double)
        End If

    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress

        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar)

    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        ' F3 inside Txt_Id clicks Localizar without the enabled and visible checks the form-level
        ' F3 makes.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Selects all text on entry unless focus was moved programmatically.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus

        If ibln_control_search Then
            sender.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is recased on leaving, through Get_First_ToUpper.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search Then
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If

    End Sub

    ''' <summary>
    ''' Loads a record by id and navigate type, "Geral" when omitted; a result of -1 leaves the
    ''' toolbar alone, 1 records the shown id, 0 resets Txt_Id to 0 and focuses it when enabled, and
    ''' any result of 0 or more reapplies the toolbar rule with the Localizar caption.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "Geral")

        Dim Espaco As Integer = -1
        ' Cleared so the writes to Txt_Id and the Focus call below do not re-enter through its
        ' LostFocus and GotFocus handlers.
        ibln_control_search = False

        ' Localiza o registro ... 
        Espaco = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, istr_Table_Name, Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If Espaco > -1 Then
            If Espaco = 1 Then
                idbl_Ctrl_Ids = CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double)
            ElseIf Espaco = 0 Then
                If Me.Txt_Id.Enabled Then
                    Me.Txt_Id.Text = 0
                    ' With the flag false, this focus neither selects the text nor overwrites
                    ' idbl_Ctrl_Ids.
                    Me.Txt_Id.Focus()
                End If
            End If

            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Applied after the toolbar rule, so Txt_Id ends every load disabled whenever an owner
        ' criterion is set.
        If istr_Criterion_Owner.Trim <> "" Then
            Me.Txt_Id.Enabled = False
        End If

        ' Restored so user-driven focus changes trigger searches again.
        ibln_control_search = True

    End Sub

End Class
