Imports Falcon_Dic
Imports Falcon_Sup

''' <summary>
''' Main screen for movement types of notable points. The table and view names come from the form
''' Name, so renaming the form changes the table used.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Pnt_Movimento
    '*****************************************************************************************************************
    '*****************************************************************************************************************
    'Descrição: Cadastro (Principal) de tipo de movimentação ponto notável.
    '*****************************************************************************************************************
    '*****************************************************************************************************************                            
    Private istr_Criterion_Owner As String = String.Empty 'Recebe o valor contido dentro do formulário de origem
    ''' <summary>
    ''' Holds the last Id that was located or shown when Txt_Id got focus. LostFocus compares
    ''' against it to skip a repeat search. A value above zero passed in the constructor makes Load
    ''' open that record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0

    '(Controle da naviação entre o canpo usado como pesquisa e localizaçai).
    'entendimento:False.
    'uso:Quando os componentes da picklist de forem pesquisados por nome e ñ por código.
    'False:Para evitar que apos a pesquisa seja disparado a localização fazendo um loop infinito.
    Private ibln_control_search As Boolean = True 'Controle de busca(pesquisa ao localizr o componete ðn Txt_Id-Id).

    'Lista dos métodos de deverão ser excluídos, o formulário de origem tem método com nome igual ao da janela filha.
    'Validando a exclusão de uma interseção proveniente da tabela associativa.
    'Se os métodos tiverem nomes divergentes ou o objeto não tiver método para exclusão a variável ficada vazia.
    Private istr_Method_Exclude_Form_List As String = String.Empty 'Controle para exclusão pelo formulário de registro,
    'chamado por interseção, em tabela associada.

    '(Controle de objetos na tela)
    'Na construção da classe na geração do objeto é carregada a lista de componentes que poderão ser manipulados na tela de pesquisa. 
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Emptied by the constructor when the view does not exist. Every search then falls back to the
    ''' table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled by Initialize_Controls, called in the constructor, and passed to every search.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Windows.Forms.Control = Nothing

#Region ".: Inicialização :."

    'Sobrecarga da classe, especifincando qual chamda foi chamada.
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        'Instancia o método de inicialização.
        Me.InitializeComponent()

        'Inicialziação netidade.
        'Tabela de origem(nome do objeto).
        istr_Table_Name = "`" + Mod_Head.Normalize_Table_Name(Me.Name) + "`"
        'Criação do nome da view.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        'Valdia a existência da view associada o diária já é garantida a camada de abstração.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            'Limpa a variável que armazena a view.
            istr_View_Name = String.Empty
        End If

        'Se os parâmetros estiverem declarados insere o caminho.
        If Not IsNothing(Parameters_Forms) Then
            '(Valida função ativação camada abstração da classe).  
            'Nome do método que exclui interceção de ponto notável.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            'Carrga o conteúdo interno dos parâmetros para apsso a pesquis.
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            'Possibilita navegar a partir do código.
            If Parameters_Forms.Id > 0 Then
                'Guarda o Id localizado para habilitar o botão de registro.
                idbl_Ctrl_Ids = Parameters_Forms.Id
                'Inicializar o botão se estiver com critério de onwer pesquisará pelo código.
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Obtem os campos para pesquisa que podem ser usado no formulário atual.
        'Executa na thread da tela, antes do Load.
        Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Runs on the UI thread, called from the constructor. It reads the searchable fields
    ''' from the view when one exists, otherwise from the table, with the backticks removed.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0,
                                                                      istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    ''' <summary>
    ''' Runs after the constructor. It positions the form, sets the buttons and the key lock, then
    ''' opens the record passed in, if any.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Pnt_Movimento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '*******************************************************************
        'Inicializa ajustes e parametros do formulario.
        'loading frm.
        '*******************************************************************
        '.:Posi.ção do formulçário na tela:.
        If Not Owner Is Nothing Then
            'Icone do formulário pai na barra de titúlo.
            Me.Icon = Owner.Icon
            'Faz o posicionamento do formulário relativo ao formulário pai.
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                ' Centering and the 30-pixel downward shift apply only when the owner is a list
                ' form, identified by its name prefix.
                Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without an owner criterion the buttons get the default registration state. With one, the
        ' key is locked, because records are reached through that criterion.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            'Se possui critério de onwer bloqueia a alteração da chave.
            Txt_Id.Enabled = False
        End If

        '(Valida nevagação a partir do formulário proveniente de listagem).
        If Not idbl_Ctrl_Ids <= 0 Then
            '(Passa como parâmetro munda de navegação neutra).
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub

