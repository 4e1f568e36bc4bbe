' Registration screen for a single table whose name comes from the form's own name; when a view
' with the same name prefixed "vw_" exists, record reads go through the view and writes go to the
' table. The constructor takes optional Call_Forms parameters, and the Load event then uses them:
' an owner criterion, an owner method to call on closing, and an Id to load at once. Toolbar
' buttons and keyboard shortcuts lead to save, delete, search, navigation, print and default.
' Localizar is the shared path that fills the fields and resets the toolbar. The
' ibln_control_search flag is shared by the key handlers, Localizar and the focus handlers, so
' that focus moves caused by code do not start a lookup of their own.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Cadastro_Modulo_Display_Eq_Medidor
    ''' <summary>
    ''' Owner criterion from the caller, passed to Search and Search_Table_Dinamic; when it is not
    ''' empty, Txt_Id stays disabled so the user cannot switch to another record.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded, or the Id that Txt_Id held when it gained focus;
    ''' Txt_Id_LostFocus compares against it to avoid reloading the same record, and 0 means no
    ''' record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the Txt_Id and text field focus handlers skip their work, so focus changes made
    ''' during shortcuts and inside Localizar do not trigger a search or reformat text.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called by name on closing with this form as its
    ''' argument; empty means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Stays empty when the view does not exist, which makes every read fall back to
    ''' istr_Table_Name.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Control list built once from the table or view columns and reused by every Localizar call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#Region "Construtores"
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        MyBase.New()
        Me.InitializeComponent()

        'nome da tabela
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        'verificar se views existe.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' Backticks are stripped before the prefix is added, so a table "`x`" gives the view
        ' "`vw_x`"; if that view is missing the name is cleared.
        If Valid_Table_Exists(istr_View_Name) = False Then istr_View_Name = String.Empty

        'checar valores..
        '1 - Txt_id.text = já registrado.
        '2 - No enable do Txt_id
        '3 - Tooltipsbar de registro visivel => False
        '4 - caso seja valendo com (nome do form + _id) - fazer select e trazer para as demais txts.

        If Not IsNothing(Parameters_Forms) Then
            ' A null parameter becomes an empty string, so the later .Trim.Length checks on these
            ' fields do not fail.
            Me.istr_Method_Exclude_Form_List = CStr(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List))
            Me.istr_Criterion_Owner = CStr(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))
            'carregar valor
            If Parameters_Forms.Id > 0 Then
                ' Only a positive Id is kept; Load then opens that record with the broad
                ' navigation type.
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                'Tooltips
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If

        ' This call builds, on the UI thread, the field list that Localizar passes to Search, so
        ' it is ready before Load runs.
        Initialize_Controls()
    End Sub

