Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Rel

''' <summary>
''' Registration screen for project item types. The toolbar state is driven by
''' Clas_Objetos.Rule_Button_Registration_Default, which gets a button caption as its rule key, so
''' renaming a caption in the designer changes what the toolbar does.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Item_Projeto

#Region "Variaveis do Formulário"

    '=========================================> Variaveis com funções primárias.    
    Private istr_Criterion_Owner As String = String.Empty 'Variável usada como crítero de rastreio oriundo da função chamada.
    ''' <summary>
    ''' Last Id shown or focused. Txt_Id_LostFocus compares against it so leaving the field with an
    ''' unchanged code does not reload the record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0 'Variável de controle de rastreio que armazena o ultimo Id exibido no formulário.
    ''' <summary>
    ''' Kept False while Localizar runs and while shortcuts are dispatched, so focus changes made by
    ''' code do not trigger SelectAll, a new search or the description capitalization.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    '=========================================> Variaveis com chamadas de formulários
    Private istr_Method_Exclude_Form_List As String = String.Empty ' Variável que identifica o método a ser chamado para exclusão do formulário ícone na barra de status do formulário proprietário    
    Private istr_Table_Name As String = String.Empty 'Variável que indica a tabela a ser usada no formulário.
    Private istr_View_Name As String = String.Empty 'Variável que indica a exibição das informações a ser usada no formulário.
    ''' <summary>
    ''' Filled in New, from the view when it exists, otherwise from
    ''' the table.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing 'Array de controles contendo todos os campos de digitação do formulário

#End Region

#Region "Inicialização do Formulário"

    ''' <summary>
    ''' A non-empty Criterion_Owner puts the form in owner mode: Txt_Id stays disabled and the
    ''' criterion is passed to every search.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        MyBase.New()

        InitializeComponent()
        ' Table name is wrapped in backticks, and the view name is derived from it. For a
        ' normalized name x this gives "`x`" and "`vw_x`".
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' An empty view name makes the search and the field mapping fall back to the table.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        '=========================================> Verifica os parâmetros e cria o controle de retorno caso seja nulo
        If Not IsNothing(Parameters_Forms) Then

            '=========================================> Atribui as variáveis da expedição recebida os respectivos parâmetros
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List) 'Remove a lista de forms logo após sair do form
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            'Verifica se o formulário foi chamado para exibir um registro enviado por uma variavel do tipo double.
            If Parameters_Forms.Id > 0 Then

                'Armazena o Id.
                idbl_Ctrl_Ids = Parameters_Forms.Id
                ' The owner-criterion toolbar setup only happens when a positive Id is received.
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' Runs on the UI thread so the field array is complete before Load calls Localizar.
        Call Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()

        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False) 'Pega todos os controles e suas propriedades

    End Sub

    Private Sub Frm_Cadastro_Tipo_Item_Projeto_Load(sender As Object, e As EventArgs) Handles Me.Load

        '=========================================> Centraliza o formulário na tela.
        If Not Me.Owner Is Nothing Then

            Me.Icon = Me.Owner.Icon
            ' Centring and the 30 pixel drop only apply when the owner is a record list form.
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then

                Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30

            End If

        End If

        '=========================================> Verifique se o formulário chamador é uma lista de registros.
        'se não for uma lista de registros da tabela em processamento, inicializa as barras de opções no modo padrão.
        If istr_Criterion_Owner.Trim.Length = 0 Then

            ' The default toolbar state is only applied when the form is not in owner-criterion
            ' mode.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        Else

            '=========================================> E Deixa o campo Id desativado pois já iniciará bloqueado com um registro localizado
            Txt_Id.Enabled = False

        End If

        '=========================================> Inicia o cadastro com o registro passado como variável.
        If idbl_Ctrl_Ids > 0 Then Call Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)

    End Sub

#End Region

#Region "Inicialização"

