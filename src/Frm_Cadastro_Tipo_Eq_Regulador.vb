Imports Falcon_Dic
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

''' <summary>
''' Data-entry form for regulator equipment types. The table name comes from the form's own Name
''' through Normalize_Table_Name and is kept in backticks, so renaming the form changes the table it
''' edits. Record lookups and the field collection use the view "vw_" plus that name when it exists,
''' and the table otherwise. Save, delete, reactivate, default, audit and the search dialog always
''' use the table.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Eq_Regulador

#Region "   Variaveis/Constantes"

    '   Variaveis Locais
    '
    Private istr_Criterion_Owner As String = String.Empty                   ' String com o Filtro do Rastreamento do Formulario por Criterio/Filtro de Origem
    ''' <summary>
    ''' Holds the id of the record last loaded, or the value Txt_Id held when it got focus. Zero
    ''' means nothing is loaded: Load only looks a record up when this is above zero, and Txt_Id
    ''' LostFocus compares against it to skip a search for an unchanged code.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 000.000000000                         ' Código do Campo Chave
    '
    Private ibln_control_search As Boolean = True                           ' Variavel que Controla as Pesquisas dos Campos
    ''' <summary>
    ''' Name of a method on the owner form. When this form is closing, CallByName calls it with this
    ''' form as the only argument. If it is empty, or there is no owner, nothing is called.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty          ' Nome do Metodo a ser Invocado pelo Formulario da Lista
    '
    Private istr_Table_Name As String = String.Empty
    '
    Private istr_View_Name As String = String.Empty
    '
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    '
#End Region

#Region "   Construtores"

    '   Construtor Parametrizado
    '
    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)

        ' Initialize the Component
        '
        InitializeComponent()

        '   Carrega a Variavel com o Nome da Tabela Principal deste Formulario
        '
        Me.istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"

        '
        Me.istr_View_Name = "`vw_" & Me.istr_Table_Name.Replace("`", "") & "`"

        '   Se existe a View com o mesmo Nome
        '
        If Not Valid_Table_Exists(Me.istr_View_Name, "") Then

            '   Limpa a variável, pois não existe a View
            '
            Me.istr_View_Name = String.Empty

        End If

        '   Verifica se existe algum Parametro Extra para o Formulario
        '
        If Not IsNothing(Parameters_Forms) Then

            '   Carrega a Variavel com o Nome do Metodo de Exclusão do Formulario da Lista, se Houver
            '
            Me.istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            '   Carrega a Variavel que Obtem a Coluna que Representa o Filtro do Criterio de Origem, se Houver
            '
            Me.istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)


            '   Verifica se foi passado algum Id como Parametro
            '
            If Parameters_Forms.Id > 0 Then

                '   Carrega Localmente a Variavel com o Id Passado por Parametro
                '
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id

                '   Inicializa a Barra de Botões com as Regras de Validação de acordo com o Criterio de Origem
                '
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)

            End If

        End If

        ' The field collection is filled here on the UI thread, so ICtrl_Fields_Control_Search is
        ' ready before Load or Localizar can use it.

        '   Carga do Controles
        '
        Initialize_Controls()

    End Sub

#End Region

#Region "   Inicialização"

    '   Pré-Carrega os Controles
    '
    Private Sub Initialize_Controls()

        '   Carrega os Controles que do Formulario e Obtem a Coleção com os Campos
        '
        Me.ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

#End Region

#Region "   Eventos do Formulario"

    '   Load do Formulario
    '
    Private Sub Frm_Cadastro_Tipo_Eq_Regulador_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '   Se Houver um Formulario Pai, Herda o seu Icone
        '
        If Not Me.Owner Is Nothing Then
            '
            Me.Icon = Me.Owner.Icon

            ' Only owners whose Name contains CO_Form_List_Prefix get this form centred over them
            ' and moved 30 pixels down. Other owners leave the designer's CenterScreen position.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then

                Call Center_Form_By_Owner(Me, Me.Owner)
                '
                Me.Top += 30
                '
            End If

        End If

        '   Se o Criterio de Origem estiver Vazio
        '
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then

            '   Inicializa a Barra de Botões com as Regras de Validação
            '
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)

        Else
            '   Desabilita a Edição do Id
            '
            Txt_Id.Enabled = False

        End If

        '   Carrega o Registro a ser Editado
        '
        If Me.idbl_Ctrl_Ids > 0.000000000 Then Me.Localizar(Me.idbl_Ctrl_Ids)

    End Sub

    '   Fechamento do Formulario
    '
    Private Sub Frm_Cadastro_Tipo_Eq_Regulador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        '   Traz o Formulario Pai para Frente, se houver um
        '
        If Not Me.Owner Is Nothing Then

            ' The owner is raised only when one was set. A form opened without an owner just
            ' disposes itself.
            Me.Owner.BringToFront()

        End If

        '
        Me.Dispose()
        '
    End Sub

    '   Quando o Formulario está Fechando
    '
    Private Sub Frm_Cadastro_Tipo_Eq_Regulador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '
        '   Se Existir um Formulario Pai e o Metodo no Formulario Pai for Valido
        '
        If Not Me.Owner Is Nothing AndAlso Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            '
            '   Invoca Dinamicamente o Metodo que Remove este Formulario da Lista no Pai, caso exista
            '
            CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, New Object() {Me})
            '
        End If
        '
    End Sub

    '   Trap pra tratar Atalhos de Teclado
    '   CTRL + Cursor pra Cima/Baixo/Esquerda/Direita etc...
    '
    Private Sub Frm_Cadastro_Tipo_Eq_Regulador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        '   Se for com a Tecla CTRL Pressionada (como prefixo)
        '
        If e.Control Then

            '   Se for Apenas o Opcode
            '
            If Not e.Alt AndAlso Not e.Shift Then
                '
                '   Seleciona o KeyCode
                '
                Select Case e.KeyCode

                    ' Ctrl+arrows are handled on KeyUp, so a held key moves one record per release
                    ' instead of repeating. Each shortcut only clicks its button while that button
                    ' is enabled, so the toolbar rules also govern the shortcuts.
                    Case Keys.Up
                        '
                        '   Seta Primeiro
                        '
                        e.SuppressKeyPress = True
                        '
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Call Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        '
                        '   Direção Anterior
                        '
                        e.SuppressKeyPress = True
                        '
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Call Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        '
                        '   Próximo
                        '
                        e.SuppressKeyPress = True
                        '
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Call Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        '
                        '   Último
                        '
                        e.SuppressKeyPress = True
                        '
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Call Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        '
                    Case Keys.F3
                        '
                        '   Localizar
                        '
                        e.SuppressKeyPress = True
                        '
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        '
                End Select
                '
            End If

        End If

    End Sub

    '   Trap pra tratar Atalhos de Teclado
    '   CTRL + INICIAIS ou a Combinação das Funções
    '
    Private Sub Frm_Cadastro_Tipo_Eq_Regulador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        '   Se for com a Tecla CTRL Pressionada (como prefixo)
        '
        If e.Control Then
            '
            '   Bloqueia o Funcionamento do Localizar
            '
            Me.ibln_control_search = False
            '
            '   Seleciona o KeyCode
            '
            Select Case e.KeyCode

                ' KeyDown turns ibln_control_search off before any shortcut runs and back on
                ' afterwards. This stops focus moves caused by PerformClick from firing the Txt_Id
                ' lookup or reselecting text. Ctrl+A is swallowed with no action.
                Case Keys.A
                    e.SuppressKeyPress = True

                Case Keys.N
                    '
                    '   Novo
                    '
                    e.SuppressKeyPress = True
                    '
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S
                    '
                    '   Salva
                    '
                    e.SuppressKeyPress = True
                    '
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E
                    '
                    '   Exclui
                    '
                    e.SuppressKeyPress = True
                    '
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L
                    '
                    '   Localiza
                    '
                    e.SuppressKeyPress = True
                    '
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I
                    '
                    '   Imprime o Cadastro
                    '
                    e.SuppressKeyPress = True
                    '
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B
                    '
                    '   Configurações da BDGD
                    '
                    e.SuppressKeyPress = True
                    '
                    If Me.Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()

                Case Keys.P
                    '
                    '   Padrão
                    '
                    e.SuppressKeyPress = True
                    '
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                ' Ctrl+F and Escape follow the same rule. With Fechar disabled they act as Novo;
                ' otherwise they close the form.
                Case Keys.F
                    '
                    '   Novo ou Fecha
                    '
                    e.SuppressKeyPress = True
                    '
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        '
                        '   Novo
                        '
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        '
                    Else
                        '
                        '   Fecha
                        '
                        Call Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        '
                    End If

                    '
                Case Keys.O
                    '
                    ' Sobre
                    '
            End Select
            '
            '   Habilita o Funcionamento do Localizar
            '
            Me.ibln_control_search = True
            '
        Else
            '
            '   Se não Houver Alt & Shift
            '
            If Not e.Alt AndAlso Not e.Shift Then
                '
                '   Bloqueia o Funcionamento do Localizar
                '
                Me.ibln_control_search = False
                '
                '   Seleciona o KeyCode
                '
                Select Case e.KeyCode

                    ' The plain function keys apply only when neither Alt nor Shift is held.
                    ' Further down, Enter turns searching back on before moving focus, so leaving
                    ' Txt_Id with Enter still looks the code up.
                    Case Keys.F2
                        '
                        '   Limpa os Campos
                        '
                        e.SuppressKeyPress = True
                        '
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3
                        '
                        '   Localiza
                        '
                        e.SuppressKeyPress = True
                        '
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    Case Keys.F5
                        '
                        '   Chama o Browser de Criterios
                        '
                        e.SuppressKeyPress = True
                        '
                    Case Keys.F6
                        '
                        '   Salva
                        '
                        e.SuppressKeyPress = True
                        '
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    Case Keys.F7
                        '
                        '   Imprime o Cadastro
                        '
                        e.SuppressKeyPress = True
                        '
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Keys.F8
                        '
                        '   Excluir
                        '
                        e.SuppressKeyPress = True
                        '
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F10
                        '
                        '   Define como Padrão
                        '
                        e.SuppressKeyPress = True
                        '
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    Case Keys.F11
                        '
                        e.SuppressKeyPress = True
                        '
                    Case Keys.F12
                        '
                        '   Salva como
                        '
                        e.SuppressKeyPress = True
                        '
                    Case Keys.Escape
                        '
                        '   Fecha
                        '
                        e.SuppressKeyPress = True
                        '
                        If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            '
                            '   Novo
                            '
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            '
                        Else
                            '
                            '   Fecha
                            '
                            Call Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                            '
                        End If
                        '
                    Case Keys.Enter
                        '
                        '   Habilita o Funcionamento do Localizar
                        '
                        Me.ibln_control_search = True
                        '
                        '   Cancela o Efeito Padrão
                        '
                        e.SuppressKeyPress = True
                        '
                        SelectNextControl(Me.ActiveControl, True, True, True, False)
                        '
                End Select
                '
                '   Habilita o Funcionamento do Localizar
                '
                Me.ibln_control_search = True
                '
            End If
            '
        End If
        '

    End Sub

#End Region

#Region "   Botões de Controles"

    '   Fecha o Formulario atual
    '   Vinculado ao Botão de Barra de Ferramentas Tsb_Fechar
    '
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        '   Fecha o Formulario Ativo
        '
        Me.Close()

    End Sub

    '   Novo
    '   Vinculado ao Botão de Barra de Ferramentas Tsb_Novo
    '
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        '   Inicializa a Barra de Botões com as Regras de Validação
        '
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        '   Seta o Foco no Primeiro Campo com Possibilidade de Inclusão Manual
        '
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then

            '   Seta o Foco no Primeiro Campo com Possibilidade de Inclusão Manual
            '
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()

        Else

            '   Seta o Foco do Campo CodIgo
            '
            If Txt_Id.Enabled Then Txt_Id.Focus()

        End If

    End Sub

    '   Salvar
    '   Vinculado ao Botão de Barra de Ferramentas Tsb_Salvar
    '
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        ' Save returns 1 when the record is stored and 2 when the code already exists but is
        ' inactive. Any other value, including the -1 start, leaves the toolbar as it is. A
        ' non-numeric Txt_Id is sent as 0.
        Dim mint_Situation As Integer = -1

        '   Salva o Registro
        '
        mint_Situation = Save(Me,
                              Me.istr_Table_Name,
                              Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)),
                              False, Nothing, Nothing, Nothing,
                              Nothing, "", "", True)

        '   Se Salvou com Sucesso
        '
        If mint_Situation = 1 Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf mint_Situation = 2 Then

            '   Caso já exista um registro com este Codigo, INATIVO
            '
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' Reactivation uses the table and the same id the save used. If it returns False,
                ' the toolbar keeps its current state.
                If Save_Reactivate({Me.istr_Table_Name}, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "") Then

                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                    '
                End If

            End If

        End If

    End Sub

    '   Excluir
    '   Vinculado ao Botão de Barra de Ferramentas Tsb_Excluir
    '
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        '
        '   --- EXCLUIR
        '
        If Exclude(Me, Me.istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then

            '   Inicializa a Barra de Botões com as Regras de Validação
            '
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If

    End Sub

    '   Localizar
    '   Vinculado ao Botão de Barra de Ferramentas Tsb_Localizar
    '
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' One handler serves five buttons, told apart by whether the lowercased button name
        ' contains each constant, tested in this order. The constants must stay distinct
        ' substrings of the names. When Txt_Id is not numeric, Next starts from 0 and Previous
        ' from 1; First and Last ignore the current id.
        Dim mstr_Button_Name As String = sender.Name.ToString.ToLower

        '   Se for a Localização Padrão para Cadastros
        '
        If mstr_Button_Name.Contains(CO_Btn_Manager_Search) Then

            '   Chama a Rotina de Pesquisa Padrão
            '
            Search_Table_Dinamic(Me, CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

            '   Se for Próximo
            '
        ElseIf mstr_Button_Name.Contains(CO_Btn_Manager_Next) Then

            '   Próximo
            '
            Me.Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)

            '   Se for Anterior
            '
        ElseIf mstr_Button_Name.Contains(CO_Btn_Manager_Previous) Then

            '   Anterior
            '
            Me.Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)

            '   Se for Primeiro
            '
        ElseIf mstr_Button_Name.Contains(CO_Btn_Manager_First) Then

            '   Primeiro
            '
            Me.Localizar(0, CO_Navigate_First)

            '   Se for Último
            '
        ElseIf mstr_Button_Name.Contains(CO_Btn_Manager_Last) Then

            '   Ultimo
            '
            Me.Localizar(0, CO_Navigate_Last)

        End If
        '
        mstr_Button_Name = Nothing
        '
    End Sub

    '   Imprimir
    '   Vinculado ao Botão de Barra de Ferramentas Tsb_Imprimir
    '
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        '   Imprime o Registro
        '
        Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.Name, 1)

    End Sub

    '   Padrão
    '   Vinculado ao Botão de Barra de Ferramentas Tsb_Padrao
    '
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Only a numeric code above zero can be made the default. An empty field or the 0 of a new
        ' record is ignored without a message.
        If IsNumeric(Txt_Id.Text) Then

            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                '
                '   Seta o Registro Atual como Padrão
                '
                Set_Default_Registry(Me.istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")

            End If

        End If


    End Sub

    '   Chama as Opções de Compatibilidade com a ANEEL
    '
    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click

        '   Chama as Configurações Globais da BDGD em Modo Cadastro para Edição
        '
        Dim mFrm_Cnf_DDA_Dados As New Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        ' Opened modally with this form as owner, with empty text and zero as arguments. Nothing
        ' on this form is reloaded after it closes.
        mFrm_Cnf_DDA_Dados.ShowDialog(Me)

    End Sub

    '   Evento que Visualiza o Log do Usuáro
    '
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        '   Visualiza o Log do Usuario em um Grid Temporário
        '
        Visualize_Audit(Me, Me.istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, Me.idbl_Ctrl_Ids))

    End Sub

#End Region

#Region "   Txt_Id - Disparador de Pesquisa"

    '   Disparador de Pesquisa
    '
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        '
        '   Se Pode Realizar a Pesquisa
        '
        If Me.ibln_control_search Then
            '
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                '
                '   Se o Código Anterior for Diferente do Atual
                '
                If Me.idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then

                    '   Chama a Rotina de Localização
                    '
                    Localizar(Convert.ToDouble(sender.Text))

                End If
                '
            Else
                '
                '   Controle parte 2 para Evitar Erro de Conversao
                '
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
                '
            End If
            '
        End If

    End Sub

    '   Seleciona o Campo
    '
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus

        ' Skipped while a shortcut or Localizar is moving focus, so their focus changes neither
        ' select the text nor overwrite idbl_Ctrl_Ids.
        If Me.ibln_control_search Then
            '
            sender.SelectAll()
            ' Snapshot of the code on entry. Example: the field shows 12, the user types 15 and
            ' leaves, so LostFocus finds 15 different from 12 and searches. Leaving 12 untouched
            ' starts no search. Non-numeric text is stored as 0.
            Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            '
        End If

    End Sub

    '   Somente Números
    '
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress

        Call Integer_Only(e.KeyChar)

    End Sub

    '   Teclas de Controle do Campo TXT_ID
    '
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        '   Se for pressionado a Tecla F3
        '
        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True
            '
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            '
        End If

    End Sub

#End Region

#Region "   Txt_Descrição - Disparador de Pesquisa / Txt_Sigla..."

    '   Seleciona os Campos ao Receber Foco
    '
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus,
                                                                                Txt_Sigla.GotFocus

        ' Text is selected on entry only when the user moved focus, not when a shortcut or a
        ' lookup did.
        If Me.ibln_control_search Then sender.SelectAll()

    End Sub

    '   Capitaliza o Conteudo dos Campos ao Perder o Foco
    '
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus

        ' Only Txt_Descricao is recased here. Txt_Sigla is uppercased as typed by its
        ' CharacterCasing setting and holds at most two characters.
        If Me.ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)

    End Sub

#End Region

#Region "   Funções Locais"

    '   Localizar
    '
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")

        '   Variaveis Locais
        '
        Dim mint_Situation As Integer = -1

        '   Bloqueia o Funcionamento do Localizar
        '
        Me.ibln_control_search = False

        '   Ajuste na Dimensão de Busca, Mantem por Padrão dentro da Tabela,
        '   podendo ser apontada uma View Caso esta Exista
        '
        mint_Situation = Search(Me, Me.ICtrl_Fields_Control_Search, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name), Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)

        '   Verifica se Houve Retorno
        '
        If mint_Situation > -1 Then

            '   Caso a Localização Tenha Sido Realizada com Sucesso
            '
            If mint_Situation = 1 Then
                '
                '   Registro Atual para Alteração
                '
                Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
                '
            ElseIf mint_Situation = 0 Then

                ' A lookup that finds nothing (0) resets the code to 0 and refocuses it only while
                ' Txt_Id is editable. With an origin criterion, Txt_Id stays disabled and the
                ' fields are left as Search set them.
                If Txt_Id.Enabled Then

                    '   Limpa os Campos
                    '
                    Txt_Id.Text = 0

                    '   Seta o Foco no Primeiro Campo com Possibilidade de Inclusão Manual
                    '
                    Txt_Id.Focus()

                End If

            End If

            '   Controles do Formulário
            '
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        '   Se for Selecionado um Critério de Origem, Não Para Permitir Alteração, Desabilita o Id
        '
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then Me.Txt_Id.Enabled = False

        '   Habilita o Funcionamento do Localizar
        '
        Me.ibln_control_search = True

    End Sub

#End Region

End Class
