' A Windows Forms registration screen for one database table that loads, navigates, saves,
' deletes, reactivates, prints and marks records by Id. The constructor works out the
' backtick-quoted table name and an optional view named vw_ plus that table. It also takes an
' owner criterion and a starting Id from the caller and builds the field-control array that
' searches fill. Load positions the form and, when an Id was passed in, calls Localizar, which
' reads the record through Mod_Query.Search and resets the toolbar. The shared flag
' ibln_control_search is set to False while shortcuts or searches run, so the focus handlers on
' the text boxes skip their lookups and reformatting.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup
Imports Falcon_Dic

Partial Public Class Frm_Cadastro_Interrupcao_Assimetrica

    'Variaves de Serviço
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id taken when Txt_Id gains focus, or set by the constructor or a successful Localizar.
    ''' Txt_Id_LostFocus compares against it so leaving the box with an unchanged Id does not search
    ''' again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the GotFocus and LostFocus handlers do nothing. KeyDown and Localizar set it to
    ''' False around their work and back to True afterwards.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls late-bound, passing this form.
    ''' Empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks, which is the form used for Save, Exclude,
    ''' Search_Table_Dinamic, printing and audit.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted view name, or empty when no such view exists. Initialize_Controls and
    ''' Localizar fall back to the table when it is empty.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls that Mod_Query.Search fills. It is built once in the constructor from the view's
    ''' columns when the view exists, otherwise from the table's.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    ''' <summary>
    ''' Parameters_Forms may be Nothing. The form then opens with no owner criterion, no exclude
    ''' callback and no record loaded.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        ' This call is required by the designer.
        InitializeComponent()


        'Add any initialization after the InitializeComponent() call.
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Strips the backticks before adding the prefix and then quotes again. For example, a
        ' table `abc` gives the view `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        'Verificando se a view existe.
        If Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            ' The empty string is the marker the rest of the form checks with Trim.Length = 0 to
            ' choose the table instead of the view.
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' Nothing is replaced with an empty string, so the Trim calls made later on these
            ' fields cannot hit a null reference.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is kept to be preloaded in Load. The toolbar is set up for the
            ' criterion only in this case.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Preenchendo os fields do form.
        ' Builds ICtrl_Fields_Control_Search on the UI thread before Load; Localizar passes that
        ' array to Mod_Query.Search.
        Initialize_Controls()
    End Sub 'New

    'Responsável por Criar e Preencher as Controls que serão usadas na pesquisa
    Private Sub Initialize_Controls()
        ' The backticks are removed here because Get_Fields_Control receives the bare object name,
        ' unlike Search, which gets the quoted one.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
    Private Sub Frm_Cadastro_Interrupcao_Assimetrica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
            ' Forms opened from a list form are centred over it and then moved 30 pixels down.
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) = True Then
                Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        'Verificando a existência de Criterio, para inibir o campo Id.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' With no criterion, the toolbar gets the same default state it gets after a delete.
            ' With a criterion, the Id box is disabled so the user cannot move to another record
            ' by typing an Id.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        If idbl_Ctrl_Ids > 0 Then
            ' Loads the preloaded Id with broad navigation, so the record appears as soon as the
            ' form is shown.
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub 'Frm_Cadastro_Interrupcao_Assimetrica_Load
    Private Sub Frm_Cadastro_Interrupcao_Assimetrica_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Me.Owner IsNot Nothing Then
            Me.Owner.BringToFront()
        End If
        ' The form disposes itself once closed, so a caller must not reuse this instance after it
        ' closes.
        Me.Dispose()
    End Sub 'Frm_Cadastro_Interrupcao_Assimetrica_FormClosed
    Private Sub Frm_Cadastro_Interrupcao_Assimetrica_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.Owner IsNot Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Late-bound call. The owner must expose a public method with this name that
                ' accepts the form, or a runtime exception is raised while closing.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub 'Frm_Cadastro_Interrupcao_Assimetrica_FormClosing
