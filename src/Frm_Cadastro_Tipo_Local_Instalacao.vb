' A Windows Forms maintenance screen for one database table whose name comes from the form's own
' name, reading through a "vw_" view when one exists. The constructor takes optional call
' parameters: an owner criterion, a starting id, and the name of an owner method to call on
' closing. It then builds the list of bound fields once. Load sets the window and toolbar state
' and loads the starting record. Toolbar buttons, keyboard shortcuts and the id box all lead to
' shared helpers that receive the table name, with ibln_control_search muting focus handlers while
' shortcuts or searches run.
Imports Falcon_Sys
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Rel
Partial Public Class Frm_Cadastro_Tipo_Local_Instalacao
#Region "Atributos"
    ''' <summary>
    ''' Owner criterion passed to searches and toolbar rules; when non-empty, Load and Localizar
    ''' keep Txt_Id disabled so the id cannot be edited.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id last loaded or focused; Txt_Id_LostFocus compares against it so leaving the box with an
    ''' unchanged id does not search again. Zero means no id.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True during normal typing; cleared around shortcut handling and inside Localizar so the
    ''' focus handlers of Txt_Id and the text fields do nothing during those focus changes.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form, called by name with this form as argument when closing;
    ''' empty skips the call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backquotes so it can be used directly as an SQL identifier.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' View name, or empty when no such view exists, in which case reads fall back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to columns, built once in Initialize_Controls and passed to every Search call
    ''' from Localizar.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#End Region
#Region "Métodos Construtores"
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()
        ' The view name strips the table's backquotes and re-wraps the prefixed name, e.g. `abc`
        ' gives `vw_abc`.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' The existence check must run before Initialize_Controls, because both the field list and
        ' Localizar choose between view and table by whether this name is empty.
        If Valid_Table_Exists(istr_View_Name, "") = False Then _
              istr_View_Name = String.Empty
        If IsNothing(Parameters_Forms) = False Then
            ' A Nothing property becomes an empty string so the later .Trim.Length checks on these
            ' fields never run on Nothing.
            Me.istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List),
                                                           String.Empty,
                                                           Parameters_Forms.Method_Exclude_Form_List)
            Me.istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner),
                                          "",
                                          Parameters_Forms.Criterion_Owner)
            ' Only a positive id is kept for Load to open, and only then does the toolbar get the
            ' owner-criterion rule.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        ' The search field list is built here on the UI thread. Localizar passes
        ' ICtrl_Fields_Control_Search to Search, and it is set before Load runs.
        Initialize_Controls()
    End Sub
    Private Sub Initialize_Controls()
        ' Columns are read from the view when it exists, otherwise from the table, passing the
        ' name without backquotes in both cases.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
    Private Sub Frm_Cadastro_Tipo_Local_Instalacao_Load(sender As Object, e As EventArgs) Handles Me.Load
        If IsNothing(Me.Owner) = False Then
            Me.Icon = Me.Owner.Icon
            ' Only when opened from a form whose name carries the list prefix is this form
            ' centered on it and moved 30 pixels lower.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If
        ' Without an owner criterion the toolbar gets its default state, using the Excluir
        ' button's text as the rule name; with one, the id box is locked.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        ' A starting id from the constructor is loaded with the broad navigation mode.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub
    Private Sub Frm_Cadastro_Tipo_Local_Instalacao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If IsNothing(Me.Owner) = False Then
            Me.Owner.BringToFront()
        End If
        ' Runs after the owner has been brought to the front.
        MyBase.Dispose()
    End Sub
    Private Sub Frm_Cadastro_Tipo_Local_Instalacao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' CallByName is late-bound, so the stored name must match a public method on the owner
        ' that accepts this form as its single argument.
        If IsNothing(Me.Owner) = False AndAlso Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub
#End Region
#Region "Métodos de Teclas de Acesso Rápido"
    ''' <summary>
    ''' Ctrl+arrow keys navigate records and Ctrl+F3 opens the search, only when Alt and Shift are
    ''' not held. Each shortcut clicks its button only when that button is enabled, so shortcuts
    ''' obey the toolbar state.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Local_Instalacao_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        If e.Control = True Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True _
                            AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Handles Ctrl+letter shortcuts and unmodified function keys. The search flag is cleared for
    ''' the duration so focus changes caused by the clicked buttons don't trigger Txt_Id's search or
    ''' the text reformatting.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Local_Instalacao_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Control = True Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are suppressed without any action, so the focused control
                ' never receives them.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True _
                        AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True _
                        AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True _
                        AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    ' Besides being enabled, the button must also be visible for the shortcut to
                    ' click it.
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True _
                        And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True _
                        AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True _
                        AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled, the shortcut clicks Novo instead, if available;
                    ' otherwise it closes the form. Escape below follows the same rule.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True _
                            AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys are matched but neither suppressed nor acted on, so they reach the
                ' focused control as usual.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        ElseIf e.Alt = False AndAlso e.Shift = False Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.F2
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True _
                        AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.F3
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True _
                        AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.F5
                    e.SuppressKeyPress = True
                Case Keys.F6
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True _
                        AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.F7
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True _
                        AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.F8
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True _
                        AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.F10
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True _
                        AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F11
                    e.SuppressKeyPress = True
                Case Keys.F12
                    e.SuppressKeyPress = True
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True _
                            AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.Enter
                    ' The flag is set back to true before moving focus so that leaving Txt_Id by
                    ' Enter still runs its LostFocus search, just as Tab would.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                ' F4 and F9 are matched but pass through untouched.
                Case Keys.F4
                Case Keys.F9
            End Select
            ibln_control_search = True
        End If
    End Sub
#End Region
#Region "Métodos de Barra de Opções do Formulário"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The sender's text is lowercased with the accelerator '&' removed before comparing to
        ' CO_Rule_New; a match focuses the id box, otherwise Sigla.
        If (sender.Text().ToString().ToLower().Replace("&", "") = CO_Rule_New) Then
            If (Txt_Id.Enabled = True) Then
                Call Txt_Id.Focus()
            End If
        Else
            If Txt_Sigla.Enabled = True Then
                Call Txt_Sigla.Focus()
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_Result_Operation As Integer = -1
        ' A non-numeric id is sent as 0, e.g. "12" gives 12 and "" gives 0.
        Dim dbl_Ctrl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))
        lint_Result_Operation = Save(Me, istr_Table_Name, dbl_Ctrl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' Result 1 resets the toolbar; 2 means the record exists but is deactivated, and
        ' reactivation is asked with No as default. Any other result leaves the form unchanged.
        If lint_Result_Operation = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_Result_Operation = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate(New String() {istr_Table_Name}, dbl_Ctrl_Id, "", "") = True Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True.
        If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)),
            "", "", True) = True Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
        Tsp_Barra_Opcoes_Tsb_Ultimo.Click,
        Tsp_Barra_Opcoes_Tsb_Proximo.Click,
        Tsp_Barra_Opcoes_Tsb_Anterior.Click,
        Tsp_Barra_Opcoes_Tsb_Localizar.Click
        ' One handler serves five buttons and dispatches on substrings of the lowercased button
        ' name, tested in this order.
        Dim Btn_Search_Name As String = sender.Name().ToString().ToLower
        If Btn_Search_Name.Contains(CO_Btn_Manager_Search) Then
            ' The search button opens the dynamic search over the table with the owner criterion
            ' instead of loading a record directly.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf Btn_Search_Name.Contains(CO_Btn_Manager_Next) Then
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)),
                      CO_Navigate_Next)
        ElseIf Btn_Search_Name.Contains(CO_Btn_Manager_Previous) Then
            ' A non-numeric id falls back to 1 for Previous but to 0 for Next; First and Last
            ' ignore the id and pass 0.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1)),
                      CO_Navigate_Previous)
        ElseIf Btn_Search_Name.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)
        ElseIf Btn_Search_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        Btn_Search_Name = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a positive numeric id can be marked as the default record.
        If IsNumeric(Txt_Id.Text) = True AndAlso Convert.ToDouble(Txt_Id.Text) > 0 Then
            Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
        End If
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar shows the audit trail for the current id, or for 0 when
        ' the box is not numeric.
        Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), "")
    End Sub
#End Region
#Region "Métodos do Controle Txt_Id"
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            ' Example: entering the box at "5" stores 5 in GotFocus; leaving with "7" calls
            ' Localizar(7), leaving with "5" does nothing, and leaving it blank writes "0" without
            ' searching.
            If (IIf(IsNumeric(sender.Text()) = True, sender.Text(), 0) > 0) Then
                If (idbl_Ctrl_Ids <> Convert.ToDouble(sender.text())) Then
                    Call Localizar(Convert.ToDouble(sender.Text()))
                End If
            Else
                If sender.Text().ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            ' Records the id on entry so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text()) = True, sender.Text(), 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar, Nothing)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If (e.KeyCode = Keys.F3) Then
            e.SuppressKeyPress = True
            ' F3 in the id box goes straight to the Localizar button without the enabled and
            ' visible checks used at form level.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
#End Region
#Region "Métodos Gerais dos Controles"
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus,
                                                                                Txt_Descricao.GotFocus
        If ibln_control_search = True Then
            ' Text is selected on entry only during normal typing, not during programmatic focus
            ' changes.
            sender.SelectAll()
        End If
    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then
            ' Only Descricao is reformatted on leaving; Sigla shares the GotFocus handler but not
            ' this one.
            sender.Text = Get_First_ToUpper(sender.Text().ToString, False)
        End If
    End Sub
#End Region
#Region "Métodos de Apoio do Formulário"
    ''' <summary>
    ''' Loads a record by id or by navigation mode through Search, reading from the view when it
    ''' exists. A return of -1 skips all toolbar changes; 1 stores the loaded id; 0 resets an
    ''' enabled id box to "0" and focuses it. Any non-negative result resets the toolbar with the
    ''' Localizar rule.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double,
                       Optional Navigate_Type As String = "")
        Dim lint_Return As Integer = -1
        ' Cleared so focus changes during the search, including the Focus call below, don't
        ' re-enter Localizar through Txt_Id_LostFocus.
        ibln_control_search = False
        lint_Return = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name),
                      Id, istr_Criterion_Owner,
                      Navigate_Type, "", False)
        If lint_Return > -1 Then
            If (lint_Return = 1) Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))
            ElseIf lint_Return = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = "0"
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Applied after the toolbar rule so the id box stays locked whenever an owner criterion is
        ' set.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ' Restored last so focus handlers resume only after the load and toolbar update are
        ' complete.
        ibln_control_search = True
    End Sub
#End Region
End Class
