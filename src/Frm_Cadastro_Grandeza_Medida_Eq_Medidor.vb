Imports Falcon_Dic
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel
Imports Falcon_Rel.mod_Impressao

''' <summary>
''' Data-entry form for measured quantities. The table name comes from the form's Name property,
''' which the designer sets differently from the class name, so changing that Name changes the table
''' this form reads and writes.
''' </summary>
Partial Public Class Frm_Cadastro_Grandeza_Medida_Eq_Medidor

#Region "Atributos da Classe"
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id held when the box got focus or after the last successful search. LostFocus compares
    ''' against it to decide whether to search again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0

    ''' <summary>
    ''' False while code moves focus or sets text, so the Id box events do not start a lookup or
    ''' select text.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    Private istr_Method_Exclude_Form_List As String = String.Empty

    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled by Initialize_Controls, called in the constructor.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#End Region

#Region "Construtores"
    ''' <summary>
    ''' Construtor padrão para a Classe
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)

        ' Essa chamada é obrigatória para o Designer.
        InitializeComponent()

        ' Recupera o nome da tabela por este sistema de coleta
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"

        'Aplica o nome da View, se ela existir
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        'Se a View não existir, limpa a variável
        If Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            ' With no view, searches and field lookups fall back to the table.
            istr_View_Name = String.Empty
        End If

        'Se o parametro de configuração dos forms existir 
        If Not IsNothing(Parameters_Forms) Then
            'Le o form que será excluido ao sair do form atual
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            ' Missing strings become empty, so the later Trim calls never see Nothing.
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            'Se estiver passando o ID pra caregar o formulário na janela, não permite alterar o ID, para não solicitar exlusão e inclusão do elo dos dados
            If Parameters_Forms.Id > 0 Then
                'Recebe o numero do ID para manipulação
                idbl_Ctrl_Ids = Parameters_Forms.Id
                'Inicia a Rotina do Critério Owner, caso ele não esteja vazio nos forms parametrizados
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Sobe as variaveis globais
        ' The search field list is filled here on the UI thread, before Load calls Localizar.
        Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Inícia os componentes do Form
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Initialize_Controls()
        ' Fields are read from the view when it exists, otherwise from the table, with the
        ' backticks stripped.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

#End Region

#Region "Rotinas de Trabalho"
    ''' <summary>
    ''' When the owner's name holds the form-list prefix, the form is centred on the owner and
    ''' shifted 30 pixels down.
    ''' </summary>
    Private Sub Frm_Cadastro_Grandeza_Medida_Eq_Medidor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Ajusta o icone na barra de título 
        If Not IsNothing(Owner) Then

            'Atualiza o Icon do Programa
            Me.Icon = Owner.Icon

            'Verifica se existe a palavra FORMLIST para centralizar no form MDI
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                'Centraliza o form
                Center_Form_By_Owner(Me, Owner)

                'Ajuste para Em frente do Form que o chamou
                Me.Top += 30
            End If

        End If

        'Faz o tratamento do botão excluir de acordo com o criterion_owner
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'Desativa o botão excluir
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            'Desativado, para evitar a exclusão total da Tabela Filha
            Txt_Id.Enabled = False
        End If

        'Carrega o Registro, caso o Form seja chamado com o parametro Ctrl_ID
        If idbl_Ctrl_Ids > 0 Then
            ' A caller-supplied Id above 0 loads that record as the form loads, using the broad
            ' navigation mode.
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub

    ''' <summary>
    ''' Brings the owner forward once this form has closed.
    ''' </summary>
    Private Sub Frm_Cadastro_Grandeza_Medida_Eq_Medidor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not IsNothing(Owner) Then
            Owner.BringToFront()
        End If
        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Grandeza_Medida_Eq_Medidor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If (Not IsNothing(Owner)) Then
            If (istr_Method_Exclude_Form_List.Trim.Length > 0) Then
                ' CallByName binds late, so the owner must have a public method with this name
                ' that takes one argument, or closing throws. The argument is this form itself.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Atalho de teclado para liberar a rotina de pesquisa e prossimo registro
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Grandeza_Medida_Eq_Medidor_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        'Se mais um tecla estiver precionada
        If e.Control Then

            'Se somente esta tecla estiver precionada
            If Not e.Alt And Not e.Shift Then
                ' These run on KeyUp. KeyPreview is set in the designer, so the form sees the keys
                ' before the focused control.
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        'Sobe para o Primeiro Registro
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        'Volta 1 Registro
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        'Avança 1 Registro
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        'Desce para o Ultimo Registro
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        'Localizar nos formulário
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If

        End If
    End Sub

    ''' <summary>
    ''' Atalho de teclado para Novo, Salvar, Excluir, Localizar etc..
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Grandeza_Medida_Eq_Medidor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        'Se mais um tecla estiver precionada
        If e.Control Then
            'Bloqueia o processo de pesquisa, pois esta somente gravando dados.
            ibln_control_search = False

            ' Searching is off while a shortcut runs, so focus changes caused by the clicked
            ' button do not start an Id lookup. Ctrl+A and Ctrl+B are only swallowed; Ctrl+C, D,
            ' G, H, M and O pass through without being suppressed.
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    'Com CTRL+N, Cria um Novo Registro
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    'Com CTRL+S, Salva o Registro
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    'Exclui o Registro Salvo no CTRL+E
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    'Localiza o Registro no CTRL+L
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    'Com CTRL+I, Imprime o documento
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    'Coloca o dado como Padrão
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                ' Ctrl+F and Escape share one rule. While Close is disabled, Novo is clicked to
                ' restore the screen without saving; otherwise the form closes.
                Case Keys.F
                    e.SuppressKeyPress = True
                    'FECHAR, caso esteja em modo de edição, novo registro ou exclusão
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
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

            'Libera novamente o processo de pesquisa, após gravar dados.
            ibln_control_search = True
        Else
            ' Plain keys only. With Alt or Shift held, nothing here runs and searching stays on.
            If Not e.Alt And Not e.Shift Then

                'Função para Liberar as teclas de atalhos de menu
                'Libera novamente o processo de pesquisa, pois é necessário que a pesquisa esteja ativa.
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        'Novo
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        'Localizar
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    ' F5, F11 and F12 are swallowed with no action. F4, F9 and F10 reach the
                    ' focused control.
                    Case Keys.F5
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        e.SuppressKeyPress = True
                        'Salvar
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        'Imprimir
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        'Excluir
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    ' Same rule as Ctrl+F.
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        'FECHAR, caso esteja em modo de edição, novo registro ou exclusão
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' Enter turns searching back on before moving focus, so leaving the Id box
                    ' with Enter still runs the LostFocus lookup and the next box still selects
                    ' its text. The other keys in this block run with searching off.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    Case Keys.F4
                    Case Keys.F9
                    Case Keys.F10
                End Select

                'Libera novamente o processo de pesquisa, após a pesquisa já estar feita.
                ibln_control_search = True

            End If
        End If

    End Sub

