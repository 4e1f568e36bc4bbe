Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Rel.mod_Impressao

''' <summary>
''' This is the maintenance form for jumper types of network segments. Its table and view names are
''' derived from the form's own Name.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Jumper_Segmento
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' This has two uses. At startup it holds the Id passed by the caller. Afterwards it holds the
    ''' code last loaded or focused, which Txt_Id_LostFocus compares against to avoid searching the
    ''' same record again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' This flag is off while shortcuts, button clicks and searches run. It keeps the focus events
    ''' of the text boxes from reloading data or reselecting text halfway through those operations.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    Private istr_Method_Exclude_Form_List As String = String.Empty 'Métodos para excluir o formulário de listagem, tal método deve ficar no formulário filho da classe.
    Private istr_Table_Name As String = String.Empty 'Propriedade do tipo String
    Private istr_View_Name As String = String.Empty 'Propriedade do tipo String
    ''' <summary>
    ''' This is filled only by Initialize_Controls, called in the constructor, with the field controls
    ''' of the view, or of the table when no view exists.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    ''' <summary>
    ''' The table name comes from the form's Name through Normalize_Table_Name, wrapped in
    ''' backticks. The view name is the same name with "vw_" in front. For example, "`abc`" gives
    ''' "`vw_abc`". Renaming the form changes both.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' Esta chamada de método é exigida pelo Windows Form Designer.
        InitializeComponent()
        ' Adicione qualquer inicialização após a chamada InitializeComponent().

        'Obtêm o nome do formulário pela propriedade Name, e o coloca em istr_Table_Name
        'Utilizado para não precisar escrever todo o controle varrer pela tabela
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"

        'Preenchendo o nome da view que está associada a tabela, faço assim pois o nome do formulário é o mesmo nome
        'da tabela no banco de dadosm, então fica a critério do programador os nomes associados.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        'Verifico se a View existe no banco de dados
        'Caso contrario, o nome da view receberá vazio
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name) Then
            ' When the name is empty, Initialize_Controls and Localizar fall back to the table
            ' name.
            istr_View_Name = String.Empty
        End If

        'Verificando se o formulário foi chamado com parâmetros.
        If Not IsNothing(Parameters_Forms) Then
            'Capiturando o nome do formulário que está excluido a atual.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            'Capiturando o proprietário do critério por parentesco.
            'Mãe passa para fila informações para o(s) proprietário(s) que são filhos do formulário.
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            'Verificando se existe parâmetro de entrada.
            If Parameters_Forms.Id > 0 Then
                'Capiturando o código.
                idbl_Ctrl_Ids = Parameters_Forms.Id
                'Inicializando o critério nas barrar de opções
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Inicializa controles importantes para o formulário, na thread da tela, antes do Load.
        ' This call has to come after the view check above, because Initialize_Controls reads
        ' istr_View_Name.
        Call Initialize_Controls()
    End Sub

    ''' <summary>
    ''' Backticks are stripped here because the plain name is passed to Get_Fields_Control. The view
    ''' is preferred whenever it exists.
    ''' </summary>
    Private Sub Initialize_Controls()
        'Inicializando todos os controles do tipo TextBox
        Me.ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))
    End Sub

    ''' <summary>
    ''' When the owner's name contains CO_Form_List_Prefix, the form is centred on the owner and
    ''' moved 30 pixels down. When an owner criterion is set, the toolbar default rule is skipped
    ''' and the code field is locked. A positive Id from the caller is loaded with
    ''' CO_Navigate_Broad.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Jumper_Segmento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Me.Owner Is Nothing Then
            'Assume icone do formulário PAI.
            Me.Icon = Me.Owner.Icon
            'Obrigatório, o nome do formulário deve conter _Frm_Form_List para que a regra seja aplicada.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                'Centralizando o formulário de manutenção no formulário proprietários, pois tal formulário serve somente para editar os dados.
                Call Center_Form_By_Owner(Me, Me.Owner)
                'Mover o formulário para posição inferior, facilitando a visualização do formulário de listagem.
                Me.Top = Me.Top + 30
            End If
        End If

        'Verificando se o formulário possui o controle de critério pela classe que instanciou.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'Padrão que indica que o formulário está pronto para digitar um novo registro.
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            'Bloqueando controle de edição do código, pois o mesmo deve ser automático pelo critério de propretário.
            Txt_Id.Enabled = False
        End If

        'Verifica se tem parâmetro de chamada
        If idbl_Ctrl_Ids > 0 Then
            'Realiza pesquisa pelo parâmetro de entrada.
            Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    ''' <summary>
    ''' Dispose is called here directly once the owner has been brought back to the front.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Jumper_Segmento_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Owner Is Nothing Then
            'Descongela a tela de principal.
            Me.Owner.BringToFront()
        End If
        'Liberando recursos.
        Call Me.Dispose()
    End Sub

    ''' <summary>
    ''' CallByName binds late. The owner must expose a public method with the name in
    ''' istr_Method_Exclude_Form_List that accepts this form, or the call fails at run time. Nothing
    ''' is called without an owner or when that name is blank.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Jumper_Segmento_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        'Verificando se foi instanciado.
        If Not Me.Owner Is Nothing Then
            'Verifica se o formulário de lista do catálogo excluiu o formulário que foi instaciado para cadastrar.
            'Assim, informo que o formulário de lista é responsável pela manutenção do formulário em questão.
            'Em outras palavras, o formulário atual, se chamado por um proprietário, deve ser excluido somente por ele, fica fácil administrar 
            'dentro do proprietário.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                'Chamo o método de excluir o formulário de cadastro.
                Call CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    'Responsável por receber os eventos caso eles não sejam tratados pelo próprios controles.
    'Atenção: Os controles devem ter a propriedade Key.Preview = True.
    Private Sub Frm_Cadastro_Tipo_Jumper_Segmento_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        'Verificando se está usando a tecla CTRL
        If e.Control Then
            'Verifica se não está usando a tecla ALT e SHIFT combinada.
            If Not e.Alt Then
                ' Ctrl plus an arrow key steps through records only when Alt and Shift are both
                ' up. A button that is disabled ignores the key.
                If Not e.Shift Then
                    Select Case e.KeyCode
                        Case Keys.Up
                            'Evita que o evento KeyPress do controle que está com o foco seja executado.
                            e.SuppressKeyPress = True
                            'Verificando se o botão de primeiro está ativo.
                            If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                                'Executo o evendo de click do botão primeiro.
                                Call Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                            End If
                        Case Keys.Left
                            'Evita que o evento KeyPress do controle que está com o foco seja executado.
                            e.SuppressKeyPress = True
                            'Verificando se o botão de anterior está ativo
                            If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                                'Executo o evento de click do botão anterior.
                                Call Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                            End If
                        Case Keys.Right
                            'Evita que o evento KeyPress do controle que está com o foco seja executado.
                            e.SuppressKeyPress = True
                            'Verificando se o botão de próximo está ativo.
                            If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                                'Executo o evento click do botão de próximo.
                                Call Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                            End If
                        Case Keys.Down
                            'Evita que o evento KeyPress do controle que está com o foco seja executado.
                            e.SuppressKeyPress = True
                            'Verificando se o botão de último está ativo.
                            If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                                'Executo o evento click do botão de último.
                                Call Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                            End If
                        ' Ctrl+F3 is handled here on key up. Plain F3 is handled in the form's
                        ' KeyDown.
                        Case Keys.F3
                            e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                    End Select
                End If
            End If
        End If
    End Sub

    'Responsável por receber os eventos caso eles não sejam tratados pelo próprios controles.
    'Atenção: Os controles devem ter a propriedade Key.Preview = True.
    Private Sub Frm_Cadastro_Tipo_Jumper_Segmento_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        'CTRL é associado as teclas:
        'A  N   S  E   L   I  B   P   F
        '   C   D  G   H   M  O

        'Com tecla ALT pressionada não deve trabalhar em nada.

        'Verificar se foi precionado a tecla CTRL
        If e.Control Then 'Foi usado a tecla CRTL
            'Desativando a pesquisa, pois as teclas de atalho podem disparar e recuperar dados no TextBox
            ibln_control_search = False

            ' The flag is turned off before any button is clicked and turned back on after the
            ' Select, so each shortcut runs with search disabled.
            Select Case e.KeyCode
                Case Keys.A 'Selecinar todos os textos dos campos
                    'FEITO PELO APLICATIVO
                    e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                Case Keys.N
                    e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I 'IMPRIMIR
                    e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B 'Backup do banco de dados.
                    e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                Case Keys.P 'Define o registro padrão.
                    e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                ' Ctrl+F behaves like Escape. When Fechar is disabled it starts a new record
                ' through Novo instead of closing.
                Case Keys.F
                    e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C 'Não usado
                Case Keys.D 'Não usado
                Case Keys.G 'Não usado
                Case Keys.H 'Não usado
                Case Keys.M 'Não usado
                Case Keys.O 'Não usado
            End Select
            'Ativa a pesquisa novamente.
            ibln_control_search = True
        Else
            'Apenas a tecla ALT combinada, então não faz nada, e retorna o foco do evento para o controle padrão.
            If e.Alt AndAlso Not e.Shift Then

            ElseIf Not e.Alt AndAlso e.Shift Then 'Apenas a tecla SHIFT está combinada.

                'Não usando teclas combinadas CTRL, ALT ou SHIFT
            ElseIf Not e.Control AndAlso Not e.Alt AndAlso Not e.Shift Then
                'Desativando a pesquisa, pois as teclas de atalho podem disparar e recuperar dados no TextBox
                ibln_control_search = False
                'Verificando as teclas um à uma, lembrando que não está usando combinação delas.
                Select Case e.KeyCode
                    Case Keys.F2 'Botão Novo
                        e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3 'Botão Localizar
                        e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Keys.F5 'Não criado.
                        e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                    Case Keys.F6 'Botão Salvar
                        e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7 'Botão Imprimir
                        e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8 'Botão Excluir
                        e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F10 'Botão Padrão
                        e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Call Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11 'Não usado
                        e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                    Case Keys.F12 'Não usado
                        e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                    ' When Fechar is disabled, Escape starts a new record, if Novo is available,
                    ' instead of closing the form.
                    Case Keys.Escape
                        e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' Search is switched back on before focus moves. The Txt_Id LostFocus raised
                    ' by SelectNextControl then loads the typed code. With wrap set to False,
                    ' focus stays put on the last tab stop.
                    Case Keys.Enter
                        ibln_control_search = True 'Reativa a pesquisa
                        e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
                        Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4 'Não usando pois é usada outra combinação de teclas.
                    Case Keys.F9 'Não usando pois é usada outra combinação de teclas.

                End Select
                'Ativa a pesquisa novamente
                ibln_control_search = True
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        'Comando para fechar o formulário. 
        Call Close()
    End Sub

    ''' <summary>
    ''' The button text is lowercased and stripped of "&amp;" before it is compared, so "&amp;Novo"
    ''' becomes "novo". When it differs from CO_Rule_New, focus goes to Txt_Sigla; otherwise it goes
    ''' to Txt_Id.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Habilitando opção padrão.
        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)
        'Verificaremos se a ocorrencia foi por apertar CRTL + N ou pelo click no botão de novo.
        If Not sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            'Posicionando o foco caso tenha foco por click
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            'Coloca o foco no campo código, evitando o apagar o conteúdo das outras caixas de texto.
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Save returns 1 when the record was saved and 2 when it matches a deactivated record. Any
        ' other result leaves the toolbar as it is. A code that is not numeric is sent as 0.
        Dim iint_Result_Save As Integer = -1
        'Obtêm o código, se conseguir extrair números o mesmo tem que ser positivo para ser ativado o salvamento.
        Dim idbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        'Realizando a gravação, ou alteração do registro
        iint_Result_Save = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, idbl_Id)
        'Determinado ações em função dos resultados obtidos na gravação da tabela
        If iint_Result_Save = 1 Then 'Registro salvo com sucesso
            'Bloqueando o botão salvar caso o mesmo estiva disponível.
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf iint_Result_Save = 2 Then 'Registro desativado, existe a opção de reativar o registro no momento
            ' Button2 makes No the default, so pressing Enter does not reactivate the record.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", _
                          Default_MessageBox_System, MessageBoxButtons.YesNo, _
                          MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                'Reativando o registro que se encontra desativado.
                If Falcon_Dic.Mod_Query.Save_Reactivate({istr_Table_Name}, idbl_Id) = True Then
                    'Bloqueando o botão salvar caso o mesmo estiva disponível.
                    Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A code that is not numeric is sent as 0. The toolbar rule runs only when Exclude returns
        ' True.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons and picks the action by checking whether the lowercased
    ''' button Name contains each constant, in the order below. Renaming a button can send it to the
    ''' wrong branch or to none.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles _
        Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
        Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
        Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
        Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
        Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        'Obtêm qual objeto invocou o evento
        Dim istr_Sender_Name As String = sender.Name.ToString.ToLower
        'Verificando se foi chamado o botão localizar
        If istr_Sender_Name.Contains(CO_Btn_Manager_Search) Then
            'Chamar a pesquisa.
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf istr_Sender_Name.Contains(CO_Btn_Manager_Next) Then 'Código Próximo
            'Pegando o próximo código seqüencial.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf istr_Sender_Name.Contains(CO_Btn_Manager_Previous) Then 'Código Anterior
            'Pegando o anterior código de registro
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf istr_Sender_Name.Contains(CO_Btn_Manager_First) Then 'Código Primeiro
            'Pesquisando o primeiro registro
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf istr_Sender_Name.Contains(CO_Btn_Manager_Last) Then 'Código Último
            'Pesquisando o último registro.
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If
        istr_Sender_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' A default is set only for a positive numeric code. Zero, blank or text does nothing.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                'Define que o registro é o padrão
                Call Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text))
            End If
        End If
    End Sub

    'Visualiza toda a auditoria.
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        'Chamada por toda a auditoria
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

    'Ao sair do campo que contém código, deve o mesmo se distinto do código atual do registro carregado.
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        ' A search runs only for a positive code that differs from the one captured on focus or on
        ' the last load. Tabbing through without a change does not reload.
        If ibln_control_search Then
            'Verifica se tem numero no textBox.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                'Valida se em branco
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then
                    Call Localizar(sender.Text)
                End If
            Else
                ' A blank code is reset to "0". Other values that are not positive are left as
                ' typed.
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    'Seleciona todo o campo ao receber o foco.
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        ' The code saved here is the baseline that LostFocus compares against.
        If ibln_control_search Then
            'Seleciona todo o conteúdo de Txt_Id.
            sender.SelectAll()
            'Recupera o ID que está no objeto em foco.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        'Aceita somente números e backspace para a mudança.
        Call Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        'Se o botão localizar estiver habilitado e F3 for pressionado o evento de localizar pode ser disparado via atalho
        If e.KeyCode = Keys.F3 Then
            ' With KeyPreview the form's KeyDown runs first, and setting SuppressKeyPress there
            ' also marks a plain F3 as handled. So this branch is reached only when F3 comes with
            ' a modifier the form handler leaves unhandled, such as Ctrl or Shift.
            e.SuppressKeyPress = True 'Evita que o evento KeyPress do controle que está com o foco seja executado.
            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub


    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus 'Botão CTRL + A
        If ibln_control_search Then sender.SelectAll()
    End Sub

    'Formata caso esteja todos em minúsculo ou maiúsculo e fiquem no formato desejado.
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Descricao is reformatted. Sigla is already forced to upper case and two characters
        ' by its CharacterCasing and MaxLength.
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString)
    End Sub

    ''' <summary>
    ''' Search returns -1 when nothing was loaded, 1 when a record was found and 0 when no record
    ''' lies beyond the given code. The toolbar rule runs only for 0 or 1. Search stays off for the
    ''' whole call, so focus changes made inside it do not start another search.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim iint_Result As Integer = -1
        'Desativando a pesquisa, pois as teclas de atalho podem disparar e recuperar dados no TextBox
        ibln_control_search = False
        'Parametros da pesquisa
        'Objeto txt_Controle que receber a informação
        iint_Result = Search(Me, Me.ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), _
                              Id, istr_Criterion_Owner, Navigate_Type)
        'Verificando se houve resultado.
        If iint_Result > -1 Then
            'Verificando se é campo encontrado.
            If iint_Result = 1 Then
                'Repondo o valor encontrado para comparar.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.text), Txt_Id.text, 0)
            ElseIf iint_Result = 0 Then 'campo maior não existe
                'verificando se o foco está habilitado.
                If Txt_Id.Enabled Then
                    'Define o código 0(zero) para informar que não existe registro maior.
                    '0(Zero) por que existe uma regra que verifica se existe um número maior que zero.
                    Txt_Id.Text = 0
                    'Garantindo que o foco já estará posicionado no ID.
                    Txt_Id.Focus()
                End If

            End If
            'Habilitando obcão localizar.
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If
        'Verificando se o ítens foi instanciado por algum proprietário.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            ' This runs after every search, whatever the result, so the code stays locked while an
            ' owner criterion is set.
            Txt_Id.Enabled = False
        End If
        'Ativa a pesquisa novamente
        ibln_control_search = True
    End Sub

End Class
