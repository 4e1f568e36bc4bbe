#Region " Bibliotecas "

Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports System.Resources
Imports System.Windows.Forms.ToolStripButton

#End Region 'Fim - Bibliotecas

''' <summary>
''' Entry form for one table. The table name is derived from the form's Name, and the matching "vw_"
''' view is used for reads when it exists.
''' </summary>
Partial Public Class Frm_Cadastro_Posicao_Eq_Regulador

#Region " Declarações "

    '***** Declarações de Variáveis
    Private istr_Criterion_Owner As String = String.Empty     'Guarda o Identificador/Critério recebido pelo Formulário chamador
    ''' <summary>
    ''' Holds the id last loaded or seen when Txt_Id got focus. Txt_Id_LostFocus compares against it
    ''' so the same id is not searched twice. The constructor sets it from Parameters_Forms.Id so
    ''' that Load runs a direct search.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0                       'Controle para não efetuar duas vezes as mesmas consultas
    ''' <summary>
    ''' Acts as a gate on the Txt_Id focus events and on combo drawing. Shortcuts and Localizar set
    ''' it to False while they run, so the focus changes and field loads they cause do not start
    ''' another search, select text, reformat the description or draw combo items. Every path that
    ''' clears it sets it back to True at its end.
    ''' </summary>
    Private ibln_control_search As Boolean = True             'Controle para paralisar as consultas quando necessário
    ''' <summary>
    ''' Name of the owner's method called from FormClosing. It stays empty when no parameters are
    ''' given.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty  'Recebe o nome do método chamado para excluir o formulário da lista
    Private istr_Table_Name As String = String.Empty 'Nome da Tabela
    Private istr_View_Name As String = String.Empty  'Nome da Visão
    ''' <summary>
    ''' Filled by Initialize_Controls, called from the constructor, and
    ''' passed to Search by Localizar.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing  'Array dos Objetos tipo Campo para efetuar pesquisa 

#End Region 'Fim - Declarações