#Region "Eventos Clicks Mouse"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The caption test runs after the default rule, so it sees the text as that call left it. When
    ''' the caption, lowercased and without "&amp;", equals CO_Rule_New, the Id box gets focus;
    ''' otherwise the Sigla box does.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        'Rotina para Atuaizar a tela com os dados originais sem Salvar
        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        'Solicita que escreva o Foco no campo ID, pois será o primeiro a ser preenchido
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            'Escreve o Foco no campo Sigla de cadastro
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        Else
            'Escreve o Foco no campo ID de cadastro
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        ' A result of 1 refreshes the toolbar and 2 asks whether to reactivate the record. Any
        ' other value leaves the screen as it is.
        Dim lint_Id_Save As Integer = -1
        ' Non-numeric Id text is saved as 0.
        Dim ldbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))

        'Salva e verifica se foi bem sucedido, caso tenha solicitado a geração e o cadastro do registro
        lint_Id_Save = Mod_Query.Save(Me, istr_Table_Name, ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        'Verifica a Eexxistencia de algum erro da variavel de procesamento, erro encontrado
        If lint_Id_Save = 1 Then

            'Atualiza o Estatus do botão mestre ao lado do ID
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf lint_Id_Save = 2 Then
            ' The default button is No, so pressing Enter keeps the record deactivated.
            If (MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes) Then

                'Reativa o Registro
                If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, ldbl_Id, "", "") Then

                    'Atualiza o Estatus do botão mestre ao lado do ID
                    Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Exclude receives 0 when the Id box is not numeric. The toolbar resets only when it returns
    ''' True.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click


        'Desativa o Registro da Tabela Principal
        If Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), "", "", True) Then
            'Rotina para Atuaizar a tela com os dados originais sem Salvar
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If


    End Sub

    ''' <summary>
    ''' One handler serves five buttons and picks the action from the lowercased button name, so
    ''' renaming a button changes which branch runs.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim ListName As String = sender.Name.ToString.ToLower
        'Rotina que faz o processamento da opçao escolhida do de localização
        If ListName.Contains(CO_Btn_Manager_Search) Then
            Call Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf ListName.Contains(CO_Btn_Manager_Next) Then
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf ListName.Contains(CO_Btn_Manager_Previous) Then
            ' A non-numeric Id steps back from 1 here, while Next steps forward from 0.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf ListName.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the box and pass 0.
            Localizar(0, CO_Navigate_First)

        ElseIf ListName.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)

        End If

        ListName = Nothing


    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        'Imprime um comprovante da movimentação de Cadastro
        Call mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        'Define o registro como padrão dos outros registro do mesmo tipo de cadastro
        If IsNumeric(Txt_Id.Text) Then
            ' Only a positive numeric Id can be marked as the default.
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' A non-numeric Id is sent as 0.
        Call Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), "")
    End Sub
