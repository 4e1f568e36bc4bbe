Imports Falcon_Dic.Clas_Forms

''' <summary>
''' Data-entry form for transformer types. The table name comes from the form's own name, so
''' renaming the form changes the table this screen reads and writes.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Transformador
    '***
    '*** Variáveis internas
    '***
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id last loaded or captured when Txt_Id gained focus. Txt_Id_LostFocus compares against it so
    ''' that leaving the field with an unchanged id does not query again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' False while shortcut keys or Localizar run, so the focus events they trigger neither start a
    ''' search nor select or reformat text. Every path that clears it sets it back to True.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner that is invoked late-bound on closing, with this form as its
    ''' only argument. Empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Wrapped in backticks. The view name and every query call reuse it in that form.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Left empty when the view does not exist. Search then falls back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled by Initialize_Controls from the view when there is one, otherwise from the table.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
    '***
    '*** Métodos construtores
    '***
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        'Inicializa os componentes
        InitializeComponent()
        'Recupera o nome na tabela no banco de dados
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        'Nome da view da tabela
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        'Verifica a existência da view na base
        If (Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "")) Then istr_View_Name = String.Empty

        'Verifica se algum parâmetro foi passado
        If Not IsNothing(Parameters_Forms) Then

            'O ID passado na criação do formulário, somente será considerado quando estiver passando
            'como parâmetro o proprietário, verificando se existe a permissão de aberturade formulário(s)
            'filhos. A atribuição do ID passado pelo parâmetro é uma forma de exibir no formulário filho,
            'um determinado ID do cadastro, sem ficar navegando pela aplicação. 

            'Nome do formulários a serem excluidos pelo da varredura da pilha de formulários, utilizado no método
            'de gerenciamento de foms.formclosing. Caso o nome do formulário, atribuido pelo chamador, seja encontrado
            'na pilha de formulários, o mesmo NÃO será fechado e retornarão para o proprietário.
            istr_Method_Exclude_Form_List = CStr(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List))

            'Critério passado pelo proprietário no momento da criação dos parâmetros de entrada.
            'Utilizado no desenvolvimento da cláusula WHERE, quando na execução do método pesquisar
            'na clausula FROM encontrar as tabelas com o mesmo nome do formulário em que o mesmo é
            'executada.
            istr_Criterion_Owner = CStr(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))

            'Critério passado que apenas será considerado caso o seu valor seja superior a 0 (zero)
            If (Parameters_Forms.Id > 0) Then
                'Identificador a ser utilizado no evento de recuperação dos dados
                idbl_Ctrl_Ids = Parameters_Forms.Id
                'Inicializa os botões
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Inicializa os campos a serem pesquisados, no vetor de controles
        ' The field array is filled before the constructor returns, so ICtrl_Fields_Control_Search
        ' is set when Load calls Localizar.
        Initialize_Controls()
    End Sub
    '***
    ' *** Inicializar os controles de pesquisa e reserva
    ' **
    Private Sub Initialize_Controls()

        'Localiza os campos a serem pesquisados na tabela
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me,
                                                                                 IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
    '***
    '*** Eventos de inicialização/saída
    '***
    Private Sub Frm_Cadastro_Tipo_Transformador_Load(sender As Object, e As EventArgs) Handles Me.Load

        'Verifica a existência do proprietário
        If (Me.Owner IsNot Nothing) Then

            'Iguala os icones
            Me.Icon = Me.Owner.Icon

            'Verifica se o nome do formulário criador possui o sufixo para ser centralizado
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                'Centraliza o formulário
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)

                'Incrementa a altura do formulário de pesquisa
                Me.Top += 30
            End If
        End If

        ' Without an owner criterion the toolbar gets its default layout. With one, the Id is
        ' locked so the user stays on records within the owner's criterion.
        If (istr_Criterion_Owner.Trim.Length = 0) Then
            'Ajusta os botões da barra de tarefas
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            'DESABILITA o campo que possui ID, caso o parâmetro criterion_owner esteja preenchido.
            Txt_Id.Enabled = False
        End If

        'Executa o método de pesquisa
        If (idbl_Ctrl_Ids > 0) Then
            ' Only an id above zero passed by the owner triggers a load on opening.
            Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub
    ''' <summary>
    ''' The form disposes itself here, so it cannot be shown again after closing.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Transformador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        'Verifica a existência de proprietário
        If (Me.Owner IsNot Nothing) Then
            'Garante que o proprietario venha para frente
            Me.Owner.BringToFront()
        End If

        'Garante que todos os recursos sejam limpos
        Me.Dispose()

    End Sub
    ''' <summary>
    ''' CallByName resolves the member at run time. A name the owner lacks, or a method with another
    ''' signature, fails only when the form closes.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Transformador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        'Verifica se o proprietário existe
        If (Me.Owner IsNot Nothing) AndAlso (istr_Method_Exclude_Form_List.Trim.Length > 0) Then
            'Se o mesmo existir, o formulário de consulta não será desativado, mas o mesmo retornará
            'para o proprietário. Sendo que o método de pesquisa do proprietário será utilizado para
            'a atribuição da reserva.
            CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, {Me})
        End If
    End Sub
    '***
    '*** Eventos de pressionamento de teclas
    '***
    Private Sub Frm_Cadastro_Tipo_Transformador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        'Navegação por teclas de seta
        If (e.Control) Then
            ' Ctrl plus an arrow key browses records only when neither Alt nor Shift is held. It
            ' runs on KeyUp, whereas the other shortcuts run on KeyDown.
            If (Not e.Alt AndAlso Not e.Shift) Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled) Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Anterior.Enabled) Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Proximo.Enabled) Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled) Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible) Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' KeyPreview is on, so these shortcuts fire before the focused control sees the key.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Transformador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If (e.Control) Then
            ' Cleared so that focus changes caused by the clicked button do not start an Id
            ' search. It is restored after the Select.
            ibln_control_search = False
            '**
            '** Teclas de funções executadas com o Control pressionado
            '**
            Select Case e.KeyCode
                ' Swallowed with no action.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible) Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible) Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible) Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    ' Both operands are plain Boolean properties, so And here behaves like
                    ' AndAlso.
                    If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible) Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible) Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible) Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                Case Keys.P
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible) Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F mirrors Escape. When Fechar is disabled, the key falls back to Novo
                ' instead of closing.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If (Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled) Then
                        If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible) Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys do nothing and are not suppressed, so the focused control still
                ' receives them.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            ' Function keys act only without Alt or Shift. Modified function keys pass through
            ' untouched.
            If (Not e.Alt AndAlso Not e.Shift) Then
                ibln_control_search = False
                '**
                '** Teclas de aceleração operacional, que por uma determinada funcionalidades,
                '** ou atividade, são inibidas pelo controle.
                '**
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible) Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible) Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    ' F5, F11 and F12 are swallowed with no action.
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible) Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible) Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible) Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible) Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If (Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled) Then
                            If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible) Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is set back to True before moving focus, so leaving Txt_Id with
                    ' Enter runs its LostFocus search. No other key in this block does that.
                    Case Keys.Enter
                        'Por padrão é assumido que a pesquisa deve ser ativada
                        ibln_control_search = True
                        'Utiliza o enter como seletor do próximo controle e desliga o bip característico do keyDown
                        e.SuppressKeyPress = True
                        SelectNextControl(Me.ActiveControl, True, True, True, False)
                    ' F4 and F9 are neither handled nor suppressed.
                    Case Keys.F4
                    Case Keys.F9
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub
    '***
    '*** Eventos extras do formulário
    '***
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        'Fecha o formulário
        Close()
    End Sub
    '***
    '*** Eventos da barra de tarefas
    '***
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Ajusta os botões da barra de tarefas
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        'Coloca o foco no primeiro item novo
        If (Not sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New) Then
            ' The button text is compared after the toolbar rule has run. If it no longer equals
            ' CO_Rule_New, Sigla gets focus, otherwise the Id field does.
            If (Txt_Sigla.Enabled) Then Txt_Sigla.Focus()
        Else
            If (Txt_Id.Enabled) Then Txt_Id.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Save returns 1 when the record was written and 2 when it exists but is deactivated. Any
    ''' other value leaves the toolbar as it is.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_Row_Affected As Integer = -1
        ' A non-numeric Id is saved as 0.
        Dim ldbl_Ctrl_Ids As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        'Verifica se o cadastro já existe
        lint_Row_Affected = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, ldbl_Ctrl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        'Aciona, em caso de positivo, os botões básicos de controle
        If (lint_Row_Affected = 1) Then
            'Ajusta os botões da barra de tarefas
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf (lint_Row_Affected = 2) Then
            ' No is the default button, so pressing Enter does not reactivate the record.
            If (System.Windows.Forms.MessageBox.Show("Este registro está desativado." & vbNewLine &
                                                     "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                                     MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes) Then
                ' The toolbar is only reset when the reactivation succeeds.
                If (Falcon_Dic.Mod_Query.Save_Reactivate({istr_Table_Name}, ldbl_Ctrl_Ids, "", "")) Then
                    'Ajusta os botões da barra de tarefas
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' A non-numeric Id is passed as 0, and the toolbar changes only if Exclude returns True.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        'Chama a exclusão
        If (Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True)) Then
            'Ajusta os botões da barra de tarefas
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub
    ''' <summary>
    ''' One handler serves five buttons and picks the branch by checking whether the lower-cased
    ''' button name contains each constant. Renaming a button changes which branch runs, and the
    ''' order of the checks decides between names that match more than one constant.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim lstr_Button_Name As String = sender.Name.ToString.ToLower

        'Verifica se foi pressionado o botão de pesquisa
        If (lstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search)) Then
            ' The owner criterion is passed on, so the search respects the owner's restriction.
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me,
                                                          Falcon_Dic.Clas_Objetos.CO_Method_Search_Default,
                                                          istr_Table_Name,
                                                          istr_Criterion_Owner,
                                                          "", Nothing, "", SS_All, False, False, False, "")
        ElseIf (lstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next)) Then
            'Localização por meio do status LOCALIZAR(próximo)
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf (lstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous)) Then
            'Localização por meio do status LOCALIZAR(anterior)
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf (lstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First)) Then
            'Localização por meio do status LOCALIZAR(primeiro)
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf (lstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last)) Then
            'Localização por meio do status LOCALIZAR(último)
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If
        'Limpa a variável auxíliar
        lstr_Button_Name = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub
    ''' <summary>
    ''' Only a numeric Id above zero is marked as default. Anything else does nothing and shows no
    ''' message.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        'Verifica se o valor é numérico
        If (IsNumeric(Txt_Id.Text)) Then
            'Verifica se o valor recuperado é maior do que 0 (Zero)
            If (Convert.ToDouble(Txt_Id.Text) > 0) Then
                'Chama a gravação do registro padrão
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click

        ' Opened modally with this form as owner, so this screen waits until the dialog closes.
        Dim oFrm_Cadastro_Cnf_DDA_Dados As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        'Chama a tela para o cadastro do DDA
        oFrm_Cadastro_Cnf_DDA_Dados.ShowDialog(Me)
    End Sub
    '***
    '*** Eventos da barra de situação
    '***
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        'Visualiza os dados de auditoria
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
    End Sub
    '***
    '*** Eventos dos controles do formulário
    '***
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        'Executa a ação de pesquisa
        If (ibln_control_search) Then
            ' IIf evaluates both branches, and the comparison with 0 is late-bound. Text that is
            ' not numeric and not blank is left as typed and triggers no search.
            If (IIf(IsNumeric(sender.Text), sender.Text, 0) > 0) Then
                'Verifica a necessidade de executar a pesquisa
                If (Not idbl_Ctrl_Ids = Convert.ToDouble(sender.text)) Then
                    ' The empty navigation type asks for this exact id, unlike the toolbar
                    ' buttons.
                    Localizar(Convert.ToDouble(sender.Text), "")
                End If
            ElseIf (sender.Text.ToString.Trim.Length = 0) Then
                ' A blank Id is restored to "0", which matches the designer default.
                sender.Text = "0"
            End If
        End If
    End Sub
    ''' <summary>
    ''' The captured id is what LostFocus compares against. Entering and leaving without editing
    ''' therefore does not query.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        'Seleciona todo o campo
        If (ibln_control_search) Then
            'Seleciona todo o campo
            sender.SelectAll()
            'Recupera o ID a ser excluido e/ou pesquisado
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        'Entra apenas valores inteiros
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub
    ''' <summary>
    ''' F3 inside the Id field opens the search directly.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If (e.KeyCode = Keys.F3) Then
            'Desativa o bip
            e.SuppressKeyPress = True

            'Aciona o botão dos controles básicos
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Select-all on entry is skipped while a shortcut or Localizar is moving focus.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If (ibln_control_search) Then sender.SelectAll()
    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Descrição is recased here. Sigla is already forced to upper case by its
        ' CharacterCasing setting.
        If (ibln_control_search) Then sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub
    '***
    '*** Métodos genéricos
    '***
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        ' Search returns -1, 0 or 1. On -1 the toolbar is left untouched. On 0 the Id is reset. On
        ' 1 the loaded id is remembered.
        Dim lint_Row_Affected As Integer = -1

        'Inibe a localização do cadastro
        ibln_control_search = False

        'Procura no banco de dados o valor localizado
        lint_Row_Affected = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        'Verifica se o código identificador foi encontrado
        If (lint_Row_Affected > -1) Then
            If (lint_Row_Affected = 1) Then
                ' The id is read back from the field, because navigation loads a different record
                ' than the one requested.
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf (lint_Row_Affected = 0) Then
                'Verifica se o campo de identificação está habilitado
                If (Txt_Id.Enabled) Then
                    ' Integer 0 becomes the text "0" by implicit conversion. The focus moves while
                    ' the flag is False, so GotFocus neither selects the text nor captures an id.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            'Ajusta os botões da barra de tarefas
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        'Verifica se o critério ID foi passado pelo proprietário
        If (istr_Criterion_Owner.Trim.Length > 0) Then
            'Desativa o campo identificador
            Txt_Id.Enabled = False
        End If

        'Envia um evento recuperar
        ibln_control_search = True

    End Sub
End Class
