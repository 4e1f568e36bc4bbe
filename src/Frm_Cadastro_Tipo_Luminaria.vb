Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sys.Mod_Schema_SQL

''' <summary>
''' Register screen for light-fitting types. Every read and write goes through the shared query
''' helpers, with istr_Table_Name, or the view when one exists, as the source.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Luminaria
#Region "Atributos da Classe"
    'Declaração de variáveis globais de acesso no módulo de classe
#Region "Atributos"
    Private istr_Criterion_Owner As String = String.Empty               'Ativa o tipo de formatação referente a posição do registro para a classe (Proprietário do registro [Null,Usuário,Empregado,Fornecedor,Ativo])
    ''' <summary>
    ''' Holds the Id last loaded or seen on entering Txt_Id. Txt_Id_LostFocus compares against it to
    ''' skip reloading the same record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0                                 'Manusea o código do registro para a classe
    ''' <summary>
    ''' Focus events on the fields check this flag. It is set False around keyboard commands and
    ''' inside Localizar, and True again afterwards, so moving focus during those steps starts no
    ''' lookup.
    ''' </summary>
    Private ibln_control_search As Boolean = True                       'Controla o evendo no componente para não fazer a pesquisa sem que seja necessário
    Private istr_Method_Exclude_Form_List As String = String.Empty      'Nome do método de exclusão de formulário da classe parent
    Private istr_Table_Name As String = String.Empty                    'Nome da tabela
    Private istr_View_Name As String = String.Empty                     'Nome da View
    Private ICtrl_Fields_Control_Search As Control() = Nothing          'Mapeamento dos dados da tabela ou view do banco de dasos no controle do formulário
#End Region

#End Region

#Region "Métodos"
#Region "Funções Públicas"
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        'Chama o procedimento para criar nova instância de componentes
        InitializeComponent()

        'Inicialização dos atributos da classe
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The view name is the table name without backticks, prefixed with vw_. For example, `abc`
        ' gives `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        'Verificar se existe a view no banco de dados, caso não exista irá setar vazio
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name) Then
            ' An empty view name makes Initialize_Controls and Localizar fall back to the table.
            istr_View_Name = String.Empty
        End If

        'Verificar se há parametros enviado para o formulário
        If Not IsNothing(Parameters_Forms) Then
            'Atribui nome da function da classe parent que irá excluir o formulário que está sendo criado de sua lista
            istr_Method_Exclude_Form_List = CStr(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List))

            'Verificar se existe critério de seleção para as tabelas
            istr_Criterion_Owner = CStr(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))

            'Verificar se existe um código a ser buscado
            If Parameters_Forms.Id > 0 Then
                'Atribuí valor a variável global
                idbl_Ctrl_Ids = Parameters_Forms.Id

                'Configurar a barra de ferramentas conforme o critério do proprietário
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Inicializa o mapeamento dos controles na thread da interface
        ' ICtrl_Fields_Control_Search is assigned here, before Load, and Localizar passes that
        ' field straight to the search.
        Initialize_Controls()
    End Sub

    'Procedimento que é chamado do construtor para guardar os dados de cada controle com referenciência a base de dados
    Private Sub Initialize_Controls()
        ' The name is passed without backticks, unlike in the query calls.
        ICtrl_Fields_Control_Search = _
            Get_Fields_Control(Me, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", ""))))
    End Sub

    Private Sub Frm_Cadastro_Tipo_Luminaria_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Verificar se possui formulário pai
        If Not Owner Is Nothing Then
            'Atribui icone do formulário pai para o do autal
            Icon = Owner.Icon

            'Verificar se o formulário pai é uma tabela dinâmica para centralizar a tela
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                'Centralizar tela e corrigir a posição x
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                ' The form is moved 30 pixels down after centring on a list owner.
                Top = Top + 30 'pixel
            End If
        End If

        'Verificar se existe restrição para os ícones de edição
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' Without an owner criterion, the toolbar is reset through the same rule that Excluir
            ' uses after deleting.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False 'Bloquear a alteração do Id
        End If

        'Verificar se existe um código de registro para ser carregado
        If idbl_Ctrl_Ids > 0 Then
            'Localizar código do registro the tipo luminária
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    ''' <summary>
    ''' Dispose here ends the form's life after it closes, even when it was shown without disposing
    ''' itself.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Luminaria_FormClosed(ByVal sender As Object, _
                                                       ByVal e As System.Windows.Forms.FormClosedEventArgs) _
                                                        Handles Me.FormClosed
        'Verificar se possui formulário pai
        If Not Owner Is Nothing Then 'Formulário é FILHO
            'Direcionar foco para o formulário pai
            Owner.BringToFront()
        End If

        'Terminar o ciclo de vida do formulário dentro do MDIParent
        Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Luminaria_FormClosing(ByVal sender As Object, _
                                                        ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not Owner Is Nothing Then
            'Verificar nome do método para retirar o formulário da lista de objetos ativos
            If Not istr_Method_Exclude_Form_List.Trim.Length = 0 Then
                ' This is a late-bound call. The owner must expose a method with this name that
                ' accepts this form, or the call fails at run time. It runs on FormClosing, before
                ' the form is disposed.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Navigation runs on KeyUp, only for Ctrl without Alt or Shift. A disabled button is skipped,
    ''' so at the first or last record the keys do nothing.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Luminaria_KeyUp(ByVal sender As System.Object, _
                                                  ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        'Caminhar entre os registro com CTRL + Seta
        If e.Control Then 'Tecla CTRL
            'Verificar a existencia de outra tecla pressionada
            If Not e.Alt AndAlso Not e.Shift Then
                'Verificar a tecla que foi pressionada
                Select Case e.KeyCode
                    Case Keys.Up 'Seta para cima
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left 'Seta para a esquerda
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right 'Seta para direita
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down 'Seta para baixo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyPreview is on in the designer, so these shortcuts run before the focused control sees the
    ''' key. Ctrl+A, Ctrl+B, F5, F11 and F12 are swallowed with no action.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Luminaria_KeyDown(ByVal sender As System.Object, _
                                                    ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'Caminhar entre os registro com CTRL + Seta
        If e.Control Then 'Tecla CTRL
            'Desativa a pesquisa quando clicar em algum comando
            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.A 'SelectAll
                    e.SuppressKeyPress = True
                Case Keys.N 'Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L 'Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I 'Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P 'Padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F 'Fechar
                    e.SuppressKeyPress = True
                    ' Ctrl+F, like Escape below, closes the form only when Fechar is enabled.
                    ' Otherwise it acts as Novo and clears the form.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' Ctrl+C, D, G, H, M and O are listed but not suppressed, so they still reach the
                ' focused control.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select

            'Ativa a pesquisa quando clicar em algum campo
            ibln_control_search = True
        Else 'Não existe tecla Ctrl, então verificar outras
            If Not e.Alt AndAlso Not e.Shift Then
                'Desativa a pesquisa quando clicar em algum comando
                ibln_control_search = False

                'Não existe tecla Ctrl, Alt ou Shift
                Select Case e.KeyCode
                    Case Keys.F2 'Novo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3 'Localizar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6 'Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7 'Imprimir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8 'Excluir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F10 'Padrão
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape 'Fechar
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is turned on before moving focus, so leaving Txt_Id with Enter
                    ' triggers the Id lookup. Focus moves forward over tab stops and does not wrap
                    ' past the last control.
                    Case Keys.Enter
                        ' The flag is set again at the end of the Select.
                        ibln_control_search = True 'Reativar busca
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                End Select

                'Ativa pesquisa após o clique no componente
                ibln_control_search = True
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        'Fechar o formulário e retirar da variável global de memória
        Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Cleats the fields and set initial values
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)

        'Focus the first editable field according to the mode
        If Not CStr(DirectCast(sender, ToolStripButton).Text.ToLower.Replace("&", "")) = CO_Rule_New Then
            'Focus on first field after Codigo
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            'Focus on Txt_Id
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_result As Integer = -1
        ' A non-numeric Id is sent to Save as 0.
        Dim dbl_Id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        'Salvar registro do modo default pelo banco de dados
        int_result = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, dbl_Id)

        ' Only results 1 and 2 change the form. Any other result leaves the entered data in place.
        If int_result = 1 Then 'Authorization INSERT or UPDATE
            'Cleats the fields and set initial values
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf int_result = 2 Then 'Register inactive, reactivate
            ' No is the default button, so pressing Enter on the prompt does not reactivate the
            ' record.
            If MessageBox.Show("Este registro está desativado." & ControlChars.NewLine & _
                               "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, _
                               MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question, _
                               MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                'Save register reative
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, dbl_Id) Then
                    'Cleats the fields and set initial values
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End If
            End If
        End If
    End Sub

    'Exclui o(s) registro(s) de todas as tabela(s)
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        'Excluir registros do modos default
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))) Then
            'Cleats the fields and set initial values
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If
    End Sub

    ''' <summary>
    ''' The handler is chosen by substring tests on the lower-cased button name. The first constant
    ''' that matches wins, so the order of the tests matters if one constant is contained in another
    ''' button's name.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
                Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        'Verificar que botão foi pressionado na sub-barra de localização
        Dim Tool_Click As String = DirectCast(sender, ToolStripButton).Name.ToLower

        'Pesquisar registros pelos parâmetros de buscas do modo default
        If Tool_Click.Contains(CO_Btn_Manager_Search) Then           'Botão Localizar
            'Localizar e exibir registro
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, _
                                                          CO_Method_Search_Default, _
                                                          istr_Table_Name, _
                                                          istr_Criterion_Owner)
        ElseIf Tool_Click.Contains(CO_Btn_Manager_Next) Then 'Botão Próximo
            'Posiciona o cursor no controle Id para que ao sair deste o formulário seja populado com os dados
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf Tool_Click.Contains(CO_Btn_Manager_Previous) Then 'Botão Anterior
            'Posiciona o cursor no controle Id para que ao sair deste o formulário seja populado com os dados
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf Tool_Click.Contains(CO_Btn_Manager_First) Then 'Botão Primeiro
            'Posiciona o cursor no controle Id para que ao sair deste o formulário seja populado com os dados
            Localizar(0, CO_Navigate_First)
        ElseIf Tool_Click.Contains(CO_Btn_Manager_Last) Then         'Botão Último
            'Posiciona o cursor no controle Id para que ao sair deste o formulário seja populado com os dados
            Localizar(0, CO_Navigate_Last)
        End If

        Tool_Click = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        'Impressão do cadastro de tipos de luminária
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    ''' <summary>
    ''' Only a numeric Id above zero can be marked as default. Other values are ignored silently.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                    Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        'Verificar se número é válido
        If IsNumeric(Txt_Id.Text) Then
            'Verificar se Id é acima do face #0
            If CDbl(Txt_Id.Text) > 0 Then
                'Setar registro como padrão do sistema
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking the status bar opens the audit for the current Id, or 0 when the box is not
    ''' numeric.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        'Verificar auditoria do cadastro
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
    End Sub

#Region "Txt_Id"
    ''' <summary>
    ''' A lookup runs only for a numeric Id above zero that differs from the one recorded on entry.
    ''' An empty box is reset to "0" without a lookup.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        'Verificar se ativo o modo manual de pesquisa dos registros
        If Not ibln_control_search Then Return

        'Definindo o foco em outro componente que é diferente do controle de botões de pesquisa à banco de dados
        If IIf(IsNumeric(DirectCast(sender, TextBox).Text), DirectCast(sender, TextBox).Text, 0) > 0 Then
            'Verificar se o código do registro é diferente do atual para fazer a pesquisa no banco
            If idbl_Ctrl_Ids = CDbl(DirectCast(sender, TextBox).Text) Then Return

            'Localizar o registro de código com chave primária
            Localizar(CDbl(DirectCast(sender, TextBox).Text))
        ElseIf DirectCast(sender, TextBox).Text.Trim.Length = 0 Then
            'Setando o valor Zero no controle id do formulário
            DirectCast(sender, TextBox).Text = "0"
        End If
    End Sub

    'Eventos do Txt_Id
    Private Sub Txt_Id_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        'Verificar se o formulário esta ativo para pesquisa no método Txt_Id_LostFocus
        If Not ibln_control_search Then Return

        ' Recording the Id on entry lets LostFocus skip a reload when the user leaves the box
        ' unchanged.
        DirectCast(sender, TextBox).SelectAll()

        'Obter valor do controle 
        idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(DirectCast(sender, TextBox).Text), DirectCast(sender, TextBox).Text, 0))
    End Sub

    ''' <summary>
    ''' Filters typed characters through Integer_Only before they reach the box.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles Txt_Id.KeyPress
        'Validação para entrar somente com número Interiro
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True    'Impede outro evento fora desta classe
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
#End Region