#End Region

#Region "Eventos Change and Lost"
    ''' <summary>
    ''' Looks up only a positive Id that differs from the one captured on GotFocus, so tabbing
    ''' through the box without changing it does not reload. A blank box becomes "0", and other
    ''' non-numeric text is left as typed.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            'Caso dígite algum ID Maior que 0
            If IIf(IsNumeric(sender.Text) = True, sender.Text, 0) > 0 Then
                'Se o texto digitado for diferente da variavel de controle
                If Not idbl_Ctrl_Ids = Convert.ToDouble(sender.text) Then
                    'Solicita a pesquisa dos dados
                    Localizar(Convert.ToDouble(sender.Text), "")
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the current Id so LostFocus can tell whether it changed. Non-numeric text counts as
    ''' 0.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            'Seleciona todo o texto
            sender.SelectAll()
            'Apura o possivel novo Id fornecido quando perder o foco
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text) = True, sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar, ControlChars.NullChar)        'Solicita que somente numeros Inteiros sejam Digitados
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, _
                                                                                    Txt_Descricao.GotFocus
        ' Text is selected only while searching is on, so focus moves made by shortcuts or
        ' Localizar leave it unselected.
        If ibln_control_search Then
            'Referencia para selecionar todos os dados do TEXTBOX ao ganhar o Foco 
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Capitalises the description on leave, only while searching is on.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            'Converte em maiuculo o primeiro caracteres de todas as strings, exceto se tiver alguma dessas expressoes na string
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

#End Region

#End Region

#Region "LOCALIZAR DADO NO DATABASE"
    ''' <summary>
    ''' Inicia Rotina de localizadação de registros, podem ser usado de 3 formas: 1° Localiza pelo ID; 2° Localizar pelo Critério Onwer; 3° Localizar usando os dois atributos de locação
    ''' </summary>
    ''' <param name="Id">Entre com o ID a ser localizado, caso seja usado o Critério Onwer e vc queira usar o modelo de navegação você deve passar ID = 0</param>
    ''' <param name="Navigate_Type">1° Para um novo registro de locação entre com a constante String Vazia "" ou omita o campo; 2° Para Localizar o primeiro registro o último ou registro anterior ou próximo entre com uma das constantes do tipo String: First, Previous, Next, Last</param>
    ''' <remarks>É necessário ativar o Objeto Tcp_Barra_Opcoes</remarks>
    Public Sub Localizar(ByVal Id As Double, Optional Navigate_Type As String = "")
        ' Searching is switched off for the whole lookup, so filling Txt_Id with the found Id does
        ' not start another search. Search returning -1 skips both the Id bookkeeping and the
        ' toolbar refresh, 0 clears the box and 1 stores the loaded Id.
        Dim lint_Retorno As Integer = -1

        'Bloqueia o processo de pesquisa, pois prescisa autevar o txt id com o numero localizado
        ibln_control_search = False

        'Carrega o código de busca
        lint_Retorno = Search(Me, ICtrl_Fields_Control_Search, _
                              IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), _
                              Id, _
                              istr_Criterion_Owner, Navigate_Type, "", False)

        'Verifica a Eexxistencia de algum erro da variavel de procesamento, erro encontrado
        If lint_Retorno > -1 Then
            'Verifica se encontrou o registro
            If lint_Retorno = 1 Then
                'Armazena o numero do ID localizado para permitir o controle do txt_id
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))

            ElseIf lint_Retorno = 0 Then
                'Não encontrou o Registro Solicitado
                If Txt_Id.Enabled Then
                    ' On a miss the box shows 0 and takes focus, but only while it is enabled. A
                    ' form opened with an owner criterion keeps its old text.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If

            End If

            'Atualiza o Estatus do botão Localizar
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        'Caso esteja aberto pelo critério Onwer, deixa o form desativado
        If istr_Criterion_Owner.Trim.Length > 0 Then
            ' Under an owner criterion the Id stays locked after every search, whatever Load or
            ' the buttons did to it.
            Txt_Id.Enabled = False
        End If

        'Libera novamente o processo de pesquisa, após a pesquisa já estar feita.
        ibln_control_search = True
    End Sub



#End Region

End Class