#Region " Construtor "

    ''' <summary>
    ''' Parameters_Forms may be Nothing. Only an Id above 0 triggers the direct load in Load and the
    ''' criterion-owner toolbar setup.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        '**Não apagar ou mover esta chamada de método**
        InitializeComponent()
        '**Não apagar ou mover esta chamada de método**

        '***** Definição de Nomes 
        Me.istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The view name is built from the table name with its backticks stripped. For example,
        ' "`abc`" becomes "`vw_abc`".
        Me.istr_View_Name = "`vw_" & Me.istr_Table_Name.Replace("`", "") & "`"
        ' An empty view name is what Initialize_Controls and Localizar test in order to fall back
        ' to the table.
        If Not Valid_Table_Exists(Me.istr_View_Name) Then Me.istr_View_Name = String.Empty

        '***** Definição de Valores de Parametro para Formulário
        If Not IsNothing(Parameters_Forms) Then

            'Recebe ou inicializa a Lista de Métodos a excluir
            Me.istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            'Recebe ou inicializa o Identificador de Proprietário de Critério
            Me.istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            'Testa a existência do Código de Registro a ser carregado
            If Parameters_Forms.Id > 0 Then

                'Recebe o Identificador para carga instântanea
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id

                '***** Configuração de Botões da Barra de Menu
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)

            End If
        End If

        '***** Inicializa Controles 
        ' Runs on the UI thread so the field array is ready before Load searches.
        Call Initialize_Controls()

    End Sub

#End Region 'Fim - Construtor

#Region " Inicialização Thread "

    ''' <summary>
    ''' Runs on the UI thread from the constructor. It passes the name without backticks and prefers
    ''' the view over the table.
    ''' </summary>
    Private Sub Initialize_Controls()

        'Inicializa Estrutura de Objetos Tipo Campo
        Me.ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")))

    End Sub

#End Region 'Fim - Inicialização Thread

#Region " Eventos do Formulário "

    ''' <summary>
    ''' Centres the form on list-type owners and then shifts it 30 pixels down. With no criterion
    ''' owner, the toolbar takes its normal state. With one, Txt_Id is locked. When an id was passed
    ''' in, the record is searched broadly after the symbol images are loaded.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Regulador_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        '***** Define a Localização do Formulário em Relação ao Possuidor
        '***** Define o Ícone do Formulário em Relação ao Possuidor
        If Not IsNothing(Me.Owner) Then

            'Herda o ícone do Formulário Possuidor
            Me.Icon = Me.Owner.Icon

            'Verifica se o Formulário possuidor é referenciado para controle em listas
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then

                'Centraliza o Formulário atual em relação ao Formulário Possuidor(Owner)
                Call Center_Form_By_Owner(Me, Me.Owner)

                'Sobrepoe o Formulário Possuidor(Owner)
                Me.Top = Me.Top + 30

            End If

        End If

        '***** Inicia as Configurações de Apresentação do Formulário
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then

            'Executa Procedimentos como Formulário normal
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)

        Else

            'Desabilita o acesso para alteração de Código de Registro
            Me.Txt_Id.Enabled = False

        End If

        '***** Carrega Imagem de Simbolo da Sinaleira
        Call Load_Image_In_ComboBox(Me.Cbx_Imagem_Key, Me.Igl_Sinaleira, My.Resources.Resources.ResourceManager, "sinal_")

        '***** Inicia Pesquisa Direta
        If Me.idbl_Ctrl_Ids > 0 Then

            'Realiza Pesquisa de Registro
            Call Localizar(Me.idbl_Ctrl_Ids, CO_Navigate_Broad)

        End If

    End Sub

    ''' <summary>
    ''' The owner is brought forward before this form releases its resources.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Regulador_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed

        '***** Traz o Formulário Possuidor para Frente
        If Not IsNothing(Me.Owner) Then Me.Owner.BringToFront()

        '***** Libera Recursos
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Runs only when there is an owner and a method name. CallByName resolves the name at run
    ''' time, so the owner must expose a method with that name that takes this form as its only
    ''' argument.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Regulador_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing

        '***** Exclui Registro de Formulário da lista de formulários abertos possuido pelo 
        If Not IsNothing(Me.Owner) AndAlso Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then

            Call CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)

        End If

    End Sub

    ''' <summary>
    ''' Navigation and Ctrl+F3 are handled on release, so they run once per release instead of
    ''' repeating while the key is held. The arrow cases check only Enabled, while Ctrl+F3 also
    ''' checks Visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Regulador_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp

        'Teclas pressionadas com "ctrl"
        If e.Control Then

            'Evita duplicidade de teclas com mesma funcionalidade
            If Not e.Alt AndAlso Not e.Shift Then

                'Identifica teclas
                Select Case e.KeyCode

                    Case Keys.Up
                        '[ctrl][up] : vai ao primeiro registro ou local.
                        'Special: Foi utilizado o KeyUp para não transmitir o [ctrl] escape

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                        'Verifica se o evento do botão está disponível
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then

                            'Dispara evento do botão
                            Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                        End If

                    Case Keys.Left
                        '[ctrl][left] : vai anterior ou para próximo registro acima.
                        'Special: Foi utilizado o KeyUp para não transmitir o [ctrl] escape

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                        'Verifica se o evento do botão está disponível
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then

                            'Dispara evento do botão
                            Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                        End If

                    Case Keys.Right
                        '[ctrl][right] : vai ao próximo ou para o primeiro registro de baixo.
                        'Special: Foi utilizado o KeyUp para não transmitir o [ctrl] escape

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                        'Verifica se o evento do botão está disponível
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then

                            'Dispara evento do botão
                            Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                        End If

                    Case Keys.Down
                        '[ctrl][down] : vai ao último registro
                        'Special: Foi utilizado o KeyUp para não transmitir o [ctrl] escape

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                        'Verifica se o evento do botão está disponível
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then

                            'Dispara evento do botão
                            Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                        End If

                    Case Keys.F3
                        '[ctrl][F3] : realiza pesquisa
                        'Special: Foi utilizado o KeyUp para não transmitir o [Enter]

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                        'Verifica se o evento do botão está disponível
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then

                            'Dispara evento do botão
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                        End If

                End Select

            End If

        End If

    End Sub

    ''' <summary>
    ''' KeyPreview is True, so this runs before the focused control sees the key. Each shortcut
    ''' clicks its button only when that button is Enabled and Visible, so the keyboard cannot reach
    ''' an action the toolbar has hidden or disabled. Ctrl shortcuts fire on any Shift or Alt
    ''' combination. Plain keys are handled only without Alt and Shift.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Regulador_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        'Evento eleciotado para apresentação de teclas usadas por botões, 
        'fazendo com que elas habilitem a chamada do botão a partir de qualquer controle

        'Teclas pressionadas com "ctrl"
        If e.Control Then

            'Paraliza pesquisa dinâmica
            Me.ibln_control_search = False

            'Identifica teclas
            Select Case e.KeyCode

                ' The key is swallowed with no action, so the focused control never receives it.
                ' The same applies to Ctrl+B, F5, F11 and F12.
                Case Keys.A
                    '[ctrl][a] : Apresenta About/DialogBox

                    'Seleciona o evento do botão como observador de tecla
                    e.SuppressKeyPress = True

                Case Keys.N
                    '[ctrl][n] : cria Novo registro
                    'Special: Foi utilizado o KeyDown para não transmitir o [ctrl]+[N] do Navegador de Internet

                    'Seleciona o evento do botão como observador de tecla
                    e.SuppressKeyPress = True

                    'Verifica se o evento do botão está disponível
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then

                        'Dispara evento do botão
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    End If

                Case Keys.S
                    '[ctrl][s] : Salva
                    'Special: Foi utilizado o KeyDown para não transmitir o [ctrl]+[S]

                    'Seleciona o evento do botão como observador de tecla
                    e.SuppressKeyPress = True

                    'Verifica se o evento do botão está disponível
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then

                        'Dispara evento do botão
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    End If

                Case Keys.E
                    '[ctrl][e] : Exclui
                    'Special: Foi utilizado o KeyDown para não transmitir o [ctrl]+[E] para o edtor de html

                    'Seleciona o evento do botão como observador de tecla
                    e.SuppressKeyPress = True

                    'Verifica se o evento do botão está disponível
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then

                        'Dispara evento do botão
                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    End If

                Case Keys.L
                    '[ctrl][L] : Localiza
                    'Special: Foi utilizado o KeyDown para não transmitir o [Enter]

                    'Seleciona o evento do botão como observador de tecla
                    e.SuppressKeyPress = True

                    'Verifica se o evento do botão está disponível
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then

                        'Dispara evento do botão
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    End If

                Case Keys.I
                    '[ctrl][i] : Imprimir
                    'Special: Foi utilizado o KeyDown para não transmitir o [Ctrl] + [i] do Internet Explorer

                    'Seleciona o evento do botão como observador de tecla
                    e.SuppressKeyPress = True

                    'Verifica se o evento do botão está disponível
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then

                        'Dispara evento do botão
                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    End If

                Case Keys.B
                    '[Ctrl][b] : Ajuda
                    'Special: Foi utilizado o KeyDown para não transmitir o [Ctrl] + [B] do Navegador de Internet

                    'Seleciona o evento do botão como observador de tecla
                    e.SuppressKeyPress = True

                Case Keys.P
                    '[Ctrl][P] : Padrão
                    'Special: Foi utilizado o KeyDown para transmitir o [Ctrl] + [P] do Navegador de Internet

                    'Seleciona o evento do botão como observador de tecla
                    e.SuppressKeyPress = True

                    'Verifica se o evento do botão está disponível
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then

                        'Dispara evento do botão
                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    End If

                ' When Fechar is disabled, Ctrl+F clicks Novo instead, and only if Novo is enabled
                ' and visible. Fechar itself is checked only for Enabled.
                Case Keys.F
                    '[ctrl][f] : Fecha
                    'Special: Foi utilizado o KeyDown para transmitir o [Ctrl] + [F] do Navegador de Internet

                    'Seleciona o evento do botão como observador de tecla
                    e.SuppressKeyPress = True

                    'Verifica se o evento do botão está disponível
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                        'Verifica se o evento do botão está disponível
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then

                            'Dispara evento do botão
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        End If

                    Else

                        'Dispara evento do botão
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                ' These cases do not set SuppressKeyPress, so the key still reaches the focused
                ' control and copy keeps working.
                Case Keys.C
                    '[ctrl][c] : Copiar
                    'Special: Foi utilizado o KeyDown para não transmitir o [ctrl]+[C] do Copiar

                Case Keys.D
                    '[Ctrl][D] : 
                    'Special: Foi utilizado o KeyDown para não transmitir o [Ctrl] + [D] do Excel

                Case Keys.G
                    '[Ctrl][G] : 
                    'Special: Foi utilizado o KeyDown para não transmitir o [Ctrl] + [G] do Negrito

                Case Keys.H
                    '[Ctrl][H] : 
                    'Special: Foi utilizado o KeyDown para não transmitir o [Ctrl] + [H] do Itálico

                Case Keys.M
                    '[Ctrl][M] : 
                    'Special: Foi utilizado o KeyDown para não transmitir o [Ctrl] + [M] do Sublinhado

                Case Keys.O
                    '[Ctrl][O] : 
                    'Special: Foi utilizado o KeyDown para não transmitir o [Ctrl] + [O] do Abrir

            End Select

            'Continua pesquisa dinâmica
            Me.ibln_control_search = True

        Else

            'Evita duplicidade de teclas com mesma funcionalidade
            If Not e.Alt AndAlso Not e.Shift Then

                'Paraliza pesquisa dinâmica
                Me.ibln_control_search = False

                Select Case e.KeyCode

                    Case Keys.F2
                        '[F2] : cria Novo registro
                        'Special: Como são teclas pressionadas para funcionamento de um formulário de entrada 
                        'a ação desse evento não pode ser executada por outro, mesmo que ativo

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                        'Verifica se o evento do botão está disponível
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then

                            'Dispara evento do botão
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        End If

                    Case Keys.F3
                        '[F3] : realiza pesquisa
                        'Special: Foi utilizado o KeyDown no [F3] para transmitir o controle da tecla para o botão 
                        'evitando dupla chamada de evento

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                        'Verifica se o evento do botão está disponível
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then

                            'Dispara evento do botão
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                        End If

                    Case Keys.F5
                        '[F5] : atualiza registros
                        'Special: Como os dados são acessados em base online não existe a necessidade de mais refresh 
                        'além do que já acontece automáticamente

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        '[F6] : salva registro
                        'Special: FIREFOX já evita dupla chamada ao pressionar o [F6]

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                        'Verifica se o evento do botão está disponível
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then

                            'Dispara evento do botão
                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                        End If

                    Case Keys.F7
                        '[F7] : imprime o registro
                        'Special: Foi utilizado o KeyDown no [F7], para transmitir o controle da tecla para o botão 
                        'evitando dupla chamada de evento

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                        'Verifica se o evento do botão está disponível
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then

                            'Dispara evento do botão
                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                        End If


                    Case Keys.F8
                        '[F8] : exclui registro, habilida para o caractere original "0"
                        'Special: Foi utilizado o KeyDown no [F8] para transmitir o controle da tecla para o botão 
                        'evitando dupla chamada de evento

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                        'Verifica se o evento do botão está disponível
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then

                            'Dispara evento do botão
                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                        End If

                    Case Keys.F10
                        '[F10] : restaura o registro padrão
                        'Special: Foi utilizado o KeyDown para não transmitir o [F10] do Internet Explorer

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                        'Verifica se o evento do botão está disponível
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then

                            'Dispara evento do botão
                            Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                        End If

                    Case Keys.F11
                        '[F11] : 
                        'Special: Foi utilizado o KeyDown para não transmitir o [F11] do Internet Explorer

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                    Case Keys.F12
                        '[F12] : 
                        'Special: Foi utilizado o KeyDown para não transmitir o [F12] do WORD, etc..

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                    ' Same rule as Ctrl+F: when Fechar is disabled, Escape clicks Novo if that
                    ' button is enabled and visible. Suppressing the key keeps it from reaching
                    ' the focused control.
                    Case Keys.Escape
                        '[esc] : fecha
                        'Special: Foi utilizado o KeyDown para "DesHabilitar a Deleção de Campo do TextBox e demais controles".
                        'Teclas [Delete] e [Back] evita ação de combinação com [Ctrl]+...

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                        'Verifica se ação de botão esta DesHabilitada
                        If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                            'Verifica se o evento teoricamente DesHabilitado "Novo" do botão é o disponível
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then

                                'Dispara evento do botão
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                            End If

                        Else

                            'Dispara evento do botão
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                        End If

                    ' The flag is turned back on before moving focus. Leaving Txt_Id by [Enter]
                    ' therefore runs the LostFocus search, unlike focus moves caused by other
                    ' shortcuts. Because wrap is False, [Enter] on the last tab stop leaves focus
                    ' where it is.
                    Case Keys.Enter
                        '[Enter] : efetua um "Tab" nos controles

                        'Continua pesquisa dinâmica
                        Me.ibln_control_search = True

                        'Seleciona o evento do botão como observador de tecla
                        e.SuppressKeyPress = True

                        'Transmite [Enter] para [Tab]
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    Case Keys.F4
                        '[F4] : 

                    Case Keys.F9
                        '[F9] : 

                End Select

                'Continua pesquisa dinâmica
                Me.ibln_control_search = True

            End If
        End If

    End Sub

