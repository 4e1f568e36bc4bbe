''' <summary>
''' Permite Incluir, Excluir, Localizar, Navegar, Alterar Dados dos Tipos de Barramento.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Barramento

    ''' <summary>
    ''' Armazena o Critério em uma determinada String. No Carregamento do Formulário o mesmo é analisado como parâmetro. Usado pelo Desenvolvedor.
    ''' </summary>
    ''' <remarks></remarks>
    Private istr_Criterion_Owner As String = String.Empty

    ''' <summary>
    ''' Guarda o Id que está Sendo Manipulado. Usado para verificar se o mesmo foi Alterado. Usado pelo Desenvolvedor.
    ''' </summary>
    ''' <remarks></remarks>
    Private idbl_Ctrl_Ids As Double = 0

    ''' <summary>
    ''' Serve para Inibir o Campo que Está Sendo Tratado Atualmente. Usado pelo Desenvolvedor.
    ''' </summary>
    ''' <remarks></remarks>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Armazena o Nome do Método que será usado para Excluir Este Formulário de uma Lista. Usado pelo Desenvolvedor.
    ''' </summary>
    ''' <remarks>Geralmente este Procedimento encontra-se no Formulário de Controle de Formulários (Instâncias de Todos os Formulários existentes).</remarks>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Armazena o Nome da Tabela. Usado pelo Desenvolvedor.
    ''' </summary>
    ''' <remarks></remarks>
    Private istr_Table_Name As String = String.Empty

    ''' <summary>
    ''' Armazena o Nome da View Básica da Tabela. Usado pelo Desenvolvedor.
    ''' </summary>
    ''' <remarks>Este nome tem o prefixo vw_. Geralmente ela é utilizada para as Consultas dos Relatórios, Gráficos e Gerenciamento de Tela.</remarks>
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Armazena os Controles Referentes aos Campos da Tabela. Usado pelo Desenvolvedor.
    ''' </summary>
    ''' <remarks></remarks>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    ''' <summary>
    ''' Inicializa os Componentes do Formulário e Define os Parâmetros que Serão Recebidos. Usado pelo Desenvolvedor.
    ''' </summary>
    ''' <param name="Parameters_Forms">Parâmetros enviados Através da Classe Falcon_Dic.Clas_Forms.Call_Forms().</param>
    ''' <remarks></remarks>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Define o Nome da Tabela.
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"

        ' Define o Nome da View Básica do Sistema.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' When the view does not exist the name is emptied, and Initialize_Controls and Localizar
        ' then fall back to the table name.
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        ' Define os Parâmetros Recebidos.
        If IsNothing(Parameters_Forms) = False Then
            ' Nothing becomes an empty string, so the later Trim calls on these fields never see
            ' Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Com Critério ou Id (Normalmente o Id é Informado quando estamos acessando a partir de uma Lista).
            If Parameters_Forms.Id > 0 Then
                ' A positive Id is kept so Load can open the form on that record. Zero or a
                ' negative Id opens it blank.
                idbl_Ctrl_Ids = Parameters_Forms.Id

                ' Configura os ToolBars.
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Inicializa os Controles de Campos do Formulário Para o Pesquisador de Tabelas.
        ' Runs on the UI thread, so ICtrl_Fields_Control_Search is set before the constructor
        ' returns and before Load calls Localizar.
        Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Inicializa os Controles de Campos do Formulário Para o Pesquisador de Tabelas. Usado pelo Desenvolvedor.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Initialize_Controls()
        ' Backticks are stripped for this call, whereas Localizar passes the quoted names.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Barramento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Definir ícones para os Formulários Filhos.
        If IsNothing(Me.Owner) = False Then
            Me.Icon = Me.Owner.Icon

            ' Configura a Tela como MDI Filho.
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) = True Then
                ' Only owners whose name contains the form-list prefix get centering, and the
                ' extra 30 pixels move the form below the owner's centre.
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If

        End If

        ' Somente Quando Não Está com Critério.
        If istr_Criterion_Owner.Trim().Length = 0 Then
            ' Without a criterion the default button rule is applied here. With one, the rule is
            ' skipped and the code field is locked.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Realiza a Busca de Acordo com os Parâmetros Recebidos.
        If idbl_Ctrl_Ids > 0 Then
            ' The broad navigation type is used only for an Id received in the constructor.
            Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Barramento_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        ' Traz o Owner para a frente e libera o conteúdo do formulário da memória.
        If IsNothing(Me.Owner) = False Then
            ' The owner is brought forward before this form releases its resources.
            Me.Owner.BringToFront()
        End If

        MyBase.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Barramento_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If IsNothing(Me.Owner) = False Then

            ' Remove o Form da Lista (Se Existir).
            If istr_Method_Exclude_Form_List.Trim().Length > 0 Then
                ' Late-bound call to the owner method named by the caller, passing this form. A
                ' name the owner lacks raises an error only at close time.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If

        End If

    End Sub

    ''' <summary>
    ''' KeyPreview is on, so these shortcuts reach the form before the focused control. Only Ctrl
    ''' without Alt or Shift is handled, and each button is clicked only while enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Barramento_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        If e.Control Then
            If e.Alt = False Then
                If e.Shift = False Then
                    Select Case e.KeyCode
                        Case Keys.Up
                            ' Consulta o Primeiro Registro.
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then
                                Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                            End If
                        Case Keys.Left
                            ' Recupera Registro Anterior.
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then
                                Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                            End If
                        Case Keys.Right
                            ' Recupera Próximo Registro.
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then
                                Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                            End If
                        Case Keys.Down
                            ' Consulta o Último Registro.
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then
                                Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                            End If
                        ' Ctrl+F3 is handled here on key up, because the Ctrl branch of KeyDown
                        ' has no F3 case.
                        Case Keys.F3
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                    End Select
                End If
            End If
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Barramento_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.Control Then
            ' Cleared while a Ctrl shortcut runs, so focus changes caused by the triggered button
            ' neither start a Txt_Id lookup nor select field text. It is restored after the
            ' Select.
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A, Ctrl+B, F5, F11 and F12 only swallow the key, and no action follows.
                Case Keys.A
                    ' Selecionar Tudo.
                    e.SuppressKeyPress = True

                Case Keys.N
                    ' Inserir Novo.
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.S
                    ' Salvar Cadastro.
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.E
                    ' Excluir Cadastro.
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.L
                    ' Localizar.
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I
                    ' Imprimir/Exportar Para Outros Formatos.
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.B
                    ' Auditoria.
                    e.SuppressKeyPress = True


                Case Keys.P
                    ' Definir como Padrão.
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If


                Case Keys.F
                    ' Fechar.
                    e.SuppressKeyPress = True

                    ' While Fechar is disabled, this shortcut acts as Novo instead of closing.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        ' Definir Novo Registro (Vai Ativa o Botão Novo Registro, Fechar, Salvar e o Localizar).
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        ' Fechar.
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                Case Keys.C
                    ' Copiar.

                Case Keys.D
                    ' Recortar.

                Case Keys.G
                    ' Colar.

                Case Keys.H
                    'Sub Tray.

                Case Keys.M
                    ' Maximizar/Minimizar.

                Case Keys.O
                    ' Menu.

            End Select

            ibln_control_search = True

        Else

            If e.Alt = False Then
                If e.Shift = False Then
                    ibln_control_search = False

                    Select Case e.KeyCode
                        Case Keys.F2
                            ' Inserir Novo.
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If

                        Case Keys.F3
                            ' Localizar.
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If

                        Case Keys.F5
                            ' Atualizar.
                            e.SuppressKeyPress = True

                        Case Keys.F6
                            ' Salvar.
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                            End If

                        Case Keys.F7
                            ' Imprimir/Exportar Para Outros Formatos.
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                            End If

                        Case Keys.F8
                            ' Excluir.
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                            End If

                        Case Keys.F10
                            ' Definir como Padrão.
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                            End If

                        Case Keys.F11
                            ' Incluir.
                            e.SuppressKeyPress = True

                        Case Keys.F12
                            ' Auditoria.
                            e.SuppressKeyPress = True

                        Case Keys.Escape
                            ' Fechar/Inserir Novo.
                            e.SuppressKeyPress = True

                            ' As with Ctrl+F, Escape acts as Novo while Fechar is disabled.
                            If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                                ' Definir Novo Registro (Vai Ativa o Botão Novo Registro, Fechar, Salvar e o Localizar).
                                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                    Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                End If
                            Else
                                ' Fechar.
                                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                            End If

                        Case Keys.Enter
                            ' The flag is set back before focus moves, so leaving Txt_Id with
                            ' Enter runs the lookup in its LostFocus handler. The other keys keep
                            ' it off, so focus changes caused by PerformClick do not start one.
                            ibln_control_search = True
                            e.SuppressKeyPress = True
                            SelectNextControl(ActiveControl, True, True, True, False)

                        Case Keys.F4
                            ' Mostra Histórico de Movimentação da Tela.

                        Case Keys.F9
                            ' Definir parâmetros gerais.

                    End Select
                    ibln_control_search = True
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The rule runs first and the button text is read afterwards. The comparison lowercases
        ' and drops the mnemonic, so "&Novo" compares as "novo". If it differs from CO_Rule_New,
        ' focus goes to Txt_Sigla; otherwise it goes to Txt_Id.
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' Se o Texto do Botão For Diferente da Regra de Novo.
        If sender.Text.ToString().ToLower().Replace("&", "") <> Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Sigla.Enabled = True Then
                Txt_Sigla.Focus()
            End If
        Else
            If Txt_Id.Enabled = True Then
                Txt_Id.Focus()
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_save As Integer = -1
        ' A non-numeric code is saved as 0.
        Dim ldbl_id_locate As Double = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)

        lint_save = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, ldbl_id_locate, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' Result 1 resets the buttons. Result 2 means the record exists but is deactivated, and
        ' reactivation is offered with No as the default. Any other result leaves the buttons
        ' unchanged.
        If lint_save = 1 Then
            ' Não Linka o Id do Último Registro.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_save = 2 Then
            ' Perguntar se Gostaria de Reativar o Registro.
            If MessageBox.Show("Este registro está desativado." & ControlChars.NewLine & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Não Linka o Id do Último Registro.
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, ldbl_id_locate, "", "") Then
                    ' The buttons are reset only when reactivation reports success.
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' A non-numeric code is passed as 0, and the buttons are reset only when the delete
        ' reports success.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), "", "", True) Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' Routing depends on the lowercased control name containing one of the CO_Btn_Manager
        ' constants, so renaming a button changes what it does, and the first matching branch
        ' wins. When the code is not numeric, Anterior falls back to 1 and Próximo to 0.
        Dim lstr_name_sender As String = sender.Name.ToString().ToLower()

        If lstr_name_sender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            ' Realiza a Busca Simplificada.
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_name_sender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Próximo.
            Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf lstr_name_sender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' Anterior.
            Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf lstr_name_sender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' Primeiro.
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf lstr_name_sender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            ' Ultimo.
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If

        lstr_name_sender = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric code above zero can become the default; otherwise the click does nothing.
        If IsNumeric(Txt_Id.Text) Then
            ' Define Para Quando o Usuário Entrar no Cadastro o Registro com o Ctrl_Id Padrão Será Carregado.
            If CDbl(Txt_Id.Text) > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' The audit opens with code 0 when the field is not numeric.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), "")
    End Sub

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' Only a positive numeric code starts a lookup. Blank text is reset to "0", and zero
            ' or other text is left as typed. The lookup runs only when the code differs from the
            ' one captured in GotFocus: focusing "5", typing "7" and leaving calls Localizar(7),
            ' while leaving "5" unchanged does nothing.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' Provavelmente Será Clicado no Botão de Gerência de Registros (Localizar).
                If idbl_Ctrl_Ids <> sender.text Then
                    Localizar(sender.Text, "")
                End If
            ElseIf sender.Text.ToString().Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the code on entry so LostFocus can tell whether it changed.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Text is selected on entry only outside shortcut handling and searches.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Descricao is reformatted on leave. Sigla is already upper-cased by its CharacterCasing
    ''' and limited to two characters.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString(), False)
        End If
    End Sub

    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim lint_locate As Integer = -1


        ' The focus handlers are inhibited while Search fills the fields. The flag is turned back
        ' on at the end whatever the result.
        ibln_control_search = False

        ' Realiza a Consulta.
        lint_locate = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' Any result below zero is treated as a failed query, and the record buttons are left as
        ' they were. A result of 1 means found and 0 means not found.
        If lint_locate > -1 Then
            ' Foi Possível Realizar a Consulta.
            If lint_locate = 1 Then
                ' Encontrou Registro.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf lint_locate = 0 Then
                ' Registro Não Localizado.
                If Txt_Id.Enabled = True Then
                    ' When nothing is found, the code is cleared to "0" and refocused only if
                    ' Txt_Id is enabled. With a criterion it stays disabled and keeps its text.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            ' Ativa  Botão_Localizar.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Inibe Para o Id Quando Estiver com Critério.
        If istr_Criterion_Owner.Trim().Length > 0 Then
            ' Applied after every search whatever the result, so the code field stays locked while
            ' a criterion is active.
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True

    End Sub

End Class
