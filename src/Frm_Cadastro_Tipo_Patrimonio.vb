Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Sup
Imports Falcon_Sys

Partial Public Class Frm_Cadastro_Tipo_Patrimonio

#Region "Declaração de Atributos Modulo"

    ''' <summary>
    ''' When not empty, the id field is disabled and the value is passed to every search.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the id passed in to open, then the id last found or focused.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0

    ''' <summary>
    ''' Set to False while Localizar and the keyboard shortcuts run. Focus changes caused by them
    ''' then neither start a new lookup from Txt_Id nor reselect text. Each path sets it back to
    ''' True at its end.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner that is called with this form when it closes. Empty means
    ''' none.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled by Initialize_Controls in the constructor, on the UI thread; Localizar passes it
    ''' to Search.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#Region "Declaração Dos Construtores"

    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' Inicializa componentes do formulário
        InitializeComponent()

        ' Define a tabela e view
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Wraps the bare table name in backticks with a "vw_" prefix, e.g. `abc` gives `vw_abc`.
        ' It is cleared below when no such view exists.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' Caso não exista a view
        If (Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "")) Then

            ' Define que não existe a view
            istr_View_Name = String.Empty

        End If

        ' Caso tenha parametros
        If Not IsNothing(Parameters_Forms) Then

            ' Define os metodos a serem excluidos
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            ' An owner with no value for these gives empty strings, so later Trim calls never meet
            ' Nothing.
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Caso tenha sido passado um Id para localizar
            If Parameters_Forms.Id > 0 Then

                ' Define a carga do registro a ser localizado
                idbl_Ctrl_Ids = Parameters_Forms.Id

                ' Configura os botoes
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' Monta dinamicamente o controle do form
        Initialize_Controls()

    End Sub

#End Region

