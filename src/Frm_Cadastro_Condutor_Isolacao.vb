' Windows Forms record-editing screen for a single database table whose name comes from the form's
' own name, read through a `vw_` view when one exists. Toolbar buttons and keyboard shortcuts
' drive new, save, delete, search, navigation, print and audit, mostly through shared Mod_Query
' and rule routines. Localizar is the central load routine; the constructor, the Load event, the
' navigation buttons and the Id box's LostFocus all feed it an id. The flag ibln_control_search is
' shared by all handlers: it is lowered while a search or shortcut runs so that programmatic focus
' changes don't start searches or reformat text. When a Criterion_Owner is supplied, the Id box
' stays disabled so the loaded record cannot be switched by typing.
Imports Falcon_Dic
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Condutor_Isolacao

    '==============================================================================================
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded or last seen on entering Txt_Id; Txt_Id_LostFocus compares
    ''' against it so leaving the box with an unchanged id does not search again.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True in normal use; set False during Localizar and during keyboard shortcuts so the Txt_Id
    ''' and description focus handlers skip their work while focus moves programmatically, then
    ''' restored to True.
    ''' </summary>
    Dim ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing invokes by name, passing this form;
    ''' empty means nothing is called.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks, used for save, delete, print, audit and default-record
    ''' calls.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backticked view name, or empty when the view does not exist; empty makes searches and the
    ''' field list fall back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled by Initialize_Controls in the constructor and passed to Mod_Query.Search by
    ''' Localizar.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        'Esta chamada é requerida pelo designer de Forms.
        InitializeComponent()

        ' Example: if Normalize_Table_Name returns abc, the table becomes `abc` and the view
        ' `vw_abc`; the backticks are stripped before prefixing so the view name is not wrapped
        ' twice.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' Clearing the name here is what lets Initialize_Controls and Localizar choose the table
        ' instead of a missing view.
        If Valid_Table_Exists(istr_View_Name, "") = False Then istr_View_Name = String.Empty

        If IsNothing(Parameters_Forms) = False Then

            ' Missing values become empty strings so the later Trim calls on these fields never
            ' meet Nothing.
            istr_Method_Exclude_Form_List = CStr(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List))
            istr_Criterion_Owner = CStr(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))

            ' Only a positive id is kept; Load then preloads that record through Localizar.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        ' The field list for searches is built on the UI thread before the form loads, so
        ' Localizar always receives the complete list.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()
        ' Field list comes from the view when it exists, otherwise from the table, with backticks
        ' removed in both cases.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", ""))), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Condutor_Isolacao_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        ' A form opened without an owner keeps its own icon and position; under a list form it is
        ' centred on the owner and then moved 30 pixels down.
        If IsNothing(Me.Owner) = False Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' With no owner criterion, the toolbar is put in the state that follows a delete; with
        ' one, only the Id box is locked.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        ' Preloads the record passed in through the constructor, if any.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

    End Sub

    Private Sub Frm_Cadastro_Condutor_Isolacao_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If IsNothing(Me.Owner) = False Then Me.Owner.BringToFront()
        ' The form disposes itself after closing, so an instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Condutor_Isolacao_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If IsNothing(Me.Owner) = False Then
            ' Runs before the form closes and does not cancel the close; the owner must expose a
            ' method with this exact name that accepts the form.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    ''' <summary>
    ''' Ctrl with an arrow key goes to the first, previous, next or last record, and Ctrl+F3 opens
    ''' search, each only when the matching button is enabled; Alt or Shift disables these
    ''' shortcuts.
    ''' </summary>
    Private Sub Frm_Cadastro_Condutor_Isolacao_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control = True Then 'Teclas de atalho (Control + Tecla).
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up 'Control + Tecla Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left 'Control + Tecla Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right 'Control + Tecla Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down 'Control + Tecla Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3 'Control + Tecla F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl shortcuts press toolbar buttons only when enabled and visible; plain F-keys do the same
    ''' without Ctrl, Alt or Shift. The flag is lowered around each so that button actions moving
    ''' focus don't trigger Txt_Id searches.
    ''' </summary>
    Private Sub Frm_Cadastro_Condutor_Isolacao_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then 'Teclas de atalho (Control + Tecla).
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A 'Control + Tecla A
                    ' Ctrl+A is swallowed and does nothing else; the empty cases below do not
                    ' suppress their keys, which pass on unchanged.
                    e.SuppressKeyPress = True
                Case Keys.N 'Control + Tecla N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S 'Control + Tecla S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E 'Control + Tecla E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L 'Control + Tecla L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I 'Control + Tecla I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B 'Control + Tecla B
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                Case Keys.P 'Control + Tecla P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F 'Control + Tecla F
                    e.SuppressKeyPress = True
                    ' When Close is disabled, Ctrl+F acts like New instead of closing; Escape
                    ' below follows the same rule.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C 'Control + Tecla C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            If e.Alt = False AndAlso e.Shift = False Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2 'Tecla F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3 'Tecla F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5 'Tecla F5
                        e.SuppressKeyPress = True
                    Case Keys.F6 'Tecla F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7 'Tecla F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8 'Tecla F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape 'Tecla Escape
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' Enter raises the flag before moving focus so that leaving Txt_Id with
                        ' Enter does run its search in LostFocus.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                    Case Keys.F10
                End Select
                ' Restores searching after every handled or ignored key in this branch.
                ibln_control_search = True
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The caption is lowercased and its & accelerator removed before comparing; when it equals
        ' CO_Rule_New focus goes to Txt_Id, otherwise to Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_Result As Integer = -1
        ' A non-numeric Id box is saved as id 0.
        Dim ldbl_Id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' Result 1 is a successful save and 2 a deactivated record; any other result leaves the
        ' toolbar as it was.
        lint_Result = Mod_Query.Save(Me, istr_Table_Name, ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        If lint_Result = 1 Then 'Salvado Com sucesso
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_Result = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbCrLf & _
                               "Deseja reativar este registro?", Default_MessageBox_System, _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then

                ' The toolbar is reset only if reactivation succeeds; answering No, or a failed
                ' reactivation, leaves the form in edit state.
                If Save_Reactivate(New String() {istr_Table_Name}, ldbl_Id, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If

            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric id is passed as 0; the toolbar is reset only when the delete succeeds.
        If Mod_Query.Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click

        ' One handler serves five buttons, dispatched on the lowercased control name; search is
        ' tested first, so its constant wins if a name contains several.
        Dim lstr_Localizar_Name As String = sender.Name.ToString.ToLower
        If lstr_Localizar_Name.Contains(CO_Btn_Manager_Search) Then
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_Localizar_Name.Contains(CO_Btn_Manager_Next) Then 'Próximo item
            ' Next from a non-numeric id starts at 0, while Previous below defaults to 1; First
            ' and Last ignore the id and pass 0.
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf lstr_Localizar_Name.Contains(CO_Btn_Manager_Previous) Then 'Item anterior
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf lstr_Localizar_Name.Contains(CO_Btn_Manager_First) Then '1º item 
            Call Localizar(0, CO_Navigate_First)
        ElseIf lstr_Localizar_Name.Contains(CO_Btn_Manager_Last) Then 'Último item
            Call Localizar(0, CO_Navigate_Last)
        End If
        lstr_Localizar_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the current table's record with a fixed argument of 1.
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' The default-record call is made only for a positive numeric id; 0 or text does nothing.
        If IsNumeric(Txt_Id.Text) = True Then
            If CDbl(Txt_Id.Text) > 0 Then Call Set_Default_Registry(Me.istr_Table_Name, CDbl(Txt_Id.Text), "", "")
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' Opens the dialog modally over this form with empty and zero arguments each time.
        Dim lfrm_Cadastro_Cnf_DDA_Dados As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        lfrm_Cadastro_Cnf_DDA_Dados.ShowDialog(Me)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar shows the audit trail for the current id, or for 0 when
        ' the box is not numeric.
        Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            ' Example: on entering the box idbl_Ctrl_Ids was 5; typing 7 and leaving calls
            ' Localizar(7), while leaving 5 unchanged does nothing. An empty box becomes "0", and
            ' other non-numeric text is left as typed.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Localizar(CDbl(sender.Text), "")
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            ' Records the id shown on entry, for LostFocus to compare against.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Integer_Only is given each typed character to restrict the box to integer input.
        Call Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the Id box opens the search even though the form-level handler also reacts to
        ' F3.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        ' Selects the whole text on entry, unless focus arrived during a search or shortcut.
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Only the description is rewritten by Get_First_ToUpper on leaving; the sigla box only
        ' gets select-all on entry.
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

    ''' <summary>
    ''' Loads a record by id or by navigation direction into the fields gathered by
    ''' Initialize_Controls, reading from the view when one exists. A result of 1 stores the loaded
    ''' id, 0 resets an enabled Id box to "0" and focuses it, and -1 leaves the toolbar untouched;
    ''' any result of 0 or more resets the toolbar.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim lint_Result As Integer = -1
        ' Lowered so the Txt_Id.Focus call below and field updates do not start a nested search
        ' through the focus handlers.
        ibln_control_search = False

        lint_Result = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name)), Id, _
                                       istr_Criterion_Owner, Navigate_Type, "", False)
        If lint_Result > -1 Then
            If lint_Result = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf lint_Result = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = "0"
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Locks the Id box again after every search when an owner criterion is set, whatever the
        ' toolbar reset did to it.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ' Restored even when the search returns -1.
        ibln_control_search = True

    End Sub

End Class