#End Region 'Fim - Eventos do Formulário

#Region " Eventos dos Botões de Comando (Tools Bars) "

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        '***** Fecha o formulário
        Me.Close()

    End Sub

    ''' <summary>
    ''' The button text is read after Rule_Button_Registration_Default has run. When that text,
    ''' lowered and without "&amp;", equals CO_Rule_New (for example "&amp;Novo" becomes "novo"),
    ''' focus goes to Txt_Id. Otherwise it goes to Txt_Sigla. The symbol images are reloaded after
    ''' the reset.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        '***** Inicia e Apresenta o Registro de Cadastro
        Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text)

        '***** Coloca o foco no text box chave primária
        If Not sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then

            'Cadastro Novo: Coloca foco no campo chave primária
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()

        Else

            'Editar Cadastro: Coloca foco no campo chave primária
            If Txt_Id.Enabled Then Txt_Id.Focus()

        End If

        '***** Carrega Imagem de Simbolo da Sinaleira
        Call Load_Image_In_ComboBox(Me.Cbx_Imagem_Key, Me.Igl_Sinaleira, My.Resources.Resources.ResourceManager, "sinal_")

    End Sub

    ''' <summary>
    ''' The id is 0 when Txt_Id is not numeric. A result of 1 resets the form. A result of 2 asks
    ''' whether to reactivate, with No as the default, and resets only if reactivation returns True.
    ''' Any other result leaves the form untouched.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        'Controle de retorno
        Dim intResultSave As Integer = -1

        'Código do registro
        Dim dblId As Double = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)

        '***** Salva e atualiza controles pelas normas da tela
        intResultSave = Save(Me, Me.istr_Table_Name, dblId, False, _
                                {Me.Igl_Sinaleira}, {CO_ImageList_Image_Position})

        '***** Atualiza Exibição
        If intResultSave = 1 Then

            'Se salvo com sucesso, prepara o formulário para novo cadastro
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text)

        ElseIf intResultSave = 2 Then

            'Pergunta se deseja reativar o cadastro desativado
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?",
                               Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                               MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                '***** Reativa o cadastro
                If Save_Reactivate({Me.istr_Table_Name}, dblId) Then

                    '***** Exibe os dados reativados
                    Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text)

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' The form is reset only when Exclude returns True. A non-numeric id is sent as 0.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        '***** Verifica se a chave primária existe e executa a exclusão.
        If Exclude(Me, Me.istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)) Then

            '***** Inicia e Apresenta o Registro de Cadastro
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)

        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons and dispatches on a lowered substring of the sender's name.
    ''' The tests run in order, so a name containing more than one token takes the first branch that
    ''' matches. When Txt_Id is not numeric, Previous starts from 1 and Next from 0. First and Last
    ''' always pass 0.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
                                                                         Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                                         Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                                         Tsp_Barra_Opcoes_Tsb_Anterior.Click,
                                                                         Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                                         Tsp_Barra_Opcoes_Tsb_Ultimo.Click


        '***** Dispara funcionalidade de pesquisa/navegação dos botões, conforme o solicitado
        If sender.Name.ToString.ToLower.Contains(CO_Btn_Manager_Search) Then

            'Cria formulário de apresentação de argumentos para pesquisa
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner)


        ElseIf sender.Name.ToString.ToLower.Contains(CO_Btn_Manager_Next) Then

            'Busca próximo registro 
            Call Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), CO_Navigate_Next)

        ElseIf sender.Name.ToString.ToLower.Contains(CO_Btn_Manager_Previous) Then

            'Busca anterior registro
            Call Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1), CO_Navigate_Previous)

        ElseIf sender.Name.ToString.ToLower.Contains(CO_Btn_Manager_First) Then

            'Busca primeiro registro
            Call Localizar(System.Convert.ToDouble(0), CO_Navigate_First)

        ElseIf sender.Name.ToString.ToLower.Contains(CO_Btn_Manager_Last) Then

            'Busca último registro
            Call Localizar(System.Convert.ToDouble(0), CO_Navigate_Last)

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        '***** Imprime o relatório de cadastro
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name, 1)

    End Sub

    ''' <summary>
    ''' Ids that are not numeric, or 0 as on a blank record, do nothing.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        '***** Verifica se a chave primária existe e executa a funcionalidade.
        If IsNumeric(Me.Txt_Id.Text) Then

            'Verifica se é maior que "0"
            If Me.Txt_Id.Text > 0 Then

                'Seta o registro como padrão
                Call Set_Default_Registry(Me.istr_Table_Name, Me.Txt_Id.Text)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Shows the audit for the current id, or for 0 when Txt_Id is not numeric.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        '***** Invoca Sub rotina para posterior apresentação de diagnóstico de cadastro em modo detalhe
        Call Visualize_Audit(Me, Me.istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))

    End Sub

