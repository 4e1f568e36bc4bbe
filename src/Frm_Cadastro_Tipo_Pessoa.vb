' A Windows Forms registration screen that edits one record of a table whose name comes from the
' form's own name, reading through a matching "vw_" view when one exists. The constructor resolves
' the table and view names and stores the owner criterion, starting id and close callback passed
' in, then builds the list of bound field controls. Load positions the form and, when a starting
' id was given, fills the fields through Localizar. Toolbar buttons and keyboard shortcuts all go
' through the same click handlers, which call the shared library routines to save, delete, search,
' print and audit. The shared flag ibln_control_search mutes the field focus handlers while a
' lookup or shortcut runs, so focus changes made by code start no extra search.
Partial Public Class Frm_Cadastro_Tipo_Pessoa
    Inherits System.Windows.Forms.Form
#Region "Variáveis"
    ''' <summary>
    ''' Parent criterion passed in by the caller. When not empty, Txt_Id is disabled and the
    ''' criterion is passed on to every search. When empty, the form works standalone.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty

    ''' <summary>
    ''' Id of the record last loaded, or the id Txt_Id held when it got focus. LostFocus compares
    ''' the typed id with it so the same record is not searched twice.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While False, the Txt_Id and text field focus handlers do nothing. Localizar and both key
    ''' handlers set it False and restore it to True when they finish.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form. It is called by late binding when this form closes, with
    ''' this form as its one argument.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Both names are kept wrapped in backticks. The view name is left empty when no such view
    ''' exists.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Controls matched to the columns of the view or table. Filled once in Initialize_Controls and
    ''' passed to every Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing
#End Region