#End Region

#Region ".: Ajustes de Interface :."

    ''' <summary>
    ''' Brings the owner back to the front and releases this form's resources after it closes.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Pnt_Movimento_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        '*********************************************************************************************
        'Comanda ações no fechamento do formulário.
        '*********************************************************************************************
        'Traz o formulário pai para frente quando for fechado.
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If
        '(Libera memória da variável de contexto).
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Passes this form to the owner method named in Method_Exclude_Form_List, so the list form can
    ''' release the button or entry that opened it. CallByName is late bound, so the owner must have
    ''' a public method with that exact name.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Pnt_Movimento_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        '*************************************************************************************
        'Trata ações antes do fechamento do formulário.
        'Formulário: Cadastro_tipo_pnt_movimento.form.
        '*************************************************************************************
        '.:Remove o formulário da lista de chamada de registro:.
        If Not Owner Is Nothing Then
            'Valida se há método disponível para exclusão (chamado apartir de listagem).
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                'Altera o estado do botão que chamou o formulário para permissão de nova instância.
                'Chamada de rotina por nome genérico.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, New Object() {Me})
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl+arrow navigation and Ctrl+F3 are handled on KeyUp. It reaches the form because the
    ''' designer sets KeyPreview to True. Each action fires only if its button is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Pnt_Movimento_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        '*****************************************************************************************************
        'Captura eventos de teclas para manipulação de formulário: ca_tipomov_pntnotavel.
        '*****************************************************************************************************
        'Keys precionadas juntamente com a tecla <Control>.
        If e.Control Then
            'Sem as teclas <Alt> e <Shift>.
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Windows.Forms.Keys.Up
                        'Tecla pressionada: <Seta para cima>
                        'Funçãoes: Ir para o primeiro (registro).
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    Case Windows.Forms.Keys.Left
                        'Tecla pressionada: <Seta para esquerda>
                        'Funçãoes: Ir para o anterior <decrementar registro>.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If

                    Case Windows.Forms.Keys.Right
                        'Tecla pressionada: <Seta para direita>
                        'Funçãoes: Ir para o próximo <incrementar registro>.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    Case Windows.Forms.Keys.Down
                        'Tecla pressionada: <Seta para baixo>
                        'Funçãoes: Ir para o último (registro).
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    Case Windows.Forms.Keys.F3
                        'Tecla pressionada: <F3>
                        'Funçãoes: Dispara o botão buscar pela picklist (escolha do modo de busca).
                        e.SuppressKeyPress = True
                        ' Ctrl+F3 checks that Localizar is visible as well as enabled.
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                End Select

            End If

        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Pnt_Movimento_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        '******************************************************************************************************
        'Captura eventos de teclas para manipulação de formulário: ca_tipomov_pntnotavel.
        '******************************************************************************************************
        'Keys precionadas juntamente com a tecla <Control>.
        If e.Control Then
            ' The search flag is off while a shortcut runs, so focus moves caused by PerformClick
            ' do not start a search from Txt_Id's LostFocus. It is switched back on after the
            ' Select.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A is swallowed with no action, so the focused text box does not receive it
                ' either.
                Case Keys.A
                    '(*****************************************************).
                    'Tecla pressionada: <A>
                    e.SuppressKeyPress = True

                Case Keys.N
                    '(*****************************************************).
                    'Combinações de teclas com as teclas <Control> juntas.
                    'Tecla pressionada: <N>
                    'Funçãoes: dispara o botão novo.
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.S
                    '(*****************************************************).
                    'Combinações de teclas com as teclas <Control> juntas.
                    'Tecla pressionada: <S>
                    'Funçãoes: dispara o botão salvar.
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.E
                    '(*****************************************************).
                    'Combinações de teclas com as teclas <Control> juntas.
                    'Tecla pressionada: <E>
                    'Funçãoes: dispara o botão excluir.
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.L
                    '(*****************************************************).
                    'Combinações de teclas com as teclas <Control> juntas.
                    'Tecla pressionada: <L>
                    'Funçãoes: dispara o botão localizar.
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I
                    '(*****************************************************).
                    'Combinações de teclas com as teclas <Control> juntas.
                    'Tecla pressionada: <I>
                    'Funçãoes: dispara o botão imprimir.
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                ' Ctrl+B is also swallowed with no action.
                Case Keys.B
                    '(*****************************************************).
                    'Tecla pressionada: <B>
                    e.SuppressKeyPress = True

                Case Keys.P
                    '(*****************************************************).
                    'Combinações de teclas com as teclas <Control> juntas.
                    'Tecla pressionada: <P>
                    'Funçãoes: dispara o botão refencia (inclui como padrão ou adiciona um valor que deve ser apresentado 
                    'de imédiato.
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                Case Keys.F
                    '(*****************************************************).
                    'Tecla pressionada: <F>
                    'Funçãoes: dispara o botão fechar se estiver em modo de visualização, em modo de escrita
                    'como foco correto é iniciado um novo registro (sequência de inserção para o mesmo usário).
                    '(Dispara o evento de fechamento da tela).
                    e.SuppressKeyPress = True
                    ' A disabled Close button marks editing mode. In that mode Ctrl+F starts a new
                    ' record instead of closing the form.
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' C, D, G, H, M and O have no body and do not set SuppressKeyPress. They still
                ' reach the focused control.
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select
            'Volta o estado de pesquisa e buscao estado padrão global.
            ibln_control_search = True
        Else
            'Teclas sem as teclas <Alt> e <Shift>.
            If Not e.Alt AndAlso Not e.Shift Then
                ' Without Ctrl, function keys also disable the search flag while they run. Alt or
                ' Shift combinations skip this block.
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        '(*****************************************************).
                        'Tecla pressionada: <F2> 
                        'Funçãoes: dispara o botão novo.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If

                    Case Keys.F3
                        '(*****************************************************).
                        'Tecla pressionada: <F3> 
                        'Funçãoes: dispara o botão localizar.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                    ' F5 is swallowed with no action.
                    Case Keys.F5
                        '(*****************************************************).
                        'Tecla pressionada: <F5> 
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        '(*****************************************************).
                        'Tecla pressionada: <F6> 
                        'Funçãoes: dispara o botão salvar.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If

                    Case Keys.F7
                        '(*****************************************************).
                        'Tecla pressionada: <F7> 
                        'Funçãoes: dispara o botão imprimir.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If

                    Case Keys.F8
                        '(****************************************************).
                        'Tecla pressionada: <F8> 
                        'Funçãoes: dispara o botão excluir.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If

                    Case Keys.F10
                        '(*****************************************************).
                        'Tecla pressionada: <F10> 
                        'Funçãoes: dispara o botão referencia (inclui como padrão ou adiciona um valor que deve ser 
                        'apresentado de imédiato.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If

                    ' F11 is swallowed with no action.
                    Case Keys.F11
                        '(*****************************************************).
                        'Tecla pressionada: <F11> 
                        e.SuppressKeyPress = True

                    ' F12 is swallowed with no action.
                    Case Keys.F12
                        '(*****************************************************).
                        'Tecla pressionada: <F12> 
                        e.SuppressKeyPress = True

                    Case Keys.Escape
                        '(*****************************************************).
                        'Tecla pressionada: <Escape> 
                        'Funçãoes: dispara o botão fechar se estiver em modo de visualização, em modo de escrita
                        'como foco correto é iniciado um novo registro (sequência de inserção para o mesmo usário).
                        '(Dispara o evento de fechamento da tela).
                        e.SuppressKeyPress = True
                        ' Same rule as Ctrl+F: in editing mode Escape starts a new record,
                        ' otherwise it closes the form.
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    Case Keys.Enter
                        '*****************************************************************************************.
                        'Tecla pressionada: <Enter>.
                        'Funçãoes: Ação referente ao evento return (quando não inherit heredado).
                        'Libera a seach.
                        ibln_control_search = True
                        ' The key is suppressed so the Enter character is not inserted into the
                        ' field.
                        e.SuppressKeyPress = True
                        '(Vai para próximo onbjeto selecionável (próximo campo).
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    ' F4 and F9 are not suppressed and pass through to the control.
                    Case Keys.F4

                    Case Keys.F9
                End Select
                ' The search flag is restored on every path, including keys with no case.
                ibln_control_search = True
            End If
        End If
    End Sub

#End Region

#Region ".: Ajustes Barra de Ferramentas :."

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is read after the button reset. Its text, lowercased and without "&",
        ' decides whether focus goes to the code field or to Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Save returns 1 when saved and 2 when the key belongs to a disabled record. Any other value
    ''' leaves the screen as it is. A non-numeric code is sent as 0.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        '*******************************************************************************************
        'Tratamento da tela para controle de clique do botão salvar.
        'Recebe tratamento dentro do botão, exemplificado aqui.
        '*******************************************************************************************
        'Valor de saída da função, inicializado com erro.
        Dim ibln_save As Integer = -1
        'Setagem do id para inclusão.
        Dim dbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        'Chamada de função com tratamento de dados.
        ibln_save = Mod_Query.Save(Me, istr_Table_Name, dbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        'Valida o retorno do long do save.
        If ibln_save = 1 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf ibln_save = 2 Then
            '(Válida se deve ser reativado).
            If MessageBox.Show("Este registro está desativado." & vbNewLine &
                               "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                               MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                '(Reativa).
                If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, dbl_Id, "", "") Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' A non-numeric code is sent as 0. The buttons are reset only when the deletion returns True.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        '******************************************************************************************************************************
        'Tratamento da tela para controle de clique do botão excluir.
        'Recebe tratamento dentro do botão, exemplificado aqui.
        '******************************************************************************************************************************
        '(Chamada exclusão em Mod_query).
        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves search and the four navigation buttons. It dispatches on the lowercased
    ''' button Name containing a constant. The first match wins, so the order of the checks matters
    ''' if one constant is contained in another name.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
        Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        '*******************************************************************
        'Mostra a picklist de pesquisar.
        '*******************************************************************
        Dim str_Btn_Action_Reference As String = sender.Name.ToString.ToLower
        If str_Btn_Action_Reference.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            'Busca.
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_Btn_Action_Reference.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            'Próximo.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf str_Btn_Action_Reference.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            'Anterior.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf str_Btn_Action_Reference.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            'Primeiro.
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf str_Btn_Action_Reference.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            'Último.
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        ' Only clears the local reference; the handler has nothing left to do.
        str_Btn_Action_Reference = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        '*******************************************************************************************
        'Chamada de documentação de cadastro (modelo).
        '*******************************************************************************************
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    ''' <summary>
    ''' Marks the current record as the system default for this table.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        '*******************************************************************************************
        'Chamada de registro que será usado como padrão no sistema.
        '*******************************************************************************************
        If IsNumeric(Txt_Id.Text) Then
            ' Only a positive numeric code can be marked as default. The text is compared with and
            ' passed as a number through late-bound conversion.
            If Txt_Id.Text > 0 Then
                Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the audit trail of the current record. A non-numeric code is sent as 0.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        '*************************************************************************************
        'Mostra Informações sobre a criação/movimentação do registro.
        '*************************************************************************************
        Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

#End Region

#Region ".: Controle Objetos Tela :."

    ''' <summary>
    ''' When the code field loses focus it works like a combo box. A positive number that differs
    ''' from idbl_Ctrl_Ids loads that record. Leaving the field unchanged does not reload the
    ''' record, so tabbing through it does not discard edits.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        '*************************************************************************************
        '.:Validação dos daos: Controle, navegação e pesquisa:.
        'Comandamento entre o campo chave e os botões superiores como se fosse um combo.
        '*************************************************************************************
        If ibln_control_search Then
            'Valida se há código e valor maior que zero.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                'Ações no objeto.
                '(Desativa a navegação recurvida caso o valor atual localizado (last_search), 
                'seja o mesmo valor foi localizado).
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    ' The text is converted to the Double parameter. It was already checked as
                    ' numeric and above zero.
                    Localizar(sender.Text)
                End If
            Else
                'Se o texto foi apagado completamente ou nada foi digitado acerta no id.
                If sender.Text.ToString.Trim.Length = 0 Then
                    ' A blank code is put back to "0". Non-numeric text that is not blank is left
                    ' as typed.
                    sender.Text = "0"
                End If
            End If
        End If 'FIM IF
    End Sub

    ''' <summary>
    ''' Records the code on entering the field, so LostFocus can tell whether it was changed.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        '****************************************************************************************
        '.:Controle de busca para navegação.:
        '****************************************************************************************
        If ibln_control_search Then
            sender.SelectAll()
            'Valida conteúdo preenchido apenas com números.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    ''' <summary>
    ''' Keeps the code field to digits. Integer_Only works on the typed character.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        'Valida para que seja aceito apenas números no campo código.
        Mod_Head.Integer_Only(e.KeyChar)
    End Sub

    ''' <summary>
    ''' Lets F3 inside the code field open the search picklist.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Selects the whole text only on user-driven focus, not during searches or shortcuts.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus,
                                                                            Txt_Descricao.GotFocus
        '****************************************************************************************
        '.:Controle de busca para navegação.:
        '****************************************************************************************
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only the description is recased on leave. Sigla is already upper case through
    ''' CharacterCasing.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        '*************************************************************************************
        'Apresenta palavra iniciada com Maiúscula.
        '*************************************************************************************
        If ibln_control_search Then
            ' Skipped while the search flag is off, so text loaded by navigation is shown as
            ' stored.
            sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

#End Region

#Region ".: Manipulação de Dados :."

    ''' <summary>
    ''' Loads a record into the form. Id is the starting key and Navigate_Type picks the direction;
    ''' an empty type looks up Id itself. Search returns 1 when a record was found, 0 when none was
    ''' found, and a negative value on error. On error the button state is left as it was.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        '*************************************************************************************************
        'Sobrecarga para localização de registro.
        '*************************************************************************************************
        'Valor de saída da função, inicializado com erro.
        Dim int_status_search As Integer = -1
        'Desativa o controle interno dos campos para poder navegar pelos botões de entrada e saída.
        'A partir dessa instância não se usa o campo com código para navegar internamente.
        'Visto as regras de negócio listadas no Load da tela.
        ibln_control_search = False
        '(Chamada de rotina de pesquisa).
        int_status_search = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0,
                                             istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        'Define qual mensagem será mostrado em caso de erro ou não encontrado.
        If int_status_search > -1 Then
            'Caso seja encontrado e retorne id > 0, desativa campo de pesquisa impossibilitando a alteração de chave.
            If int_status_search = 1 Then
                'Id da ativação natural da busca
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf int_status_search = 0 Then
                ' Not found: the code is reset to 0 and focused only if the key is editable. With
                ' an owner criterion the field stays as it is.
                If Txt_Id.Enabled Then
                    'Limpa conteudo interno do registro.
                    Txt_Id.Text = 0
                    'Seta o cursor no campo código.
                    Txt_Id.Focus()
                End If
            End If
            'Reconfigura o estado dos botões.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        '(Valida se há critério de onwer, se estiver o campo código será bloqueado).
        If istr_Criterion_Owner.Trim.Length > 0 Then
            ' The owner criterion lock is reapplied after the button reset. The key stays
            ' read-only whatever state that reset leaves.
            Txt_Id.Enabled = False
        End If
        'Volta para o estado global neutro.
        ibln_control_search = True
    End Sub

#End Region

End Class
