''' <summary>
''' Data-entry form for one phase/pole type record. It works standalone or as a detail screen opened
''' from a list form, which passes an owner criterion, a record id and the name of a callback to run
''' on close.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Fases_Polos

#Region "Atributos"
    'Critério de filtragem da tela de Listagem
    Private istr_Criterion_Owner As String = String.Empty
    'Controla se o registro é Pesquisado
    Private idbl_Ctrl_Ids As Double = 0

    'Controla ativação do Evento TextChanged utilizado apenas para pesquisa durante a digiatação
    Private ibln_control_search As Boolean = True
    'Recebe nome do Método a ser excutado quando esta tela for fechada (passagem feita atraves do 'Parameters_Forms')
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Stored wrapped in backticks; strip them before using it as a plain name, as
    ''' Initialize_Controls and the view-name derivation do.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Empty when no view named vw_ plus the table name exists. Every reader then falls back to
    ''' istr_Table_Name, e.g. table `tb` gives view `vw_tb`.
    ''' </summary>
    Private istr_View_Name As String = String.Empty

    'Recebe todos os fields cujo os vinculos estão no BS
    Private ICtrl_Fields_Control_Search As Control() = Nothing

#End Region


#Region "Construtores"

    ''' <summary>
    ''' Parameters_Forms may be Nothing for a standalone open. Null callback or criterion strings
    ''' become "", so later code can test Trim.Length without null checks.
    ''' </summary>
    Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é necessária ao designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        istr_Table_Name = "`" + Falcon_Sup.Mod_Head.Normalize_Table_Name(MyBase.Name) + "`"
        'Se existir a view com o mesmo nome da tabela
        istr_View_Name = "`vw_" + istr_Table_Name.Replace("`", "") + "`"
        ' The view is used for reading only. Save, delete, print, default and audit always use the
        ' table name.
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        'Se parameters não é nulo
        If Not IsNothing(Parameters_Forms) Then
            'obtem endereço de Memória do Método a ser excutado quando esta tela for fechada (passagem feita atraves do 'Parameters_Forms')
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            'Obtem Critério de seleção da Consulta Pai
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            'Obtem o Id do Registro
            If Parameters_Forms.Id > 0 Then
                ' A positive Id is kept so Load can show that record; zero or negative Ids open an
                ' empty form.
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If


        ' ICtrl_Fields_Control_Search is filled here on the UI thread, before Load runs.
        ' Localizar passes whatever the field holds at the moment it is called,
        ' including the call made from Load.
        Initialize_Controls()
    End Sub

    ''' <summary>
    ''' Reads the field list from the view when one exists, otherwise from the table, with backticks
    ''' removed.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
#End Region