#Region "Comportamentos de Montagem, Encerramento e Fechamento do Formulário"

    Private Sub Frm_Cadastro_Tipo_Item_Projeto_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        '=========================================> Reativa o formulário "Pai" chamador
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        MyBase.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Item_Projeto_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' The owner method is resolved by name at run time, so a rename on the owner is not caught
        ' at compile time.
        If Not Me.Owner Is Nothing Then

            '=========================================> Remove a lista de forms logo após sair do form
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)

        End If

    End Sub

    ''' <summary>
    ''' Navigation and Ctrl+F3 are handled on KeyUp. The Ctrl branch of KeyDown has no F3 case, so
    ''' Ctrl+F3 reaches only this handler.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Un_Seccionador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        '=========================================> CTRL+Cima   : Move para o primeiro registro quando o botão estiver ativado
        '=========================================> CTRL+Esquerda : Move para o registro anterior quando o botão estiver ativado
        '=========================================> CTRL+Direita  : Move para o próximo registro quando o botão estiver ativado
        '=========================================> CTRL+Baixo  : Move para o ultimo registro quando o botão estiver ativado
        '=========================================> CTRL+F3    : Executa a rotina de localizar quando o botão estiver ativado
        If e.Control Then

            ' Ctrl combined with Alt or Shift is ignored here.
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

    Private Sub Frm_Cadastro_Tipo_Item_Projeto_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Usa o KeyPreview do formulário como base de implementação das teclas de atalho.
        If e.Control Then

            ' Blocks the focus-driven search while a button click may move focus, and is restored
            ' after the Select.
            ibln_control_search = False

            Select Case e.KeyCode

                ' Ctrl+A and Ctrl+B are swallowed with no action, so they never reach the focused
                ' field.
                Case Keys.A
                    e.SuppressKeyPress = True
                    'CTRL + A
                Case Keys.N
                    e.SuppressKeyPress = True

                    'CTRL + N
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S
                    e.SuppressKeyPress = True

                    'CTRL + S
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E
                    e.SuppressKeyPress = True

                    'CTRL + E
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L
                    e.SuppressKeyPress = True

                    'CTRL + L
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I
                    e.SuppressKeyPress = True

                    'CTRL + I
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B
                    e.SuppressKeyPress = True
                    'CTRL + B

                Case Keys.P
                    e.SuppressKeyPress = True

                    'CTRL + P
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                ' When Fechar is disabled, Ctrl+F acts as Novo to reset the screen instead of
                ' closing it.
                Case Keys.F

                    e.SuppressKeyPress = True
                    'CTRL + F
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Else

                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                ' These keys are not suppressed, so Ctrl+C and the others keep their normal
                ' behaviour in the fields.
                Case Keys.C
                    'CTRL + C
                Case Keys.D
                    'CTRL + D
                Case Keys.G
                    'CTRL + G
                Case Keys.H
                    'CTRL + H
                Case Keys.M
                    'CTRL + M
                Case Keys.O
                    'CTRL + O
            End Select

            ibln_control_search = True

        Else

            ' Function keys act only without Alt or Shift.
            If Not e.Alt AndAlso Not e.Shift Then

                ibln_control_search = False

                Select Case e.KeyCode

                    Case Keys.F2
                        ' Mapear a tecla de função para executar a tarefa de abertura do cadastro de novo registro quando ativo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3
                        ' Mapear a tecla de função para executar a tarefa de abertura da tela de localizações quando ativo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    ' F5, F11 and F12 are swallowed with no action.
                    Case Keys.F5
                        'F5
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        ' Mapear a tecla de função para executar a tarefa de gravação, se o botão de comando estiver ativo.
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    Case Keys.F7
                        ' Mapear a tecla de função para executar a tarefa de imprimir se o botão de comando estiver ativo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Keys.F8
                        ' Mapear a tecla de função para executar a tarefa de exclusão do registro se o botão de comando estiver ativo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F10
                        ' Mapear a tecla de função para executar a tarefa de inicialização com a configuração padrão se o botão estiver ativo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    Case Keys.F11
                        e.SuppressKeyPress = True

                    Case Keys.F12
                        e.SuppressKeyPress = True

                    Case Keys.Escape
                        ' Mapear a tecla de função para executar a tarefa de finalização se o botão de comando estiver ativo.
                        e.SuppressKeyPress = True
                        ' Same rule as Ctrl+F: Escape resets through Novo while Fechar is
                        ' disabled, otherwise it closes the form.
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        Else

                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                        End If

                    Case Keys.Return

                        ' Set before moving focus so the field focus handlers run, and leaving
                        ' Txt_Id can trigger its search.
                        ibln_control_search = True
                        ' Mapear a tecla de função que pula quando é enter para o proximo campo de digitação.
                        e.SuppressKeyPress = True
                        ' Wrap is False, so Enter on the last tab stop does not cycle back to the
                        ' first control.
                        Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    ' F4 and F9 are not suppressed and pass through to the control.
                    Case Keys.F4

                    Case Keys.F9

                End Select

                ibln_control_search = True

            End If

        End If

    End Sub

#End Region

#Region "Botões de Comando"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        'Define em qual campo a o foco do curso deve ir.
        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then

            If Txt_Id.Enabled Then Txt_Id.Focus()

        Else

            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim int_Result_Query As Integer = -1
        ' A non-numeric code is saved as Id 0.
        Dim dbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ' A result of 1 means a normal save. A result of 2 means the record exists but is
        ' inactive.
        int_Result_Query = Mod_Query.Save(Me, istr_Table_Name, dbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        '=========================================> Caso tenha ocorrido o registro normal, inicializa os botões para opção de novo registro
        If int_Result_Query = 1 Then

            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

            '=========================================> Se tenha ocorrido um registro antigo em estado inativo, pergunta se deseja reativa-lo
        ElseIf int_Result_Query = 2 Then

            ' The default button is No, so pressing Enter does not reactivate the record.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, dbl_Id, "", "") Then

                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                End If

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then

            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons and dispatches on the lowercased control name. Conditions
    ''' are tested in order, so the first matching constant wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim ObjectName As String = sender.Name.ToString.ToLower

        '=========================================> Localizar
        If ObjectName.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then

            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

            '=========================================> Próximo
        ElseIf ObjectName.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then

            ' Next falls back to Id 0 when the code is not numeric.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)

            '=========================================> Anterior
        ElseIf ObjectName.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then

            ' Previous falls back to Id 1 when the code is not numeric.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)

            '=========================================> Primeiro
        ElseIf ObjectName.Contains(Clas_Objetos.CO_Btn_Manager_First) Then

            ' First and Last ignore the typed code and always pass 0.
            Call Localizar(0, Clas_Objetos.CO_Navigate_First)

            '=========================================> Ultímo
        ElseIf ObjectName.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then

            Call Localizar(0, Clas_Objetos.CO_Navigate_Last)

        End If

        ObjectName = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        If IsNumeric(Txt_Id.Text) Then
            ' Only positive codes can be set as default. Zero, blank or non-numeric text does
            ' nothing.
            If CDbl(Txt_Id.Text) > 0 Then Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
        End If

    End Sub