#End Region
    Private Sub Initialize_Controls()
        ' Uses the view name without backticks when the view exists, otherwise the table name
        ' without backticks.
        Me.ICtrl_Fields_Control_Search = Get_Fields_Control(Me, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", ""))))
    End Sub

    Private Sub Frm_Cadastro_Modulo_Display_Eq_Medidor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not (Me.Owner Is Nothing) Then
            Me.Icon = Me.Owner.Icon
            'Carregamento Posição inicial do Form
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) = True Then
                Call Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' With no owner criterion, the toolbar is put into its default state by using the Excluir
        ' button text as the rule name; with a criterion, the Id field is locked instead.
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            'Critério de Owner
            Txt_Id.Enabled = False
        End If

        ' Runs after the toolbar setup, so the toolbar state that Localizar sets afterwards is the
        ' one that remains.
        If idbl_Ctrl_Ids > 0 Then
            Call Localizar(Me.idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If



    End Sub

    Private Sub Frm_Cadastro_Modulo_Display_Eq_Medidor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not (Me.Owner Is Nothing) Then Call Me.Owner.BringToFront()
        ' Disposes the form after the owner has been brought forward, so the owner is already in
        ' front when this form goes away.
        Call MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Modulo_Display_Eq_Medidor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not (Me.Owner Is Nothing) Then
            'verificar existência do metodo, para a execução da exclusão do form ".im_cad_owner_bens_serv_exclude_frm_cliente_controls"
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    ''' <summary>
    ''' Ctrl combined with an arrow key maps to first, previous, next or last record, and Ctrl+F3
    ''' maps to search; each one fires only when its button is enabled, and Alt or Shift cancels all
    ''' of them.
    ''' </summary>
    Private Sub Frm_Cadastro_Modulo_Display_Eq_Medidor_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        If e.Control Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Modulo_Display_Eq_Medidor_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        '=> se Ctrl estiver pressionado
        If e.Control Then
            'control do Lost_focus text_box...
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A 'selecionar todos os registros
                    e.SuppressKeyPress = True
                Case Keys.N 'novo
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S 'salvar
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L 'Localizar
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I 'imprimir 
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B 'Navegar
                    e.SuppressKeyPress = True
                Case Keys.P 'Padrão
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F and Escape share this logic: while Fechar is disabled the key acts as
                    ' Novo, otherwise it closes the form.
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Call Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These letters match a case but do nothing and are not suppressed, so the
                ' keystroke still reaches the focused control.
                Case Keys.C 'Cores
                Case Keys.D 'Cores
                Case Keys.G 'Cores
                Case Keys.H 'Cores
                Case Keys.M 'Cores
                Case Keys.O 'Cores
            End Select
            ibln_control_search = True
            'se Ctrl não for pressionado
        ElseIf e.Alt = False AndAlso e.Shift = False Then
            'LostFocus Text_Box
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.F2 'novo
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.F3 'Localizar
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.F5 'Nada
                    e.SuppressKeyPress = True
                Case Keys.F6 'Salvar
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F7 'Imprimir
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.F8 'Excluir
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.F11 'Nada
                    e.SuppressKeyPress = True
                Case Keys.F12 'Nada
                    e.SuppressKeyPress = True
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Call Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Call Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' Enter sets the flag back to True before moving focus, so leaving Txt_Id this way
                ' does run the lookup in Txt_Id_LostFocus.
                Case Keys.Enter
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                ' F4, F9 and F10 are matched but not suppressed, so they keep their normal
                ' behaviour.
                Case Keys.F4 'Nada
                Case Keys.F9 'Nada
                Case Keys.F10 'Nada
            End Select
            ibln_control_search = True
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Call MyBase.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Toolbar e Statusbar
        Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text)

        'Controle de Focu
        If sender.text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Me.Txt_Id.Enabled = True Then Call Me.Txt_Id.Focus()
        Else
            If Me.Txt_Sigla.Enabled = True Then Call Me.Txt_Sigla.Focus()
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_save As Integer = -1
        ' An Id that is not numeric, including a blank one, is sent to Save as 0.
        Dim ldbl_Id As Double = CDbl(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0))


        '=> relacao dos campos custom que de para com a tela de cadastro
        '=> verificar quais fields text são unicos do Banco para passar para essa função
        lint_save = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, ldbl_Id)
        '0 - já existe registro
        '1 - salvo com sucesso
        '2 - registro está deletado, gostariar de reativar o mesmo?
        '3 - chaves extrangeiras não definidas!
        '-1 - erro no processo
        Select Case (lint_save)
            ' Only results 1 and 2 are handled; for 0, 3 and -1 the toolbar is left as it was.
            Case 1
                Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text)
            Case 2
                ' No is the default button, so pressing Enter does not reactivate the record.
                Select Case MessageBox.Show("Este registro está desativado." + ControlChars.NewLine + "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    Case Windows.Forms.DialogResult.Yes 'Sim
                        ' The toolbar is reset only when reactivation reports success.
                        If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {Me.istr_Table_Name}, ldbl_Id) = True Then Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End Select
        End Select

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Deletes by the current Id, or by 0 when the field is not numeric, and resets the toolbar
        ' only on success.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0))) = True Then Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)
    End Sub

    ''' <summary>
    ''' Five buttons share this handler and are told apart by their lower-cased names; the branches
    ''' are tested in order, so search wins if a name contains more than one marker.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim lstr_btn_name As String = sender.Name.ToString.ToLower

        If lstr_btn_name.Contains(CO_Btn_Manager_Search) Then
            ' Receives the table name, not the view name, together with the owner criterion.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf lstr_btn_name.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from the current Id, or from 0 when the field is not numeric.
            Call Localizar(CDbl(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf lstr_btn_name.Contains(CO_Btn_Manager_Previous) Then
            ' Previous falls back to 1 rather than 0 when the Id field is not numeric.
            Call Localizar(CDbl(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf lstr_btn_name.Contains(CO_Btn_Manager_First) Then
            ' First and last ignore the Id and rely only on the navigation type.
            Call Localizar(0, CO_Navigate_First)
        ElseIf lstr_btn_name.Contains(CO_Btn_Manager_Last) Then
            Call Localizar(0, CO_Navigate_Last)
        End If

        lstr_btn_name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric Id greater than zero can be marked as the default.
        If IsNumeric(Me.Txt_Id.Text) = True AndAlso CDbl(Me.Txt_Id.Text) > 0 Then Call Set_Default_Registry(istr_Table_Name, CDbl(Me.Txt_Id.Text))
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit trail for the current Id, or for 0 when the field is not numeric.
        Call Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)))
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            ' If Txt_Id held 5 when it gained focus and still reads 5, nothing reloads; typing 7
            ' calls Localizar(7). A blank field is set to "0", and any other text is left as it
            ' is.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                'executar se for diferente
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then Call Localizar(CDbl(sender.Text))
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            Call sender.SelectAll()
            ' Records the Id at focus time, which is the value LostFocus compares against.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Call Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the Id box opens the search without checking whether the button is enabled or
        ' visible, unlike the form-level shortcuts.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub


    ''' <summary>
    ''' Selects the whole text on entry so that typing replaces it.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then
            Call sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is reformatted on exit, and not while the flag is cleared.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            'iniciais sempre com letra maiuscula
            sender.Text = Get_First_ToUpper(sender.Text.ToString)
        End If
    End Sub


    ''' <summary>
    ''' localiza registro de forma dinamica
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        ' Search fills the form controls for the given Id and navigation type. A result of 1 means
        ' found and stores the loaded Id, 0 means not found, and a negative result skips the
        ' toolbar reset. The flag is cleared for the whole call, so focusing Txt_Id here neither
        ' selects its text nor records an Id.
        Dim lint_result As Integer = -1

        '1 o Form será passado para percorrer todos os TextBox e Combo posteriormente
        '2 O nome da tabela
        '3 o Id do registro a ser trazido
        '4 o nome do campo que será o Id_Table, este campo está dentro do form como txt_Id.text ou txt_Codigo.txt, isso é pré requisito
        '5 aqui será enviado o criterio de localização dentro do campo, ID_CAIXA_TIPO = 1, por exemplo
        'Envia -> Table,Txt_Fone,01,'2',false | Banco-> Id,1               | ID,Id_Table,criterio,False)
        'Envia -> Table,Txt_Fone,01,'',false  | Banco-> Id,Fone            | ID,Id_Table,criterio,False)
        ibln_control_search = False


        ' Reads through the view when it exists, with backticks kept, and applies the owner
        ' criterion.
        lint_result = Search(Me, ICtrl_Fields_Control_Search, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name)), Id, istr_Criterion_Owner, Navigate_Type)

        If lint_result > -1 Then
            If lint_result = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))
            ElseIf lint_result = 0 Then
                '-1 sempre esta em branco o id, independente do campo que esteja setado como = Login por exemplo
                If Me.Txt_Id.Enabled = True Then
                    ' Resets the Id to 0 and returns focus to it, but only when the field is
                    ' editable; under an owner criterion it stays disabled.
                    Me.Txt_Id.Text = 0
                    Call Me.Txt_Id.Focus()
                End If
            End If

            ' The Localizar rule is applied only after a non-negative result.
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If

        ' Disables the Id again because the toolbar rule above may have enabled it.
        If Me.istr_Criterion_Owner.Trim.Trim.Length > 0 Then Me.Txt_Id.Enabled = False

        ' Lookups from the focus handlers are allowed again only after the fields are filled.
        ibln_control_search = True
    End Sub


End Class