#End Region 'Fim - Eventos dos Botões de Comando (Tools Bars)

#Region " Eventos dos Controles do Formulário "

    ''' <summary>
    ''' Searches only while the flag is on, only for a numeric id above 0, and only if the id
    ''' differs from idbl_Ctrl_Ids. Empty text is reset to "0". Other non-numeric text and "0" are
    ''' left unchanged.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.LostFocus

        '***** Invoca Função de Pesquisa
        If Me.ibln_control_search Then

            'Verifica se há valor digitado
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                'Verifica se o registro já foi carregado pelo processo de pesquisa interna 
                If Me.idbl_Ctrl_Ids <> CType(sender.text, Double) Then

                    'Carrega função pesquisa padrão
                    Call Localizar(CType(sender.Text, Double))

                End If

            Else

                'Verifica se textbox está vazio para inicializá-lo em "0"
                If sender.Text.ToString.Trim.Length = 0 Then

                    'Coloca valor padrão inicial
                    sender.Text = "0"

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Records the id on entry so LostFocus can tell whether it changed. For example, entering with
    ''' "15" and leaving with "15" does nothing, while changing it to "16" runs Localizar(16). This
    ''' is skipped while the flag is off, as when Localizar gives focus.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.GotFocus

        '***** Realiza Pesquisa Dinâmica
        If Me.ibln_control_search Then
            '***** Executa pesquisa dinâmica

            'Seleciona o campo de texto
            sender.SelectAll()

            'Guarda o id pesquisado evitando duas pesquisas com o mesmo argumento
            Me.idbl_Ctrl_Ids = CType(IIf(IsNumeric(sender.Text), sender.Text, 0), Double)

        End If

    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Txt_Id.KeyPress

        '***** Controla só permitir números 
        Call Integer_Only(e.KeyChar)

    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Txt_Id.KeyDown

        '***** Teclas com efeito no Controle 
        'Identifica teclas
        Select Case e.KeyCode

            ' Unlike the form-level shortcut, this clicks Localizar without checking Enabled or
            ' Visible, and it does not test modifier keys.
            Case Keys.F3
                '[F3] : realiza pesquisa
                'Special: Foi utilizado o KeyDown no [F3] para transmitir o controle da tecla para o botão 
                'evitando dupla chamada de evento

                'Seleciona o evento do botão como observador de tecla
                e.SuppressKeyPress = True


                'Dispara evento do botão
                Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End Select

    End Sub

    ''' <summary>
    ''' Text is selected only while the flag is on, so programmatic focus during a search does not
    ''' select it.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Descricao.GotFocus,
                                                                                            Txt_Sigla.GotFocus


        '***** Seleciona o texto 
        If Me.ibln_control_search Then

            sender.SelectAll()

        End If

    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is hooked here. Txt_Sigla gets its casing from CharacterCasing.Upper and
    ''' is limited to two characters.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Descricao.LostFocus

        '***** Formata texto com letras maísculas em cada palavra
        If Me.ibln_control_search Then

            sender.Text = Get_First_ToUpper(sender.Text.ToString)

        End If

    End Sub

    ''' <summary>
    ''' The combo is owner-drawn, so while the flag is off its items are not drawn at all.
    ''' </summary>
    Private Sub Cbx_Imagem_Key_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        If Me.ibln_control_search Then
            '***** Executa Assertividade Item ComboBox com IconImagem

            'Configura detalhes de itens da combobox
            Call ComboBox_DrawItem(sender, e, Me.Igl_Sinaleira)

        End If

    End Sub

#End Region

#Region " Métodos "

    ''' <summary>
    ''' Runs Search against the view when one exists, otherwise the table. A result of 1 means a
    ''' record is shown, and its id is stored so LostFocus will not reload it. A result of 0 resets
    ''' Txt_Id to 0 and focuses it if it is enabled. Buttons are reset for both results. A result of
    ''' -1 leaves the form and buttons as they were. With a criterion owner, Txt_Id is disabled
    ''' again whatever Search returned.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        '''<sumary>
        '''Ação: Localiza registro
        '''Entrada: Código de Registro, Tipo de Navegação
        '''Saída: Disponibilização de Botões: Salvar, Imprimir, Altera, Padrão, Primeiro, Anterior, Próximo, Último
        '''Observação: Evento de Button Save (_Click) e Special_KeyDowm 
        '''Data: 06/06/2011
        '''</sumary>

        'Controle de retorno
        Dim intSearchRecord As Integer = -1

        '***** Desativa pesquisa dinamica
        Me.ibln_control_search = False

        '***** Procura Ação a Realizar
        intSearchRecord = Search(Me, Me.ICtrl_Fields_Control_Search, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name), Id, Me.istr_Criterion_Owner, Navigate_Type)

        '***** Bloqueio de Alterações por nível de acesso
        If intSearchRecord > -1 Then

            'Verifica validade do retorno
            If intSearchRecord = 1 Then

                '***** Posiciona-se no Registro
                Me.idbl_Ctrl_Ids = CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double)

            ElseIf intSearchRecord = 0 Then

                '***** Inicia e Apresenta o Registro de Cadastro
                If Me.Txt_Id.Enabled Then

                    'Inicializa registro em branco
                    Me.Txt_Id.Text = 0
                    ' Focus is given while the flag is off, so Txt_Id_GotFocus neither selects the
                    ' text nor records the id.
                    Me.Txt_Id.Focus()

                End If

            End If

            '***** Habilita Botões
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text)

        End If

        '***** Verifica se existe o Critério de Navegação relacionado a Form Possuidor para desabilitar a Chave Primária
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then Me.Txt_Id.Enabled = False

        '***** Ativa pesquisa dinamica
        Me.ibln_control_search = True
    End Sub

#End Region 'Fim - Métodos

End Class