#Region "Barra de Status informativa"

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Double-clicking the status bar opens the audit for the shown code, or for 0 when the
        ' code is not numeric.
        Call Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")

    End Sub

#End Region

#End Region

#Region "Campos Especiais"

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search Then

            ' Non-numeric text counts as 0. Blank text is reset to "0", and any other non-numeric
            ' text is left unchanged.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                ' Searches only when the code differs from the value captured on focus or on the
                ' last load.
                If idbl_Ctrl_Ids <> sender.text Then Call Localizar(sender.Text)

            Else

                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"

            End If

        End If

    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search Then

            sender.SelectAll()
            ' Snapshot taken on entry, so the LostFocus handler can tell whether the user changed
            ' the code.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)

        End If

    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress

        Call Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True
            ' The form-level KeyDown suppresses plain F3 first, so this handler runs only when F3
            ' is combined with Ctrl, Alt or Shift. Unlike the form-level shortcuts, it does not
            ' check Enabled or Visible.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub

#End Region

#Region "Validação de entrada de campos em geral"

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus

        '=========================================> Evento  : Chamado sempre que o usuário deseja selecionar o campo.
        '=========================================> Função  : Seleciona todo o texto do campo.

        If ibln_control_search Then sender.SelectAll()

    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus

        ' Skipped during searches so loaded descriptions are not rewritten. The acronym is
        ' uppercased by the TextBox itself.
        If ibln_control_search Then sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)

    End Sub

#End Region

#End Region

#Region "Métodos de chamada ao formulário"

    ''' <summary>
    ''' Loads a record into the fields through Mod_Query.Search. The view is preferred over the
    ''' table when it exists.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim int_Result_Query As Integer = -1

        ' Keeps Txt_Id.Focus below from firing the focus handlers' search.
        ibln_control_search = False

        int_Result_Query = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' Negative results leave the fields and the toolbar untouched.
        If int_Result_Query > -1 Then

            'Se a consulta retornou positivo pescando registros
            If int_Result_Query = 1 Then

                '=========================================> Atualiza o último id do banco de dados visualizado usado para controle
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

                'Se a consulta retornou negativo não encontrando registros, limpa todos os campos.
            ElseIf int_Result_Query = 0 Then

                'Se o identificador estiver ativado, inicializa-o com 0
                If Txt_Id.Enabled Then
                    ' The code is reset only when editable. In owner mode it stays disabled and
                    ' keeps its text.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If

            End If

            '=========================================> Atualiza os botões de comando para alteração ou salvar novo registro.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        '=========================================> Se o formulário estiver no modo de criterio owner desabilita o controle Id.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ' Restored on every path except an exception thrown by the search.
        ibln_control_search = True

    End Sub

#End Region

End Class