#Region "Declaração De Métodos Privados"

    ''' <summary>
    ''' Uses the view name when one was found, otherwise the table name, with the backticks removed.
    ''' </summary>
    Private Sub Initialize_Controls()

        ' Monta os objetos da pesquisa
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me,
                                                                      IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

#End Region

#Region "Declaração De Métodos Do Formulário"

    Private Sub Frm_Cadastro_Tipo_Patrimonio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form stays invisible while it is placed next to its owner and the first record is
        ' loaded. Opacity is restored after that.
        Me.Opacity = 0
        ' Carrega o icone da janela
        If Not Owner Is Nothing Then

            ' Define o icone do filho com base no owner
            Icon = Owner.Icon

            ' Verifica se o owner é um formulario de lista
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then

                ' Centraliza o form em relação ao owner
                Clas_Main.Center_Form_By_Owner(Me, Owner)

                ' Desloca o form para baixo
                Me.Top += 30

            End If

        End If

        ' Caso não esteja filtrando por criterio
        If istr_Criterion_Owner.Trim.Length = 0 Then

            ' Configura os botões padrões
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)

        Else

            ' Desabilita o id para evitar que o usuario o altere
            Txt_Id.Enabled = False

        End If

        ' Caso tenha um id para ser localizado
        If idbl_Ctrl_Ids > 0 Then Call Localizar(Id:=idbl_Ctrl_Ids, Navigate_Type:=Clas_Objetos.CO_Navigate_Broad)
        Me.Opacity = 100

    End Sub

    Private Sub Frm_Cadastro_Tipo_Patrimonio_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        ' Active o form que chamou este formulário
        If Not Owner Is Nothing Then Owner.BringToFront()

        ' Efetua a liberação dos objetos da memoria
        MyBase.Dispose()

    End Sub

    ''' <summary>
    ''' Runs each time closing starts, before FormClosed. The method must exist on the owner and
    ''' accept this form as its one argument.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Patrimonio_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' Caso tenha o form que chamou, e tenha um método a ser executado
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then

            ' Executa o método
            CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)

        End If

    End Sub

    ''' <summary>
    ''' Ctrl with the arrows moves through records on key release. Ctrl+F3 is also handled here,
    ''' while plain F3 is handled in KeyDown.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Patrimonio_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        ' Caso tenha algo pressionado em conjunto com control
        If e.Control Then

            ' Se não estiver combinada com nenhuma outra tecla
            If Not e.Alt AndAlso Not e.Shift Then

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

    Private Sub Frm_Cadastro_Tipo_Patrimonio_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Caso tenha algo pressionado em conjunto com control
        If e.Control Then

            ' Desativa temporariamente o controle de pesquisa
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are only swallowed so the focused control does not act on
                ' them.
                Case Keys.A
                    ' Atalho Seleciona todas as linhas da tabela
                    e.SuppressKeyPress = True

                Case Keys.N
                    ' Atalho Para Clicar No Botão Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S
                    ' Atalho Para Clicar No Botão Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E
                    ' Atalho Para Clicar No Botão Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L
                    ' Atalho Para Clicar No Botão Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I
                    ' Atalho Para Clicar No Botão Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B
                    ' Atalho do botão de barras
                    e.SuppressKeyPress = True

                Case Keys.P
                    ' Atalho Para Clicar No Botão Padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.F
                    ' Atalho Para Habilitar / Desabilitar o Grupo De Pesquisa
                    e.SuppressKeyPress = True
                    ' While Fechar is disabled, Ctrl+F clicks Novo instead of closing the form;
                    ' Escape below does the same.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys have no branch body and are not suppressed, so they still reach the
                ' focused control.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O

            End Select

            ' Reativa o controle de pesquisa
            ibln_control_search = True

        Else

            ' Se não estiver combinada com nenhuma outra tecla
            If Not e.Alt AndAlso Not e.Shift Then

                ' Desativa temporariamente o controle de pesquisa
                ibln_control_search = False

                ' Verifica o tipo de tecla pressionada
                Select Case e.KeyCode
                    Case Keys.F2

                        ' Nova Pesquisa
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3

                        ' Localizar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    Case Keys.F5

                        ' Cálculadora
                        e.SuppressKeyPress = True

                    Case Keys.F6

                        ' Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    Case Keys.F7

                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Keys.F8

                        ' Excluir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F10

                        ' Padrão
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    Case Keys.F11

                        ' Localizar Informação
                        e.SuppressKeyPress = True

                    Case Keys.F12

                        ' Localizar Informação
                        e.SuppressKeyPress = True

                    Case Keys.Escape

                        ' Fecha o Formulário
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' Search is re-enabled before focus moves, so leaving Txt_Id with Enter runs
                    ' its lost-focus lookup. Every other key runs with the search disabled and
                    ' only turns it back on afterwards.
                    Case Keys.Enter

                        ' Reativa o monitoramento da tabela
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        SelectNextControl(Me.ActiveControl, True, True, True, False)

                    ' F4 and F9 are neither suppressed nor acted on.
                    Case Keys.F4

                    Case Keys.F9

                End Select

                ' Reativa o monitoramento da tabela
                ibln_control_search = True

            End If

        End If

    End Sub
#End Region

#Region "Declaração De Métodos Dos Controles"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        ' Fecha o formulário
        Me.Close()

    End Sub

    ''' <summary>
    ''' Focus goes to Txt_Sigla when the caption, lowercased and without "&amp;", is not
    ''' CO_Rule_New, otherwise to Txt_Id. Disabled fields are skipped.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' Configura os botões padrões
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' Foca no primeiro campo de cadastro
        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then

            ' Caso esteja visível
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()

        Else

            ' Caso esteja visível
            If Txt_Id.Enabled Then Txt_Id.Focus()

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        ' Declaração de atributos
        Dim lint_Return_Save As Integer = -1
        Dim ldbl_Id As Double

        ' Carrega o ID
        ldbl_Id = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ' Salva/altera o registro
        lint_Return_Save = Save(Me, istr_Table_Name, ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' 1 means saved. 2 means the record exists but is deactivated, and the user may reactivate
        ' it. Any other result leaves the buttons unchanged.
        If lint_Return_Save = 1 Then
            ' Configura os botões padrões
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf lint_Return_Save = 2 Then

            ' Caso seja um registro desativado
            If MessageBox.Show("Este registro está desativado." & vbNewLine &
                               "Deseja reativar este registro?",
                               Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                ' Reativa o registro
                If Save_Reactivate({istr_Table_Name}, ldbl_Id, "", "") Then

                    ' Configura os botões padrões
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Buttons are reset only when Exclude returns True. A non-numeric id is sent as 0.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' Configura os botões padrões
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

    End Sub

    ''' <summary>
    ''' One handler serves five buttons, told apart by substring matches on the lowercased button
    ''' name. Localizar is tested first.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' Inicializa classe de pesquisa
        Dim lstr_Obj_Name As String = sender.Name.ToString.ToLower

        ' Caso tenha clicado no botão localizar
        If lstr_Obj_Name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then

            ' Inicia a pesquisa
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

            ' Caso tenha clicado no botão próximo registro
        ElseIf lstr_Obj_Name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then

            ' Localiza o próximo registro
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)

            ' Caso tenha clicado no botão registro anterior
        ElseIf lstr_Obj_Name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then

            ' Localiza o registro anterior
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)

            ' Caso tenha clicado no botão primeiro registro
        ElseIf lstr_Obj_Name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then

            ' Localiza o primeiro registro
            Call Localizar(0, Clas_Objetos.CO_Navigate_First)

            ' Caso tenha clicado no botão último registro
        ElseIf lstr_Obj_Name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then

            ' Localiza o ultimo registro
            Call Localizar(0, Clas_Objetos.CO_Navigate_Last)

        End If

        lstr_Obj_Name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        ' Chama relatório base
        mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    ''' <summary>
    ''' IsNumeric is checked first so that comparing the text with 0 cannot fail on conversion. Only
    ''' ids above zero become the default.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Se o Id for numérico
        If IsNumeric(Txt_Id.Text) Then

            ' Se o id for maior que 0
            If Txt_Id.Text > 0 Then Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")

        End If

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Visualizar
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

    End Sub

    ''' <summary>
    ''' A lookup runs only when the id is above zero and differs from the id held when the field got
    ''' focus. Tabbing through without editing therefore does not reload the record. Blank text
    ''' becomes "0"; other non-numeric text is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        ' Caso esteja permitido pesquisar em algum form
        If ibln_control_search Then

            ' Caso o id tenha um valor válido
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                ' Verifica se é o id selecionado inicialmente
                If idbl_Ctrl_Ids <> CType(sender.text, Double) Then

                    ' Inicia a pesquisa
                    Call Localizar(Id:=sender.Text)

                End If
            Else

                ' Caso atribuição inválida
                If sender.Text.ToString.Trim.Length = 0 Then

                    ' Atribui valor inicial
                    sender.Text = "0"

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Stores the id present on entry. Txt_Id_LostFocus compares against it to tell whether the
    ''' user changed it.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus

        ' Caso esteja permitido pesquisar em algum form
        If ibln_control_search Then

            ' Seleciona todos
            sender.SelectAll()

            ' Caso o Id seja númerico
            ' Atribui id ao controle global
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)

        End If

    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress

        ' Efetua a validação do id (integer)
        Call Integer_Only(e.KeyChar)

    End Sub

    ''' <summary>
    ''' This F3 opens the search without the Enabled and Visible checks the form-level shortcut
    ''' makes.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        ' Verifica se é tecla
        If e.KeyCode = Keys.F3 Then

            ' Executa busca
            e.SuppressKeyPress = True
            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub

    ''' <summary>
    ''' Text is selected only while search monitoring is on, so focus set by shortcuts or Localizar
    ''' leaves the selection alone.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus

        ' Caso deseja-se trabalhar com o monitoramento da tabela
        If ibln_control_search Then

            ' Chamada para seleção dos dados contidos no textbox
            sender.SelectAll()

        End If

    End Sub

    ''' <summary>
    ''' Only the description is capitalised on leaving. Txt_Sigla is already forced to upper case by
    ''' its CharacterCasing.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus

        ' Caso deseja-se trabalhar com o monitoramento da tabela
        If ibln_control_search Then

            ' Chamada para tratamento de inicial maiuscula
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)

        End If

    End Sub

#End Region

#Region "Declaração De Métodos Públicos"

    ''' <summary>
    ''' Search returns -1 when no search was made, 1 when a record was loaded and 0 when none
    ''' matched. Reads use the view when one exists, otherwise the table.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")

        ' Declaração de atributos
        Dim lint_Return_Search As Integer = -1

        ' Desativa temporariamente o controle de pesquisa
        ibln_control_search = False

        ' Carrega os dados escolhidos
        lint_Return_Search = Search(Me,
                                    ICtrl_Fields_Control_Search,
                                    IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name),
                                    Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' Foi efetuada alguma pesquisa?
        If lint_Return_Search > -1 Then

            ' Se encontrou algum registro
            If lint_Return_Search = 1 Then

                ' Atribui id ao controle global
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

            ElseIf lint_Return_Search = 0 Then

                ' Caso esteja visivel, posiciona o foco
                If Txt_Id.Enabled Then

                    ' Clears a code that was not found, only when the user can edit the field.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()

                End If

            End If

            ' Configura os botões padrões
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Caso está filtrando por código, não permite editar
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ' Reativa o monitoramento da tabela
        ibln_control_search = True

    End Sub

#End Region


End Class