#Region "Form - KeyPreview"
#Region "Form - KeyPreview - KeyDown"
    ''' <summary>
    ''' Ctrl+Up, Ctrl+Left, Ctrl+Right and Ctrl+Down map to First, Previous, Next and Last. Ctrl+F3
    ''' maps to Localizar. A combination that also holds Alt or Shift is ignored.
    ''' </summary>
    Private Sub Frm_Cadastro_Interrupcao_Assimetrica_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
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
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keyboard shortcuts for the toolbar. Each one clicks its button only when the button is
    ''' enabled (and, for most, visible), so shortcuts keep the same rules as the mouse.
    ''' </summary>
    Private Sub Frm_Cadastro_Interrupcao_Assimetrica_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then
            ' The flag stays False while a clicked button moves focus, so the Txt_Id and Txt_Valor
            ' focus handlers do not search or rewrite text in the middle of the action.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    ' Ctrl+A and Ctrl+B are swallowed without any action.
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F and Escape share one rule. While Fechar is disabled they click Novo
                    ' when it is available. Otherwise they close the form.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys are listed so they fall through without action and without
                ' suppressing the key press.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            ' Function keys, Escape and Enter are handled only when Alt and Shift are both up.
            If e.Alt = False AndAlso e.Shift = False Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' The flag is set back to True before the focus moves. This lets the
                        ' LostFocus of Txt_Id run its lookup when the user presses Enter to leave
                        ' the box.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        ' Enter acts like Tab: it moves to the next tab stop and wraps after the
                        ' last control.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                    Case Keys.F10
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub
#End Region
#End Region
#Region "ToolBar Button"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The rule runs with the button's text as it was at click time. The check below then reads
        ' the text after the rule ran, so which box gets focus depends on the state the rule left.
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The text is lowercased and its ampersand accelerator is removed before comparing. For
        ' example, "&Novo" becomes "novo".
        If sender.Text.ToString().ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled = True Then
                Txt_Id.Focus()
            End If
        Else
            If Txt_Valor.Enabled = True Then
                Txt_Valor.Focus()
            End If
        End If
    End Sub 'Tsp_Barra_Opcoes_Tsb_Novo_Click
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim iint_control As Integer = -1
        ' Id text that is not numeric counts as 0. For example, "" gives 0 and "15" gives 15.
        Dim idb_Id As Double = System.Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' 1 means the save succeeded. 2 means the record exists but is deactivated. Any other
        ' value leaves the toolbar unchanged.
        iint_control = Mod_Query.Save(Me, istr_Table_Name, idb_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If iint_control = 1 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_control = 2 Then
            ' The default button is No, so pressing Enter by accident does not reactivate the
            ' record.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & _
                                                "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, _
                                                MessageBoxButtons.YesNo, _
                                                MessageBoxIcon.Question, _
                                                MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' The toolbar moves to the saved state only when reactivation returns True.
                If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, idb_Id, "", "") = True Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub 'Tsp_Barra_Opcoes_Tsb_Salvar_Click
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric Id again counts as 0, and Exclude receives that value.
        Dim idb_Id As Double = System.Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' The toolbar is reset only after a delete that reports success.
        If Mod_Query.Exclude(Me, istr_Table_Name, idb_Id, "", "", True) = True Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub 'Tsp_Barra_Opcoes_Tsb_Excluir_Click
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
               Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
               Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons and picks the action from the lowercased button name.
        ' Branches are tested in order, so a name matching more than one constant takes the first.
        Dim istr_Button_Name As String = sender.Name.ToString().ToLower
        If istr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            ' Opens the dynamic search limited by the owner criterion.
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf istr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the current Id, or from 0 when the text is not numeric.
            Localizar(System.Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
        ElseIf istr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' Previous falls back to 1 instead of 0 when the Id text is not numeric.
            Localizar(System.Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
        ElseIf istr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current Id, so 0 is passed only to fill the argument.
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf istr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        istr_Button_Name = Nothing
    End Sub 'Tsp_Barra_Opcoes_Tsb_Localizar_Click
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub 'Tsp_Barra_Opcoes_Tsb_Imprimir_Click
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric Id above zero can be marked as the default record. Empty, zero or
        ' negative Ids are ignored.
        If IsNumeric(Txt_Id.Text) = True Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub 'Tsp_Barra_Opcoes_Tsb_Padrao_Click
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar shows the audit for the current Id, using 0 when the text
        ' is not numeric.
        Mod_Head.Visualize_Audit(Me, istr_Table_Name, System.Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
    End Sub
#End Region
#Region "Txt_Id"
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            ' Searches only when the text is a positive number that differs from the Id noted on
            ' focus. For example, focusing on "5", typing "7" and leaving calls Localizar(7).
            ' Leaving "5" unchanged does nothing.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> System.Convert.ToDouble(sender.text) Then
                    Localizar(System.Convert.ToDouble(sender.Text))
                End If
            Else
                ' An empty box is set to "0". Other non-positive or non-numeric text is left as it
                ' is.
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            ' Notes the Id on entry so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = System.Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Mod_Head.Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the Id box opens the search without checking whether the Localizar button is
        ' enabled or visible.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
#End Region
#Region "Other"
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus
        If ibln_control_search = True Then
            ' Selecting all text on entry lets typing replace the description instead of adding to
            ' it.
            sender.SelectAll()
        End If
    End Sub
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then
            ' The description is normalized by Get_First_ToUpper only when the user leaves the
            ' box, not while Localizar fills it.
            sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
#End Region
#Region "Valor"
    Private Sub Txt_Valor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Valor.KeyPress
        Mod_Head.Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Valor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.LostFocus
        If ibln_control_search = True Then
            ' Normalizes the value to a whole number, with non-numeric text becoming 0. For
            ' example, "0012" becomes "12".
            sender.Text = System.Convert.ToInt64(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Valor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.GotFocus
        If ibln_control_search = True Then
            ' The value is normalized on entry as well, so the text that gets selected is already
            ' a plain integer.
            sender.Text = System.Convert.ToInt64(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub
#End Region
#Region "Funções"
    ''' <summary>
    ''' Public entry point for loading a record, also used by Load, the navigation buttons and the
    ''' Id box. Navigate_Type picks the direction, and "Geral" is used for a lookup by Id.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "Geral")
        Dim iint_control As Integer = -1

        ' Turns off the focus handlers while Search fills the controls, so a filled Txt_Id losing
        ' focus cannot start a nested search.
        ibln_control_search = False
        ' Reads through the view when it exists, otherwise from the table, limited by the owner
        ' criterion.
        iint_control = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If iint_control > -1 Then
            ' 1 means a record was found, and its Id becomes the new comparison value. 0 means
            ' none was found, so the Id box is reset to "0" and focused when it is enabled. The
            ' toolbar is refreshed in both cases, but not for -1.
            If iint_control = 1 Then
                idbl_Ctrl_Ids = System.Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf iint_control = 0 Then
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = "0"
                    Txt_Id.Focus()
                End If
            End If
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' This runs after the toolbar rule, so the Id box stays disabled whenever an owner
        ' criterion is set.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' Turns the focus handlers back on once the controls are filled.
        ibln_control_search = True
    End Sub
#End Region
End Class