#Region "Métodos"
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        'Inicializar as variáveis.
        Me.istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before the prefix is added, so the prefix lands inside the
        ' quoting. For example, a table name of `abc` gives a view name of `vw_abc`.
        Me.istr_View_Name = "`vw_" & Me.istr_Table_Name.Replace("`", "") & "`"

        ' An empty view name makes Initialize_Controls and Localizar fall back to the table.
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(Me.istr_View_Name, "") = False Then
            Me.istr_View_Name = String.Empty
        End If

        ' Without parameters the form opens blank, with no owner criterion and no close callback.
        If IsNothing(Parameters_Forms) = False Then
            'Recupera o método de exclusão da Form de listagem.
            Me.istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            'Recupera o critério de PAI caso exista.
            Me.istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id is kept. The toolbar permissions for the criterion owner are
            ' applied only in this case, so an owner criterion with no id skips that step.
            If Parameters_Forms.Id > 0 Then
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id

                'Configura as permissões por criterion owner.
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If

        'Configurar todos os controle da Form.
        ' The field list is assigned here on the UI thread, before Load can call Localizar.
        Call Me.Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Uses the view when one exists, otherwise the table, and passes the bare name without
        ' backticks.
        Me.ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    'Ao carregar a classe.
    Private Sub Frm_Cadastro_Tipo_Pessoa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The form takes the owner's icon. It is centred only when the owner's name contains the
        ' list-form prefix.
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon

            'verifica se é uma tela de pesquisa.
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)

                ' After centring, the form is moved 30 pixels down so it does not fully hide the
                ' list it was opened from.
                Me.Top = Me.Top + 30
            End If
        End If

        ' A standalone form resets the toolbar to its default state. With an owner criterion the
        ' id cannot be typed.
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If

        ' Loads the record given to the constructor, using broad navigation.
        If Me.idbl_Ctrl_Ids > 0 Then
            Call Me.Localizar(Me.idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub

    ''' <summary>
    ''' The form disposes itself once closed, so the same instance cannot be shown again.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Pessoa_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        Call Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs while the form is closing, before FormClosed disposes it. CallByName fails at run time
    ''' if the owner has no public method with that name that takes one argument.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Pessoa_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not Me.Owner Is Nothing Then
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key, with no Alt or Shift, maps to first, previous, next and last record.
    ''' Ctrl+F3 opens the search. Each button is clicked only when enabled, so a shortcut follows
    ''' the toolbar's current state.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Pessoa_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If e.Alt = False And e.Shift = False Then
                Select Case e.KeyCode
                    Case System.Windows.Forms.Keys.Up
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case System.Windows.Forms.Keys.Left
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case System.Windows.Forms.Keys.Right
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case System.Windows.Forms.Keys.Down
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case System.Windows.Forms.Keys.F3
                        e.SuppressKeyPress = True
                        ' Search also requires the button to be visible, because the search button
                        ' can be hidden while still enabled.
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl plus a letter maps to toolbar actions, and unmodified function keys map to others. The
    ''' flag stays False while a button click runs, so focus changes that the click causes do not
    ''' start a Txt_Id lookup.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Pessoa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Me.ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed and do nothing. The letters listed with empty
                ' cases below reach the focused control unchanged.
                Case System.Windows.Forms.Keys.A
                    e.SuppressKeyPress = True
                Case System.Windows.Forms.Keys.N
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case System.Windows.Forms.Keys.S
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case System.Windows.Forms.Keys.E
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case System.Windows.Forms.Keys.L
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case System.Windows.Forms.Keys.I
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case System.Windows.Forms.Keys.B
                    e.SuppressKeyPress = True
                Case System.Windows.Forms.Keys.P
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                ' Ctrl+F works like Escape. When Close is disabled, a record is being edited, so
                ' New is clicked to reset the screen. Otherwise the form closes.
                Case System.Windows.Forms.Keys.F
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case System.Windows.Forms.Keys.C
                Case System.Windows.Forms.Keys.D
                Case System.Windows.Forms.Keys.G
                Case System.Windows.Forms.Keys.H
                Case System.Windows.Forms.Keys.M
                Case System.Windows.Forms.Keys.O
            End Select

            Me.ibln_control_search = True
        ElseIf e.Alt = False And e.Shift = False Then
            Me.ibln_control_search = False

            Select Case e.KeyCode
                Case System.Windows.Forms.Keys.F2
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case System.Windows.Forms.Keys.F3
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case System.Windows.Forms.Keys.F5
                    e.SuppressKeyPress = True
                Case System.Windows.Forms.Keys.F6
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case System.Windows.Forms.Keys.F7
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case System.Windows.Forms.Keys.F8
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case System.Windows.Forms.Keys.F10
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case System.Windows.Forms.Keys.F11
                    e.SuppressKeyPress = True
                Case System.Windows.Forms.Keys.F12
                    e.SuppressKeyPress = True
                Case System.Windows.Forms.Keys.Escape
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' The flag is set True before moving on, so the focus handlers of the field being
                ' left and the next field run. For example, Enter on Txt_Id fires its LostFocus,
                ' which searches for the typed id.
                Case System.Windows.Forms.Keys.Enter
                    Me.ibln_control_search = True
                    e.SuppressKeyPress = True
                    Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case System.Windows.Forms.Keys.F4
                Case System.Windows.Forms.Keys.F9
            End Select

            ' Restored whichever key was pressed.
            Me.ibln_control_search = True
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Limpar todos os controles da tela.
        Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The button text is compared in lower case with the "&" accelerator removed. When it
        ' matches the New rule, focus goes to Txt_Id. Otherwise it goes to Txt_Sigla. The text is
        ' read after the toolbar rule above has run.
        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Me.Txt_Id.Enabled = True Then
                Me.Txt_Id.Focus()
            End If
        Else
            If Me.Txt_Sigla.Enabled = True Then
                Me.Txt_Sigla.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Save returns 1 when saved and 2 when the record exists but is deactivated. Any other
        ' value leaves the toolbar as it is.
        Dim Resultado As Integer = -1
        Dim LInt_Id As Double = 0

        ' A blank or non-numeric id becomes 0 before saving.
        LInt_Id = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)

        'Salva as informações.
        Resultado = Falcon_Dic.Mod_Query.Save(Me, Me.istr_Table_Name, LInt_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        'Executa a rotina de Salvar com resultados.
        If Resultado = 1 Then
            'Salvo com sucesso
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf Resultado = 2 Then
            'Essa é a rorina de reativação de um registro.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Reactivates the same id in this table only. The toolbar resets only if the
                ' reactivation succeeds.
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {Me.istr_Table_Name}, LInt_Id, "", "") = True Then
                    Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Deletes the id shown, or 0 when the box is not numeric. The toolbar resets only when
        ' Exclude returns True.
        If Falcon_Dic.Mod_Query.Exclude(Me, Me.istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), "", "", True) = True Then
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' The clicked button is found by its lower-case Name containing one of the button
        ' constants. The first matching branch wins, so the order of the checks matters.
        Dim Type_Search As String = sender.Name.ToString.ToLower

        If Type_Search.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf Type_Search.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the shown id, or from 0 when the box is not numeric. Previous falls
            ' back to 1 instead, so a blank box asks for the record before id 1.
            Call Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf Type_Search.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            Call Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf Type_Search.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current id.
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf Type_Search.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If

        Type_Search = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints using the table name and a fixed argument of 1.
        Call Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Marks the record as the default only when the id is numeric and greater than 0.
        If IsNumeric(Me.Txt_Id.Text) = True Then
            If CType(Me.Txt_Id.Text, Double) > 0 Then
                Call Falcon_Dic.Mod_Query.Set_Default_Registry(Me.istr_Table_Name, CType(Me.Txt_Id.Text, Double), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit trail for the shown id, or for 0 when the
        ' box is not numeric.
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, Me.istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), "")
    End Sub

    ''' <summary>
    ''' For example, the box gets focus holding 5, so idbl_Ctrl_Ids becomes 5. Typing 8 and leaving
    ''' calls Localizar(8) with no navigation type. Typing 5 again searches nothing. A blank box is
    ''' reset to "0".
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If Me.ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Me.idbl_Ctrl_Ids <> CType(sender.text, Double) Then Call Me.Localizar(CType(sender.Text, Double), "")
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the id held on entry, which the LostFocus check compares against.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If Me.ibln_control_search Then
            Call sender.SelectAll()

            Me.idbl_Ctrl_Ids = CType(IIf(IsNumeric(sender.Text), sender.Text, 0), Double)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Every typed character goes through the shared integer-only keystroke routine.
        Call Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the id box clicks search without checking whether the button is enabled,
        ' unlike the form-level shortcuts.
        If e.KeyCode = System.Windows.Forms.Keys.F3 Then
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Selecting all text on entry lets a typed value replace the old one.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If Me.ibln_control_search Then
            Call sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is changed on leaving. Get_First_ToUpper reformats its capitals.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If Me.ibln_control_search Then
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    ''' <summary>
    ''' Public, so code outside this form can load a record into it. Search fills the bound controls
    ''' from the view, or from the table when no view exists, filtered by the owner criterion.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Resultado As Integer = -1

        ' Keeps the focus changes made by Search and Focus() below from starting a new lookup
        ' through LostFocus.
        Me.ibln_control_search = False

        'Localizar o registro na tabela principal.
        Resultado = Falcon_Dic.Mod_Query.Search(Me, Me.ICtrl_Fields_Control_Search, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name), Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)

        ' A negative result leaves the id box and toolbar untouched. A 1 stores the loaded id. A 0
        ' means no record was found.
        If Resultado > -1 Then
            If Resultado = 1 Then
                'Localizado com sucesso.
                Me.idbl_Ctrl_Ids = CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double)
            ElseIf Resultado = 0 Then
                'Não possui registro no sistema.
                If Me.Txt_Id.Enabled Then
                    ' The id box is reset to 0 and focused only when it can be edited.
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If
            End If

            ' The toolbar is reset for every non-negative result.
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Applied after every lookup, so the id box stays disabled under an owner criterion
        ' whatever the calls above did.
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then
            Me.Txt_Id.Enabled = False
        End If

        ' Field focus handlers take effect again.
        Me.ibln_control_search = True
    End Sub
#End Region


End Class
