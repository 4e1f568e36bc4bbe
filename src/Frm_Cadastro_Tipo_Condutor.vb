Imports Falcon_Dic
Imports Falcon_Sys
Imports Falcon_Sup
Imports Falcon_Dic.Clas_Forms

''' <summary>
''' Record-maintenance window for driver types. It tracks the loaded Id in idbl_Ctrl_Ids and uses
''' ibln_control_search to keep focus events from starting lookups while a search or shortcut is
''' running.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Condutor
    'Define o criterio de controle padrão
    Private istr_Criterion_Owner As String = String.Empty
    'Define a variavel que recebera o valor do ID do formulario caso esta venha por parametro
    Private idbl_Ctrl_Ids As Double = 0.0
    'Variavel responsável por controlar a execução do processamento dos controles
    Private ibln_control_search As Boolean = True
    'Define uma propriedade para controlar o metodo a ser processado no formulario pricipal assim que for fechado
    Private istr_Method_Exclude_Form_List As String = String.Empty
    'Define uma propriedade para controlar o nome da tabela de registro deste formulario
    Private istr_Table_Name As String = String.Empty
    'Define uma propriedade para controlar o nome da VIEW de registro deste formulario
    Private istr_View_Name As String = String.Empty
    'Define uma propriedade para todos os campos do deste formulario
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#Region "Metodos Iniciais"
    ''' <summary>
    ''' The table name comes from the form's Name and is wrapped in backticks; the view name adds a
    ''' "vw_" prefix. For example, a normalized name abc gives "`abc`" and "`vw_abc`".
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        'Chama o metodo do designer para inicializar os componentes
        InitializeComponent()
        'Pré-Define o nome da tabela deste formulario
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        'Pré-Define o nome da VIEW da tabela deste formulario
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        'Valida se a VIEW existe
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            ' An empty view name makes Initialize_Controls and Localizar fall back to the table
            ' name.
            istr_View_Name = String.Empty
        End If
        'Variaveis internas
        If Not IsNothing(Parameters_Forms) Then
            'Verifica se exite o metodo/função a ser processado após o fechamento
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            'Verifica se exite a criterio padrão
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            'Verifica paramentro para abrir o form posicionando em um ID
            If Parameters_Forms.Id > 0 Then
                'Define public variable
                idbl_Ctrl_Ids = Parameters_Forms.Id
                'Inicializa a barra de opções segundo o criterio
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        'Preenche a propriedade com dados da tabela
        ' The field list is built on the UI thread before Load runs, so
        ' ICtrl_Fields_Control_Search is already assigned when Localizar passes it.
        Initialize_Controls()

    End Sub
    ''' <summary>
    ''' Reads the field list from the view when one exists, otherwise from the table, with the
    ''' backticks removed.
    ''' </summary>
    Private Sub Initialize_Controls()
        'Preenche a propriedade com dados da tabela
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
    ''' <summary>
    ''' When there is an owner, the form takes the owner's icon. If the owner is a list form, this
    ''' form is centred on it and moved 30 pixels down.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Condutor_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Verifica se tem formulario pai
        If Not Me.Owner Is Nothing Then
            'Define o icone do formuario Pai neste filho
            Me.Icon = Me.Owner.Icon
            'Centraliza o formulario se este for uma lista
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                ' Centres on the list form and then moves down 30 pixels.
                Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If
        'Valida se não esta sendo chamado segunda uma criterio
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'Define o estado padrão aos botões
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            'Desativa o formulario no modo padrão
            Me.Txt_Id.Enabled = False
        End If
        'Verifica se carrega algum registro ao inicializar o form
        If idbl_Ctrl_Ids > 0 Then
            'Localiza o registro do formulario
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub
    ''' <summary>
    ''' FormClosing has already notified the owner by the time this runs, so disposing here does not
    ''' cut that callback short.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Condutor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Owner Is Nothing Then
            'Traz o formulario pai ao topo
            Me.Owner.BringToFront()
        End If
        'Destroy o formulario da memoria
        Me.Dispose()
    End Sub
    Private Sub Frm_Cadastro_Tipo_Condutor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        'Caso seja um formulario filho
        If Not Me.Owner Is Nothing Then
            'processa o método de atualização da lista
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' CallByName is late-bound. The owner must expose a public method with this exact
                ' name that accepts this form as its single argument, or the call throws while the
                ' form is closing.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Navigation and Ctrl+F3 are handled on key release. The Ctrl branch in KeyDown has no case
    ''' for these keys.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Condutor_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            'Verifica Principais Controles
            If Not (e.Alt Or e.Shift) Then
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
    ''' <summary>
    ''' While a shortcut runs, ibln_control_search is False, so focus changes caused by toolbar
    ''' clicks do not start an Id lookup. It is set back to True after the Select.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Condutor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        'Caso ao seja precionado mais de uma tecla, interrompe o processamento
        If e.Control Then
            'Interrompe o processamento da procura
            ibln_control_search = False
            'Verificação de teclas - ATALHOS
            Select Case e.KeyCode
                ' Only swallows the key; no action is bound to it.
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
                    ' When Fechar is disabled, this shortcut falls back to Novo, if that is
                    ' available, instead of closing.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys match a case only to take no action. They are not suppressed, so the
                ' focused control still receives them, for example Ctrl+C for copy.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            'Inicia a procura do controle selecionado
            ibln_control_search = True
        Else
            'Verifica Principais Controles
            If Not (e.Alt Or e.Shift) Then
                'Interrompe o processamento da procura
                ibln_control_search = False
                'Verificação de teclas - ATALHOS
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F4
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
                    Case Keys.F9
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        ' Same fallback as Ctrl+F: with Fechar disabled, Escape clicks Novo rather
                        ' than closing.
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is turned back on before moving focus, so leaving Txt_Id with Enter
                    ' still runs the Id lookup in Txt_Id_LostFocus.
                    Case Keys.Enter
                        'Reativa a procura de controle
                        ibln_control_search = True
                        'Supress a tecla de retorno e move para lateral direita
                        e.SuppressKeyPress = True
                        ' Moves forward through tab stops, including nested containers, and does
                        ' not wrap past the last control.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                End Select
                'Inicia a procura do controle selecionado
                ibln_control_search = True
            End If
        End If
    End Sub
#End Region
#Region "Controle Barra de Opções"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        'Fecha o formulario
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Define o estado padrão aos botões
        Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        'Define o foco no primeiro campo
        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        'Salva os dados deste form
        Dim iint_code_save_process As Integer = -1
        ' Any non-numeric Id is saved as 0.
        Dim idbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        ' Save returns 1 on success and 2 when the record exists but is deactivated. Any other
        ' value leaves the button state unchanged.
        iint_code_save_process = Mod_Query.Save(Me, istr_Table_Name, idbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        'Valida processamento bem sucedido
        If iint_code_save_process = 1 Then
            'Define o estado padrão aos botões
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_code_save_process = 2 Then
            ' The default button is No, so pressing Enter does not reactivate the record.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                'Reativa o registro
                If Mod_Query.Save_Reactivate({istr_Table_Name}, idbl_Id, "", "") Then
                    'Define o estado padrão aos botões
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        'Apaga os dados deste form
        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            'Define o estado padrão aos botões
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub
    ''' <summary>
    ''' One handler serves five buttons and dispatches on the lowercased sender name. The first
    ''' constant contained in the name wins, so the order of the checks matters.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click
        Dim str_name As String = sender.Name.ToString.ToLower
        If str_name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            'Chama o formulario de pesquisa para localizar
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            'Localiza o registro do formulario
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf str_name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            'Localiza o registro do formulario
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf str_name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            'Localiza o registro do formulario
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf str_name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            'Localiza o registro do formulario
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        str_name = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        'Imprimir relatório
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        'Verifica o codigo do registro
        If IsNumeric(Txt_Id.Text) Then
            ' A default can be set only for a positive numeric Id; 0 and empty text are ignored.
            If CDbl(Txt_Id.Text) > 0 Then
                Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        'Chama o formulario de Auditoria
        Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub
