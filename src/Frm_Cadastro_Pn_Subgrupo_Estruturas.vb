Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Mod_Head
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Clas_Main

Partial Public Class Frm_Cadastro_Pn_Subgrupo_Estruturas
    Dim istr_Criterion_Owner As String = "" 'Determina se o formulário possuirá um critério superior. Exemplo: A tabela "Cidades" tem o estado como critério superior. Variávels: Nome do Formulário e ID do Qual chamou este form
    ''' <summary>
    ''' The code as of the last focus entry or successful load, compared on LostFocus to avoid
    ''' repeating a search.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0 'Determina a variável de controle da pesquisa do Código
    ''' <summary>
    ''' When False, focus handlers do no selection, search or text change.
    ''' </summary>
    Dim ibln_control_search As Boolean = True 'Define que quando acionado o botão Localizar ou Quando a pesquisa por KeyUp ou Ask, o controle de pesquisa chamada por outra rotina, será desabilitada
    Dim istr_Method_Exclude_Form_List As String = "" 'Variável que guardará o nome do método a ser chamado depois que um form for fechado.
    Dim istr_Table_Name As String = "" 'Armazena o Nome da Tabela deste Formulário para as manipulações do Banco de Dados
    Dim istr_View_Name As String = ""
    Dim ICtrl_Fields_Control_Search() As Control = Nothing 'Determina um Vector de Controles de Campos para manipulações das VIEWS

    Sub New(Optional Parameters_Forms As Call_Forms = Nothing)

        ' Chamada necessária para o designer.
        InitializeComponent()

        ' The table name is backtick-quoted from the normalized form name. The view name is that
        ' name with "vw_" in front. Example: a normalized name abc gives `abc` and `vw_abc`.
        istr_Table_Name = "`" & Normalize_Table_Name(Name.ToString) & "`" 'objeto traz o nome do Table
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' An empty view name makes Initialize_Controls and Localizar use the table instead.
        If Not Valid_Table_Exists(istr_View_Name) Then istr_View_Name = ""

        'Se algum parâmentro for passado!
        If Not IsNothing(Parameters_Forms) Then

            ' Nothing becomes "", because later code calls .Trim on both values and would throw on
            ' Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            'Se for enviado algum ID, dispara a localização
            If Parameters_Forms.Id > 0 Then
                'preenche a variável de controle, com o ID
                idbl_Ctrl_Ids = Parameters_Forms.Id

                ' Adjusts the toolbar for the owner's criterion only when a code was passed in.
                ' The record itself loads in Load, after the controls exist on screen.
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        ' Fills ICtrl_Fields_Control_Search on the UI thread before Load runs, and Localizar
        ' passes it to Search.
        Initialize_Controls()

    End Sub
    ''' <summary>
    ''' Esta rotina identifica todos os controles de um formulário, e o agrupa em uma variável vector de controle
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Initialize_Controls()
        'Preenche Controle de Array
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))
    End Sub
    ''' <summary>
    ''' Inicializa os campos de formulário com os valores default
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Initialize_Value_Default()
        'Atribuido de Valores Default nos campos
        Fill_Fields_Value_Default(Txt_Id_Pn_Grupo_Estruturas, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Pn_Grupo_Estruturas.Name))
    End Sub
    Private Sub Frm_Cadastro_Pn_Subgrupo_Estruturas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If Not Owner Is Nothing Then 'Posiciona o form quando solicitado pelos forms lista
            Icon = Owner.Icon

            ' Forms opened from a list form are centred on it and moved down 30 pixels.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner) 'Centraliza o Form no form de Origem

                Top += 30
            End If
        End If

        ' Without an owner criterion, the toolbar starts in the state used after a delete. With a
        ' criterion, Txt_Id is locked so navigation is driven by the owner form.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False 'Passando o critério de um formulário superior, não é permitido efetuar manipulações (Próximo, Ultimo, etc) a não ser as realizadas no formulário superior.
        End If

        ' A code received in the constructor is loaded once the form is shown.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

    End Sub
    Private Sub Frm_Cadastro_Pn_Subgrupo_Estruturas_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Owner Is Nothing Then Owner.BringToFront()

        ' The form disposes itself when closed, so it cannot be shown again after Close.
        Dispose()
    End Sub
    Private Sub Frm_Cadastro_Pn_Subgrupo_Estruturas_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Calls the owner's method by name, passing this form. The name must exist on the owner
        ' with one parameter, or the close raises a late-binding error.
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me) 'Exclui da collection, a lista de form ativo, do Form que o acionou para não permitir mais clicks até que o campo seja liberado
    End Sub
    Private Sub Frm_Cadastro_Pn_Subgrupo_Estruturas_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Ctrl+arrow navigation works only without Alt or Shift. It acts only on enabled buttons,
        ' so navigation the toolbar rule has turned off stays off.
        If e.Control AndAlso Not e.Alt AndAlso Not e.Shift Then
            Select Case e.KeyCode
                Case Keys.Up 'Localiza o inicio das tabelas
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                Case Keys.Left 'Localiza a tabela Anterior
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                Case Keys.Right 'Localiza a proxima tabela
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                Case Keys.Down 'Localiza a ultima tabela
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                Case Keys.F3 'para Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            End Select
        End If

    End Sub
    Private Sub Frm_Cadastro_Pn_Subgrupo_Estruturas_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        If e.Control Then
            ' The guard is off while a shortcut runs, so focus changes caused by PerformClick do
            ' not start LostFocus searches. It is turned back on only after the Select Case
            ' finishes.
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N 'Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L 'Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I 'Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P 'Padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F 'Fechar
                    e.SuppressKeyPress = True
                    ' While Fechar is disabled, Ctrl+F and Escape act as cancel through Novo. They
                    ' close the form only when Fechar is enabled.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys are listed but neither suppressed nor handled, so they still reach
                ' the focused control (Ctrl+C copies).
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select

            ibln_control_search = True
        Else
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False

                Select Case e.KeyCode
                    Case Keys.F2 'Novo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3 'Localizar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5 'Sem Função
                        e.SuppressKeyPress = True
                    Case Keys.F6 'Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7 'Imprimir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8 'Excluir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10 'Padrão
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11 'Sem Função
                        e.SuppressKeyPress = True
                    Case Keys.F12 'Sem Função
                        e.SuppressKeyPress = True
                    Case Keys.Escape 'Fechar ou Cancelar
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' Turning the guard back on before moving focus is what makes Enter in a
                        ' code field run its search: the LostFocus raised by SelectNextControl
                        ' sees the guard on. Without it, Enter would move focus and load nothing.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        SelectNextControl(ActiveControl, True, True, True, False)
                    Case Keys.F4 'Sem Função
                    Case Keys.F9 'Sem Função
                End Select

                ibln_control_search = True
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Ativa Botões
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)

        ' Reads the Novo button text after the toolbar rule has run, lowercased and without "&"
        ' ("&Novo" becomes "novo"). Only when it differs from CO_Rule_New are defaults filled and
        ' focus moved to Sigla.
        If Not sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            Initialize_Value_Default() 'Atribuido de Valores Default nos campos
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim St_Save As Integer = -1
        ' A non-numeric code is saved with Id 0.
        Dim dbl_Id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        St_Save = Save(Me, istr_Table_Name, dbl_Id)

        ' 1 means saved. 2 means the record exists but is deactivated. Any other value leaves the
        ' toolbar as it was.
        If St_Save = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf St_Save = 2 Then 'Reativar

            ' Button2 makes "No" the default, so Enter does not reactivate by accident.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The toolbar is reset only when reactivation succeeds.
                If Save_Reactivate(New String() {istr_Table_Name}, dbl_Id) Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End If
            End If

        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click

        Dim str_Btn_Name As String = sender.Name.ToString.ToLower
        ' Dispatch works by substring of the lowercased button name, checked in this order. If one
        ' constant is contained in another button's name, the earlier branch wins.
        If str_Btn_Name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf str_Btn_Name.Contains(CO_Btn_Manager_Next) Then 'Localiza próximo registro
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf str_Btn_Name.Contains(CO_Btn_Manager_Previous) Then 'Localiza registro anterior
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf str_Btn_Name.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)
        ElseIf str_Btn_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If

        str_Btn_Name = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            ' Only a positive numeric code can be marked as default.
            If CDbl(Txt_Id.Text) > 0 Then Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text))
        End If
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit trail. A non-numeric code is sent as 0.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

    ''' <summary>
    ''' Evento Click executado quando o botão: Pesquisa (lupa) de uma SubTabela for acionado
    ''' </summary>
    ''' <param name="sender"> Recebe como parametro o objeto gerado no evento</param>
    ''' <param name="e"> Recebe como parametro o endereço do evento gerado de acordo com a arquitetura gerada na criação do formulário</param>
    ''' <remarks> OBS.: Este evento executa a rotina genérica que é utilizada em todas as subtabelas padrões. Caso haja uma subtabela em um formulário cuja regra programada seja diferente, 
    '''           o desenvolvedor deverá ao gerar o formulário retirar o endereço do evento Click do cabeçário do mesmo, e implementar uma nova rotina personalizada.
    ''' </remarks>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Pn_Grupo_Estruturas.Click
        Search_Sub_Table_Click(Me, sender)
    End Sub
    ''' <summary>
    ''' Evento Click executado quando o botão: Cadastro de uma SubTabela for acionado
    ''' </summary>
    ''' <param name="sender"> Recebe como parametro o objeto gerado no evento</param>
    ''' <param name="e"> Recebe como parametro o endereço do evento gerado de acordo com a arquitetura gerada na criação do formulário</param>
    ''' <remarks> OBS.: Este evento executa a rotina genérica que é utilizada em todas as subtabelas padrões. Caso haja uma subtabela em um formulário cuja regra programada seja diferente, 
    '''           o desenvolvedor deverá ao gerar o formulário retirar o endereço do evento Click do cabeçário do mesmo, e implementar uma nova rotina personalizada.
    ''' </remarks>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Pn_Grupo_Estruturas.Click
        Dim frm_Call_Forms As New Call_Forms

        Dim Txt_Current_Code As TextBox = Nothing 'TextBox Codigo da SubTabela
        ' The parent code box is found by rewriting this button's name from CO_Button_Registration
        ' to CO_TextBox_Id. The two control names must stay in step.
        Dim Ctrl_Input As Control() = Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True) '"Id" é o prefíxo padrão do nome de um controle de Código da SubTabela
        For Each c As TextBox In Ctrl_Input
            If TypeOf c Is TextBox Then Txt_Current_Code = c
        Next
        frm_Call_Forms.Id = IIf(IsNumeric(Txt_Current_Code.Text), Txt_Current_Code.Text, 0)

        Call_Form(Me, sender, frm_Call_Forms)

    End Sub

    ''' <summary>
    ''' Evento Click executado quando o botão: Next ou Last de uma SubTabela for acionado
    ''' </summary>
    ''' <param name="sender"> Recebe como parametro o objeto gerado no evento</param>
    ''' <param name="e"> Recebe como parametro o endereço do evento gerado de acordo com a arquitetura gerada na criação do formulário</param>
    ''' <remarks> OBS.: Este evento executa a rotina genérica que é utilizada em todas as subtabelas padrões. Caso haja uma subtabela em um formulário cuja regra programada seja diferente, 
    '''           o desenvolvedor deverá ao gerar o formulário retirar o endereço do evento Click do cabeçário do mesmo, e implementar uma nova rotina personalizada.
    ''' </remarks>
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles _
                                                                                                    Btn_Reg_Prox_Pn_Grupo_Estruturas.Click, _
                                                                                                    Btn_Reg_Ult_Pn_Grupo_Estruturas.Click, _
                                                                                                    Btn_Reg_Pri_Pn_Grupo_Estruturas.Click, _
                                                                                                    Btn_Reg_Ant_Pn_Grupo_Estruturas.Click
        ' Moves the parent group to its first, previous, next or last record, using the fields
        ' linked to the clicked button.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name))
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Pn_Grupo_Estruturas.LostFocus

        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' Only searches when the code differs from the value stored on GotFocus, so
                ' tabbing through an unchanged field does not reload. Txt_Id and the parent group
                ' code share idbl_Ctrl_Ids.
                If Not idbl_Ctrl_Ids = CDbl(sender.Text) Then
                    Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name))
                End If
            End If
        End If
    End Sub
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' The code must be positive to search.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then Localizar(sender.Text)
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                ' An empty code is shown as "0". A zero code loads nothing.
                sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus, Txt_Id_Pn_Grupo_Estruturas.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the code at focus entry, so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Id_Pn_Grupo_Estruturas.KeyPress
        Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Pn_Grupo_Estruturas.KeyDown
        Dim Btn_Search_Current As Button = Nothing 'Button de Pesquisa SubTabela
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True

            ' The search button is found by rewriting the text box name. The CO_TextBox_Id part of
            ' the name must map to the CO_Button_Search part, so renaming either control breaks
            ' F3.
            Dim Ctrl_Input As Control() = Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True) '"btnPesquisa" é o prefíxo padrão do nome de um controle de Botão de Pesquisa da SubTabela
            For Each b As Button In Ctrl_Input
                If TypeOf b Is Button Then Btn_Search_Current = b
            Next

            ' Resolves the method by name at run time, so it must be a public member of this form.
            ' Btn_Localiza_Sub_Tabelas_Click is Public for this. A renamed method fails only when
            ' F3 is pressed.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Btn_Search_Current, e)
        End If
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles _
                                                                                    Txt_Descricao.GotFocus, _
                                            Txt_Sigla.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles _
                                            Txt_Descricao.LostFocus
        'Specification.: Converte para UpperCase (Maiusculo) apenas a primeira letra
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString)
    End Sub
    ''' <summary>
    ''' Localiza o Registro a ser editado
    ''' </summary>
    ''' <param name="Id"> Recebe como parametro o ID</param>
    ''' <remarks>OBS.: 
    ''' </remarks>
    Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim St_Search As Integer = -1
        ' The guard stays off while Search writes into the fields. Otherwise those writes and
        ' focus changes would start nested searches through the LostFocus handlers. It is restored
        ' at the end whatever the result.
        ibln_control_search = False

        'Legenda: istr_Table_Name:= Nome do Table
        'Legenda: ICtrl_Fields_Control_Search:= Vetor de todos os controles de fomulário buscando seus nomes verdadeiros (Objeto Name) nos demais controles KeyValuePair -> Key= Name Original do Controle, Value= Name Alternativo (Localizado na propriedade TAG)
        'Legenda: istr_Criterion_Owner:= Critério Superior. Se for uma SubTabela, indica em qual tabela ele pertence. Exemplo: Nome do Formulário "." ID do Critério Superior (Poderá incluir quantas classes forem desejadas)
        St_Search = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)

        ' -1 leaves the fields and toolbar untouched. 1 stores the loaded code. 0 (no record)
        ' resets the code to 0 and refocuses it when enabled.
        If St_Search > -1 Then

            If St_Search = 1 Then 'Sucesso!
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf St_Search = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)

        End If

        'Bloqueia Campos
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False 'Passando o critério de um formulário superior, não é permitido efetuar manipulações (Próximo, Ultimo, etc) a não ser as realizadas no formulário superior.

        ibln_control_search = True
    End Sub
    Sub Localizar_Sub_Tabelas(Id As Double, Table_Name As String)
        ' Backticks are stripped because the control lookup uses the bare table name, so `abc`
        ' becomes abc.
        Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", "")), "", CO_Navigate_Broad)
    End Sub
End Class