#Region "Eventos"

    'Inicializa tela
    Private Sub Frm_Cadastro_Tipo_Fases_Polos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Formulários de Cadastro
        If IsNothing(Me.Owner) = False Then
            Me.Icon = Me.Owner.Icon
            'esta variavel controla se o programa está abrindo pela Tela de listagem
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                'Coloca o form centralizado no form pai
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                'Ajusta para esquerda superior de forma que caiba o Grid
                Me.Top = Me.Top + 30
            End If
        End If
        'Caso não seja do tipo detalhe
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' Standalone mode only; in detail mode the record key comes from the owner, so the
            ' code field is locked instead.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        'Se for registro vindo de uma pesquisa 'Txt_Id.LostFocus não é Executado
        If idbl_Ctrl_Ids > 0 Then
            ' Txt_Id.LostFocus never runs for an id passed in, so the record is loaded here
            ' explicitly.
            Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub

    'Fecha tela
    Private Sub Frm_Cadastro_Tipo_Fases_Polos_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If IsNothing(Me.Owner) = False Then
            Me.Owner.BringToFront()
        End If
        'object de destruido
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs before FormClosed, while Me.Owner is still set.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Fases_Polos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Caso exista critério repassado do form anterior 'Tela de Detalhe' 
        If Not IsNothing(Me.Owner) Then
            ' CallByName looks the method up by name at run time. The owner must expose a method
            ' with that name that takes this form as its only argument.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                'Executa Método informado que deve existir na tela de Listagem 'Ex: Nome da Tela + 'FormClosed_Subordinate'
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    'Evento de active Ctrls + Setas
    Private Sub Frm_Cadastro_Tipo_Fases_Polos_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp
        If CBool(e.Control) Then
            If Not CBool(e.Alt) AndAlso Not CBool(e.Shift) Then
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
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    'Evento de active Ctrls + Letras
    Private Sub Frm_Cadastro_Tipo_Fases_Polos_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If CBool(e.Control) Then
            ' Focus changes caused by PerformClick below must not start a search, select text or
            ' recapitalise the description. The flag is restored after the Select.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' While Fechar is disabled, Ctrl+F acts as Novo, leaving the current edit,
                    ' instead of closing the form.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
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
            If CBool(e.Alt) = False AndAlso CBool(e.Shift) = False Then
                ibln_control_search = False

                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    Case Keys.F5
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        ' Same rule as Ctrl+F: Escape leaves an edit via Novo while Fechar is
                        ' disabled, otherwise it closes the form.
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' Set back to True before the focus moves, so leaving Txt_Id with Enter
                        ' does run the LostFocus search.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9

                End Select

                ibln_control_search = True
            End If
        End If
    End Sub

    'Fecha tela
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    'Prepara Tela para inserção de novo registro
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'estado de botões
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ''Configura Posição de cursor
        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If
    End Sub

    'Salva registro
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_Result As Integer = -1
        ' Empty or non-numeric text is sent as id 0.
        Dim idbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ' 1 means saved, and 2 means the key exists but the record is deactivated. Any other value
        ' leaves the buttons as they are.
        int_Result = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, idbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        'obteve-se sucesso na inclusão / edição
        If int_Result = 1 Then
            'bloqueia botão salvar
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        Else
            'Registro Existente encontra-se desativado
            If int_Result = 2 Then
                ' The default button is No, so pressing Enter does not reactivate the record.
                If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, idbl_Id, "", "") Then
                        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                    End If
                End If
            End If
        End If
    End Sub

    'Excluir registro
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    'Evento de clique em todos os botões de Localizar
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click
        ' Each branch tests with Contains in this order and the first match wins. Renaming a
        ' button or one of the constants can send a click to a different branch.
        Dim str_Manager_Type As String = sender.Name.ToString.ToLower
        'Clique no botão SEARCH
        If str_Manager_Type.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
            'Clique no botão NEXT
        ElseIf str_Manager_Type.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
            'Clique no botão PREVIOUS
        ElseIf str_Manager_Type.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' Previous falls back to id 1 when the text is not numeric, while Next falls back to
            ' 0.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
            'Clique no botão FIRST
        ElseIf str_Manager_Type.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
            'Clique no botão LAST
        ElseIf str_Manager_Type.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If
        str_Manager_Type = Nothing
    End Sub

    'imprimir
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a positive numeric code is marked as default; otherwise the click does nothing.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Non-numeric text opens the audit view for id 0.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

#Region "Tratamento de Campos"
    'Controla Saída de foco de controle de código
    Private Sub Txt_Id_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' Searches only when the code is positive and differs from the value captured on
            ' GotFocus, so leaving an unchanged code does not query again. Blank text is reset to
            ' "0"; other non-numeric text is left as typed.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                'Pesquisa Exclusiva para este campo
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Localizar(sender.Text)
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    'Controla Entrada de foco de controle de código
    Private Sub Txt_Id_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            ' Records the current id for the LostFocus comparison. When focus is set during
            ' Localizar the flag is False, so this is skipped.
            sender.SelectAll()
            'se o sender.Text estiver vazio é causado erro na conversão do Double
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    'Configura Somete Inteiro
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    'Controla Evento de localizar
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        'Key F3
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    'Controla Entrada de foco de controles de dados
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        ' The flag is False during Localizar and shortcuts, so focus set by code does not select
        ' the whole text.
        If ibln_control_search Then sender.SelectAll()
    End Sub

    'Controla saída de foco de Campos
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        ' Only the description is recapitalised here; Sigla is already uppercased by its
        ' CharacterCasing.
        If ibln_control_search Then
            'Coloca o Primeiro caracter em CAIXA ALTA
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

#End Region

#End Region

#Region "Métodos"
    'Localizar registro 
    ''' <summary>
    ''' Localiza o Registro na Base de Dados
    ''' </summary>
    ''' <param name="Id">ID do Registro no Banco de Dados</param>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim int_find_pated As Integer = -1

        ' Search fills the bound fields and may move focus. Without this flag the Txt_Id focus
        ' handlers would start a nested search.
        ibln_control_search = False
        'Tenta Localizar o Registro
        int_find_pated = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' -1 leaves the buttons untouched; 0 and 1 both refresh them below.
        If int_find_pated > -1 Then
            If int_find_pated = 1 Then
                ' Keeps the loaded id so a later LostFocus on the same code does not search again.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            Else 'não encontrou registro
                If int_find_pated = 0 Then
                    If Txt_Id.Enabled Then
                        ' Not found: the code resets to 0 and gets focus, unless it is locked in
                        ' detail mode.
                        Txt_Id.Text = 0
                        Txt_Id.Focus()
                    End If
                End If
            End If

            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Reapplied after every search and button refresh, so the code stays locked in detail
        ' mode.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ibln_control_search = True
    End Sub
#End Region


End Class
