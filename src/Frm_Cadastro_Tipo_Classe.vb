' Edits records of one database table in a Windows form. The constructor derives a table name and
' an optional "vw_" view name from the form's Name, takes the owner criterion, the close callback
' name and the starting Id from the caller, and builds the list of bound controls. Load positions
' the form, sets the toolbar state and loads the starting record through Localizar. Keyboard
' shortcuts only press toolbar buttons, whose handlers call the Falcon_Dic routines. The
' ibln_control_search flag is shared by the key handlers, Localizar and the focus handlers, so
' focus changes made by code do not start another lookup from Txt_Id.
#Region "Imports"
Imports Falcon_Dic
Imports Falcon_Sup

Imports Falcon_Rel.mod_Impressao
#End Region

Partial Public Class Frm_Cadastro_Tipo_Classe

#Region "Properties"
    ''' <summary>
    ''' Owner criterion from the caller. When non-empty it is passed to every search, and Load and
    ''' Localizar keep Txt_Id disabled.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the loaded record. It is set from the caller's Id, on Txt_Id focus and after a
    ''' successful search, and Txt_Id_LostFocus compares against it to avoid searching the same Id
    ''' again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While False, the Txt_Id and field focus handlers do nothing. Shortcut handling and Localizar
    ''' clear it for their duration and then set it back to True.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing invokes through CallByName. Empty means
    ''' no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Holds "`vw_&lt;table&gt;`", or empty when that view does not exist. When set, searches and
    ''' the field list read from the view instead of the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls matched to the table or view columns. Every Search fills these fields.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing
#End Region

#Region "Initialize"
    Public Sub New(Optional Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        ' This call is required by the designer.
        InitializeComponent()
        ' Wraps the normalized form name in backticks, so a normalized name T gives "`T`". The
        ' view name then strips the backticks and wraps again, giving "`vw_T`".
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Name.ToString) & "`"
        istr_View_Name = "`vw_" & (istr_Table_Name.Replace("`", "")) & "`"

        ' Clearing the view name makes Initialize_Controls and Localizar fall back to the table.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        ' Without parameters the form opens with no criterion, no callback and no record loaded.
        ' Null strings become empty so the later Trim calls never run on Nothing.
        If Not IsNothing(Parameters_Forms) Then
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", (Parameters_Forms.Criterion_Owner))
            ' A positive Id is kept for Load to search, and the toolbar gets the criterion rule.
            ' An Id of zero or less loads nothing.
            If Parameters_Forms.Id > 0 Then
                'Carregar os dados da tabela relacionada
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        ' Add any initialization after the InitializeComponent() call.
        ' The field list is built here on the UI thread, before Load searches.
        Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Makes the same view-or-table choice as Localizar, with backticks removed, so the field list
    ''' matches the source that Search reads.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    ''' <summary>
    ''' Rotina de inicialização das propriedades
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Tipo_Classe_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        ' Takes the owner's icon. When the owner's name contains the form-list prefix, the form is
        ' centered on the owner and then moved 30 pixels down.
        If Not IsNothing(Me.Owner) Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without a criterion, the toolbar gets the default registration rule for the Excluir
        ' text. With one, the Id cannot be typed.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Loads the caller's record with broad navigation, and only when a positive Id was given.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    ''' <summary>
    ''' Rotina de dispose da classe
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Tipo_Classe_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Brings the owner forward, then disposes this form.
        If Not IsNothing(Me.Owner) Then Me.Owner.BringToFront()
        'Destruindo a instancia
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs before FormClosed disposes the form. It passes this form as the single argument to the
    ''' owner's named method, and only when both an owner and a method name exist.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Classe_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not IsNothing(Me.Owner) Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Ctrl plus an arrow key presses the First, Previous, Next or Last button on key release.
    ''' Ctrl+F3 opens the search only when that button is enabled and visible. Holding Alt or Shift
    ''' cancels all of these.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Classe_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled Then If Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' The flag is False while a shortcut presses a button, so focus moves caused by the click do
    ''' not search from Txt_Id. It is restored after the Select. Ctrl+A and Ctrl+B are swallowed
    ''' with no action. The empty letter cases neither act nor swallow the key.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Classe_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled Then If Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled Then If Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled Then If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled Then If Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F and Escape close the form when Fechar is enabled. Otherwise they press
                ' Novo, if Novo is enabled and visible.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select

            ibln_control_search = True
        Else
            ' Plain function keys without Alt or Shift. F5, F11 and F12 are swallowed with no
            ' action.
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled Then If Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled Then If Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled Then If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled Then If Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled Then If Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' Sets the flag back before moving focus, so leaving Txt_Id with Enter still
                    ' runs its LostFocus search. Focus moves forward through tab stops, nested
                    ' controls included, without wrapping past the last one.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    ' F4 and F9 do nothing and are not swallowed.
                    Case Keys.F4

                    Case Keys.F9

                End Select
                ibln_control_search = True
            End If
        End If
    End Sub
