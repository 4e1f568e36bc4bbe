' A Windows Forms screen for adding, editing, deleting, finding and printing records of one table.
' The constructor builds a backtick-quoted table name from the form's Name, switches to a matching
' "vw_" view when one exists, reads optional call parameters and captures the field controls once.
' Load positions the form and loads any record id it was given. Toolbar clicks and keyboard
' shortcuts route to Mod_Query, Clas_Objetos and the print module, and Localizar fills the fields.
' A shared flag, ibln_control_search, mutes the focus handlers while code moves focus or rewrites
' fields, so those changes do not start a nested search.
Imports Falcon_Dic
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa

Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Tipo_Controle_Rele

    ''' <summary>
    ''' Owner criterion from the call parameters. When not empty, it locks Txt_Id and is passed to
    ''' both Search and Search_Table_Dinamic. When empty, Load applies the default toolbar rule
    ''' instead.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Record id used as a baseline: the id passed in, the last id Localizar loaded, or the text
    ''' Txt_Id held on GotFocus. LostFocus compares against it so that the same record is not
    ''' searched again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the Txt_Id and other-field focus handlers do nothing. Localizar and KeyDown
    ''' clear it while they work and set it back afterwards.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form that is invoked by name on FormClosing, with this form as
    ''' the argument. An empty value skips the call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Either a backticked "vw_" name or empty. Every later choice between view and table tests
    ''' this for zero trimmed length.
    ''' </summary>
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Controls bound to columns of the view, or of the table when there is no view. Filled once in
    ''' the constructor and reused by every Localizar call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before the prefix is added, so `abc` becomes `vw_abc` rather than
        ' `vw_`abc``.
        istr_View_Name = "`" & "vw_" & Replace(istr_Table_Name, "`", "") & "`"

        ' If the view is not found, the name is cleared so that searches and field capture fall
        ' back to the table.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            ' Null parameter values are replaced with empty strings so that later Trim calls do
            ' not fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is kept. Zero or a negative value leaves the form empty on Load.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id

                ' The toolbar is set up for the owner criterion only when a record id was also
                ' passed.
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' Localizar passes ICtrl_Fields_Control_Search to Mod_Query.Search. That array is filled
        ' here on the UI thread, before Load runs.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()

        ' The field lookup gets the view name without backticks, or the bare table name when there
        ' is no view.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, Replace(istr_Table_Name, "`", ""), Replace(istr_View_Name, "`", "")), SS_All, "", False)

    End Sub

    Private Sub Frm_Cadastro_Tipo_Controle_Rele_Load(sender As Object, e As EventArgs) Handles Me.Load

        If Not Owner Is Nothing Then

            Icon = Owner.Icon

            ' Only owners whose name contains the list-form prefix cause centering, and then the
            ' form is moved 30 pixels down.
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner) : Top += 30
            End If

        End If

        ' Without a criterion, the toolbar is reset to the state used after a delete. With one, Id
        ' is locked so the user cannot switch to another record.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        If idbl_Ctrl_Ids > 0 Then
            ' Loads the record given to the constructor, using the broad navigation mode.
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Controle_Rele_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then Owner.BringToFront()
        ' Owner is raised before this form disposes itself.
        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Controle_Rele_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Late-bound call. The owner must expose a public method with this name that accepts one
        ' argument, or CallByName raises at close.
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key maps to First, Previous, Next or Last, and Ctrl+F3 maps to search.
    ''' Each fires only when its button is enabled, and nothing fires if Alt or Shift is also held.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Controle_Rele_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.Control Then

            If Not e.Alt AndAlso Not e.Shift Then

                Select Case e.KeyCode

                    Case Keys.Up : e.SuppressKeyPress = True : If CBool(Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled) = True Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left : e.SuppressKeyPress = True : If CBool(Tsp_Barra_Opcoes_Tsb_Anterior.Enabled) = True Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right : e.SuppressKeyPress = True : If CBool(Tsp_Barra_Opcoes_Tsb_Proximo.Enabled) = True Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down : e.SuppressKeyPress = True : If CBool(Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled) = True Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3 : e.SuppressKeyPress = True : If CBool(Tsp_Barra_Opcoes_Tsb_Localizar.Enabled) = True AndAlso CBool(Tsp_Barra_Opcoes_Tsb_Localizar.Visible) = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                End Select

            End If

        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Controle_Rele_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then

            ' Muted so that buttons clicked from here cannot trigger a lookup through Txt_Id
            ' LostFocus.
            ibln_control_search = False

            Select Case e.KeyCode

                ' Ctrl+A and Ctrl+B are swallowed with no action. Ctrl+L uses a non-short-circuit
                ' And, which gives the same result on these Boolean properties.
                Case Keys.A : e.SuppressKeyPress = True
                Case Keys.N : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick() 'Ctrl + N : Novo
                Case Keys.S : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick() 'Ctrl + S : Gravar/Salvar
                Case Keys.E : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick() 'Ctrl + E : Excluir
                Case Keys.L : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick() 'Ctrl + L : Localizar
                Case Keys.I : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick() 'Ctrl + I : Imprimir
                Case Keys.B : e.SuppressKeyPress = True
                Case Keys.P : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick() 'Ctrl + P : Padrão
                Case Keys.F : e.SuppressKeyPress = True
                    ' Ctrl+F and Esc share one rule: while Fechar is disabled they act as Novo to
                    ' clear the form; otherwise they close the form.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick() 'Ctrl + F : Novo
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These keys are matched but neither suppressed nor acted on, so they reach the
                ' focused control.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select

            ibln_control_search = True

        ElseIf Not e.Alt AndAlso Not e.Shift Then

            ibln_control_search = False

            Select Case e.KeyCode

                Case Keys.F2 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick() 'F2 : Push button "Novo" 
                Case Keys.F3 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick() 'F3 : Push button "Localizar" 
                ' F5, F11 and F12 are swallowed with no action.
                Case Keys.F5 : e.SuppressKeyPress = True
                Case Keys.F6 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick() 'F6 : Push button "Salvar" 
                Case Keys.F7 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick() 'F7 : Push button "Imprimir" 
                Case Keys.F8 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick() 'F8 : Push button "Excluir" 
                Case Keys.F10 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick() 'F10 : Push button "Padrão" 
                Case Keys.F11 : e.SuppressKeyPress = True
                Case Keys.F12 : e.SuppressKeyPress = True
                Case Keys.Escape : e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick() 'Esc : Cancelar/Novo/Limpar
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick() 'Esc : Fechar/ Sair
                    End If
                ' The flag is set back before moving focus, so that leaving Txt_Id by Enter runs
                ' its LostFocus lookup just like Tab would.
                Case Keys.Return : ibln_control_search = True : e.SuppressKeyPress = True : Me.SelectNextControl(Me.ActiveControl, True, True, True, False) ' Enter : Ir para o próximo campo em ordem de tabulação
                Case Keys.F4
                Case Keys.F9

            End Select

            ibln_control_search = True

        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' Resets the toolbar. Focus then depends on the clicked button's caption: lowercased, with
        ' "&" removed, a caption equal to CO_Rule_New sends focus to Id; anything else sends it to
        ' Sigla.
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        ' Mod_Query.Save returns 1 for a completed save and 2 for a record that is disabled. Any
        ' other value leaves the form unchanged.
        Dim lint_return As Integer = -1

        ' Non-numeric text gives 0: an empty box gives 0, and "12" gives 12.
        Dim IDouble_Ids As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        lint_return = Mod_Query.Save(Me, istr_Table_Name, IDouble_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If lint_return = 1 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_return = 2 Then
            ' The reactivation prompt defaults to No. The toolbar is reset only if the user
            ' answers Yes and Save_Reactivate returns True.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, IDouble_Ids, "", "") Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar resets only when Exclude reports success, so a refused or failed delete
        ' keeps the current record on screen.
        If Mod_Query.Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons and chooses its action by substrings of the lowercased
    ''' button name. The tests run in the order search, next, previous, first, last, and the first
    ''' match wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click

        Dim mstr_button_name As String = sender.Name.ToString.ToLower

        If mstr_button_name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then

            Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf mstr_button_name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next from a non-numeric id starts at 0, while Previous starts at 1.
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
        ElseIf mstr_button_name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
        ElseIf mstr_button_name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current id and pass 0.
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf mstr_button_name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If

        mstr_button_name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a positive numeric id is marked as default. Empty, zero or non-numeric text does
        ' nothing.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for the current id, or for 0 when the text is not numeric.
        Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

    ''' <summary>
    ''' The lookup runs only when the text is a positive number that differs from the GotFocus
    ''' baseline. For example, focus on "5", type "7" and leave: Localizar(7) runs, while leaving
    ''' "5" unchanged does nothing. Blank text becomes "0".
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Localizar(CDbl(sender.Text))
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            ' Records the id present on entry as the baseline that LostFocus compares against.
            sender.SelectAll() : idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside Id clicks Localizar directly.
        If e.KeyCode = Keys.F3 Then e.SuppressKeyPress = True : Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search = True Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Descricao is rewritten on leave, with Get_First_ToUpper called with False. Sigla
        ' keeps its text as typed.
        If ibln_control_search = True Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

#Region "Funcao Localizar"

    ''' <summary>
    ''' Loads a record by id or by navigation type into the captured controls. Results: 1 means
    ''' found, and the shown id becomes the new baseline. 0 means Id is set to "0" and, if editable,
    ''' focused. -1 leaves the toolbar and baseline untouched. The flag is muted for the whole call
    ''' so that focus moves made by Search cannot re-enter through Txt_Id LostFocus.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim lint_control_parar As Integer = -1

        ibln_control_search = False

        ' Reads from the view when one exists, otherwise from the table. An empty Navigate_Type is
        ' passed through as given.
        lint_control_parar = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If lint_control_parar > -1 Then

            If lint_control_parar = 1 Then
                ' Stores the loaded id so that a later LostFocus on an unchanged Txt_Id does not
                ' search again.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf lint_control_parar = 0 AndAlso Txt_Id.Enabled Then
                Txt_Id.Text = 0 : Txt_Id.Focus()
            End If

            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Locks Id again whenever a criterion is set, regardless of how Search left it.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ' The flag is restored last, after all programmatic focus and text changes are done.
        ibln_control_search = True

    End Sub

#End Region

End Class