#End Region
#Region "Controle Eventos Diversos"
    'campos texto numericos INTEGER
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.LostFocus
        'Verifica se permite processar o controle
        If ibln_control_search Then
            'verifica se o ID ja foi localizado anteriormente
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' A search runs only when the Id differs from the one recorded on entry. For
                ' example, entering with 15 and leaving with 15 runs no search; leaving with 20
                ' calls Localizar(20).
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then
                    'Localiza o registro do formulario
                    Localizar(CDbl(sender.Text), "")
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                'Tratamento para ID vasio ou nulo
                sender.Text = "0"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Records the Id present on entry so that LostFocus can tell whether the user changed it.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.GotFocus
        'Verifica se permite processar o controle
        If ibln_control_search Then
            'Seleciona o texto do controle
            sender.SelectAll()
            'Tratamento para valor padrão
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
            '[IMPORTANTE]
            'As variaveis utilizadas para pesquisa e tratamento destes controles 
            'devem FICAR FORA deste processo... Ou seja... NÃO POSSUI pesquisar
            'e ou carregar regras neste momento (não ha necessidade aqui)
        End If
    End Sub
    ''' <summary>
    ''' Filters keystrokes so only digits reach the Id field.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        'Deixar apenas numeros
        Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Txt_Id.KeyDown
        'Verifica o procedimento de localizar
        If e.KeyCode = Keys.F3 Then
            'Cancela a ação na origem do sender
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    'Campos Textos Geral
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        'Verifica se permite processar o controle
        If ibln_control_search Then
            'Seleciona o texto do controle
            sender.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Only Txt_Descricao is handled here. Txt_Sigla is already forced to upper case by
    ''' CharacterCasing.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Descricao.LostFocus
        'Verifica se permite processar o controle
        If ibln_control_search Then
            'Ajusta o texto, deixando apenas a primeira letra maiuscula
            sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
#End Region
#Region "Procedimentos de navegação dos registros (MasterControl)"
    ''' <summary>
    ''' Search returns -1 when nothing was processed, and the toolbar is left untouched. It returns
    ''' 1 when a record was loaded, and 0 when none was found. ibln_control_search is False for the
    ''' whole call and is always True on return, whatever it was before.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        'Dimensiona variáveis
        Dim iint_Cod_Proces As Integer = -1
        'Trava execução dos controles interno
        ibln_control_search = False
        'Visualiza se existe alguma VIEW para pesquisar
        iint_Cod_Proces = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        'Valida processamento
        If iint_Cod_Proces > -1 Then
            'Verifica o processamento
            If iint_Cod_Proces = 1 Then
                'Resgata o valor do ID localizado
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf iint_Cod_Proces = 0 Then
                ' ibln_control_search is still False at this point, so this Focus call does not
                ' run the GotFocus lookup bookkeeping.
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            'Define o estado padrão aos botões
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        'Verifica se existe criteiro de filtro para os registros
        If istr_Criterion_Owner.Trim.Length > 0 Then
            'Desativa o campo do código neste formulario
            Txt_Id.Enabled = False
        End If
        'Continua execução dos controles interno
        ibln_control_search = True
    End Sub
#End Region

End Class