#Region "Toolbar events"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Criação de um novo registro
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The rule runs first. The sender's text is then lowercased and stripped of "&" (for
        ' example "&Novo" gives "novo") and compared with CO_Rule_New. On a match focus goes to
        ' Txt_Id, otherwise to Txt_Sigla.
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        Else
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_Result As Integer = -1
        ' A non-numeric Id is saved as 0. A result of 1 resets the toolbar. A result of 2 means
        ' the record is deactivated, so the user is asked to reactivate it, with No as the
        ' default. Any other result leaves the toolbar as it is.
        Dim dbl_ID As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        int_Result = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, dbl_ID, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If int_Result = 1 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf int_Result = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, dbl_ID, "", "") Then
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If

        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude reports success. A non-numeric Id is sent as 0.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons. It picks the action by a substring of the lowercased button
    ''' name, checking Search first. For a non-numeric Id, Next starts from 0 and Previous from 1.
    ''' First and Last pass 0 and rely on the navigation type alone.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click
        Dim str_Command As String = sender.Name.ToString.ToLower
        If str_Command.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        Else
            If str_Command.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
                Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
            ElseIf str_Command.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
                Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
            ElseIf str_Command.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
                Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
            ElseIf str_Command.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
                Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
            End If
        End If
        str_Command = Nothing
    End Sub


    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the table's records through the report module.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Marks the record as default only for a positive numeric Id. The text is compared with 0
        ' through late-bound conversion.
        If IsNumeric(Txt_Id.Text) Then
            If Txt_Id.Text > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for the current Id, or for 0 when the text is not numeric.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub


#End Region

    ''' <summary>
    ''' Searches when the typed Id is positive and differs from the Id held at focus entry. For
    ''' example, entering with 5 and leaving with 7 calls Localizar(7), while leaving with 5 does
    ''' nothing. Blank text becomes "0". Zero or other non-numeric text is left unchanged.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CType(sender.text, Double) Then
                    Localizar(sender.Text)
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the Id at focus entry so LostFocus can tell whether the user changed it.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    ''' <summary>
    ''' Lets Integer_Only filter each keystroke through the key character.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    ''' <summary>
    ''' F3 inside Txt_Id always clicks Localizar, without the enabled and visible checks the
    ''' form-level shortcut makes.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Selects all text on entry, except while code is moving focus.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Ajuda.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is reformatted on exit, through Get_First_ToUpper.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

    ''' <summary>
    ''' Search returns -1 when nothing changes, and the toolbar is then left alone. A result of 1
    ''' loads a record and stores its Id. A result of 0 resets Txt_Id to 0 and focuses it when
    ''' enabled. Every result of 0 or more applies the Localizar toolbar rule. The flag stays False
    ''' for the whole call so focus changes inside Search do not search again.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim int_Result As Integer = -1

        ibln_control_search = False
        int_Result = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If int_Result > -1 Then
            If int_Result = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf int_Result = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Re-disables Txt_Id after every search, because the toolbar rule may have enabled it
        ' again.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' Turns the focus handlers back on once the search and toolbar updates are done.
        ibln_control_search = True
    End Sub

End Class