#Region "Other_Fields"
    'Evendo genérico para todos os campos do Formulário
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As EventArgs) _
        Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        'Verificar se o formulário esta ativo para pesquisa no método Other_Fields
        If Not ibln_control_search Then Return

        'Seleciona todos os caractéres
        DirectCast(sender, TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' This runs only on Txt_Descricao. It is skipped while the flag is off, so commands and
    ''' searches do not rewrite the loaded text.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As EventArgs) _
        Handles Txt_Descricao.LostFocus
        'Verifica se o controle ativo não é o botão Tsb_Fechar
        If Not ibln_control_search Then Return

        'Padronização da Primeira Letra com Maiúscula
        sender.Text = Get_First_ToUpper(DirectCast(sender, Control).Text, False)
    End Sub

#End Region

    ''' <summary>
    ''' Result codes from Search: 1 found, 0 not found, below 0 failure. On failure the toolbar and
    ''' idbl_Ctrl_Ids stay as they were. The search flag is off for the whole call, so focus changes
    ''' caused by filling the fields do not start nested lookups.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim int_Result As Integer = -1
        ibln_control_search = False

        'Localizar os dados por meio do id passado como parâmetro e popular o formulário com os campos populados automáticamente
        int_Result = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, _
                                                  CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name)), Id, _
                                                  istr_Criterion_Owner, Navigate_Type)

        'Verificar resultado da pesquisa
        If int_Result > -1 Then
            'Verificar se teve sucesso na pesquisa que foi de no mínimo 1 registro
            If int_Result = 1 Then 'Registro localizado
                ' The Id is synced with the loaded record so that the next LostFocus on Txt_Id
                ' does not search again.
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf int_Result = 0 Then 'Código não localizado
                If Txt_Id.Enabled Then
                    'Preparando o formulário para receber um novo registro
                    Txt_Id.Text = 0
                    ' Focus is set while the flag is off, so GotFocus returns early and neither
                    ' selects the text nor records the Id.
                    Txt_Id.Focus()
                End If
            End If

            'Habilitar botão para excluir o registro
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If

        'Verificar se existe restrição para os ícones de edição
        If Not istr_Criterion_Owner.Trim.Length = 0 Then
            ' This repeats the lock from Load after every search, so the Id stays locked while an
            ' owner criterion is set.
            Txt_Id.Enabled = False 'Bloquear a alteração do Id
        End If

        'Ativar o procedimento de pesquisa vinculando o evento
        ibln_control_search = True
    End Sub
#End Region
#End Region
End Class
