Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Tipo_Classe_Exatidao
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Code of the record last loaded or shown when Txt_Id got focus. It is compared on LostFocus
    ''' to avoid repeating a search.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' False while a shortcut or Localizar is running. It silences the focus handlers of Txt_Id and
    ''' Txt_Descricao.
    ''' </summary>
    Dim ibln_control_search As Boolean = True
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    'Tabela a ser relacionada, ao abrir o formulário
    Dim istr_Table_Name As String = String.Empty
    'View com a tabela, ao abrir o formulário
    Dim istr_View_Name As String = String.Empty
    Dim ICtrl_Fields_Control_Search As Windows.Forms.Control() = Nothing

    ''' <summary>
    ''' The table name comes from the form name and is wrapped in backticks. The view name strips
    ''' them and adds a prefix, so a table "`abc`" gives the view "`vw_abc`".
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        ' Chamada necessária para o deisgner.
        InitializeComponent()

        'Adiciona os parâmetros de chamada do formluário
        'Atribui os valores do controle, caso venha de uma pesquisa

        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        'view
        istr_View_Name = "`" & "vw_" & istr_Table_Name.Replace("`", "") & "`"

        'Não tem view não envia
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            ' An empty view name makes Localizar and Initialize_Controls fall back to the table.
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            'Atribuiu o nome do método de exclusão
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            ' Nothing becomes an empty string because later code calls Trim on both fields.
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' A zero or negative Id leaves the form empty on Load. A positive one is opened there
            ' with a broad navigation.
            If Parameters_Forms.Id > 0 Then

                'Atribui o código
                idbl_Ctrl_Ids = Parameters_Forms.Id

                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' Runs on the UI thread, so the field list is ready before Load searches.
        Initialize_Controls()

    End Sub

#Region "Rotinas Auxiliares"

    Private Sub Initialize_Controls()

        ' Builds the searchable field list from the view when it exists, otherwise from the table,
        ' with backticks removed.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

#End Region

#Region "Rotinas de Formulário"

    Private Sub Frm_Cadastro_Tipo_Classe_Exatidao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Caso seja um formulário filho, herda o icone do Pai
        If Not Owner Is Nothing Then

            Me.Icon = Owner.Icon

            'Dá um toque, para o formulário ter um design asceder
            If Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then

                ' Only when the owner is a list form is this form centred on it. It is then
                ' shifted 30 pixels down.
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)

                Me.Top = Me.Top + 30

            End If

        End If

        'Define os botões padrão, ao menos que exista um critério origem
        If istr_Criterion_Owner.Trim.Length = 0 Then

            'Só o botões rodapé será visível
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        Else

            ' Under an owner criterion the code cannot be typed. Records are reached only by
            ' search or navigation.
            Txt_Id.Enabled = False

        End If

        'Abre o cadastro, caso congtenha um parâmetro de chamda
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)

    End Sub

    ''' <summary>
    ''' The owner is brought to the front before this form is disposed.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Classe_Exatidao_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        'Traz o owner de volta para frente
        If Not Owner Is Nothing Then Owner.BringToFront()

        'Libera da Memória o Formulário Pesquisado
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Late-bound call to the owner method named by the caller, passing this form. It runs here,
    ''' before FormClosed disposes the form, and only when both an owner and a method name exist.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Classe_Exatidao_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing


        'Verifica se foi enviado um nome para ser chamado, declarado no owner (Lista)
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then

            'Chama um método do Owner, para reaizar um processamento, ao ser encerrado
            CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)

        End If

    End Sub

    ''' <summary>
    ''' Navigation with Ctrl and the arrows, and Ctrl+F3, are handled on key up. The form receives
    ''' them because KeyPreview is on.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Classe_Exatidao_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        If e.Control Then

            'Apenas Control
            If Not e.Alt AndAlso Not e.Shift Then

                Select Case e.KeyCode

                    Case Keys.Up
                        e.SuppressKeyPress = True
                        'Trata posicionar no primeiro item
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    Case Keys.Left
                        e.SuppressKeyPress = True
                        'Trata voltar um registro
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                    Case Keys.Right
                        e.SuppressKeyPress = True
                        'Trata avançar um registro
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    Case Keys.Down
                        e.SuppressKeyPress = True
                        'Trata posicionar no último item
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    Case Keys.F3

                        e.SuppressKeyPress = True
                        'Trata disparar o botão localizar
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select

            End If

        End If

    End Sub

    ''' <summary>
    ''' The flag is cleared around every shortcut so that focus moves caused by PerformClick do not
    ''' run the Txt_Id LostFocus search a second time. It is set back to True at the end of each
    ''' branch.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Classe_Exatidao_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.Control Then

            '* atalhos já usados fora do indentificados no ferramenta de barra
            ibln_control_search = False

            Select Case e.KeyCode

                ' Reserved combination: it is suppressed so it does not reach the focused control.
                Case Keys.A
                    e.SuppressKeyPress = True

                Case Keys.N
                    e.SuppressKeyPress = True

                    'Enviar para o método do botão novo
                    'Trata novo cadastro
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S
                    e.SuppressKeyPress = True

                    'Enviar para o método do botão salvar
                    'Trata salvar
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E
                    e.SuppressKeyPress = True
                    'Enviar para o método do botão excluir
                    'Excluir
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L
                    e.SuppressKeyPress = True
                    'Enviar para o método do botão localizar
                    'Atribui o foco no botão pesquisa
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I
                    e.SuppressKeyPress = True
                    'Enviar para o método do botão imprimir
                    'Chama o método de impressão do cadastro
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.P
                    e.SuppressKeyPress = True
                    'Enviar para o método do botão padrão
                    'Atribui como padrão o registro
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                ' While Fechar is disabled this acts as Novo instead of closing the form.
                Case Keys.F
                    e.SuppressKeyPress = True
                    'Trata do botão fechar

                    'Enviar para o método do botão fechar, caso não exista novo
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' Listed without suppressing, so these combinations still reach the focused
                ' control.
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select

            ibln_control_search = True

        Else

            'Não usa com Alt e não usa com Shift
            If Not e.Alt AndAlso Not e.Shift Then

                ibln_control_search = False

                'Atalhos captuados pela Barra
                Select Case e.KeyCode

                    Case Keys.F2
                        e.SuppressKeyPress = True
                        'Enviar para o método do botão novo
                        'Trata novo cadastro
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3
                        e.SuppressKeyPress = True
                        'Enviar para o método do botão localizar
                        'Atribui o foco no botão pesquisa
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    Case Keys.F5
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        e.SuppressKeyPress = True
                        'Enviar para o método do botão salvar
                        'Trata salvar
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    Case Keys.F7
                        e.SuppressKeyPress = True
                        'Enviar para o método do botão imprimir
                        'Chama o método de impressão do cadastro
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Keys.F8
                        e.SuppressKeyPress = True
                        'Enviar para o método do botão excluir
                        'Exclui registro
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F10
                        e.SuppressKeyPress = True
                        'Enviar para o método do botão padrão
                        'Trata atribui o registro padrão
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    Case Keys.F11
                        e.SuppressKeyPress = True

                    Case Keys.F12
                        e.SuppressKeyPress = True


                    ' Same rule as Ctrl+F: with Fechar disabled, Escape triggers Novo instead of
                    ' closing.
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        'Enviar para o método do botão fechar, caso não exista novo
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' Enter is the one key that turns the flag back on before moving focus.
                    ' Leaving Txt_Id with Enter therefore runs the LostFocus search for the typed
                    ' code.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        'Pular para o próximo controle
                        SelectNextControl(Me.ActiveControl, True, True, True, False)

                    Case Keys.F4

                    Case Keys.F9

                End Select

                ibln_control_search = True

            End If
        End If

    End Sub

#End Region

#Region "Rotinas da Barra de Ferramentas"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        'Fecha o cadastro
        Close()

    End Sub

    ''' <summary>
    ''' The button text is lowercased with "&amp;" removed before comparing, so "&amp;Novo" becomes
    ''' "novo".
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        'Desabilita todos botões
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        'Inicializa os controles para um novo registro, desativa os campos, habilita o salvar, novo e localizar
        If sender.Text.ToString.ToLower.Replace("&", "") <> Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            'localizar
            'Desable por causa a tecla enter, na ação bidingsource move à frente
            If Txt_Descricao.Enabled Then Txt_Descricao.Focus()

        Else
            'novo
            'Foco sempre no primeiro campo editável
            'Secundários estados não serão tratados

            If Txt_Id.Enabled Then Txt_Id.Focus()

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        'Rotina de slavar registro
        ' 0 - Alteração
        ' 1 - Inclusão
        ' 2 - Inativo
        ' -1 - Não houve alteração de dados
        Dim mint_Operation As Integer = -1
        ' Non-numeric code text is passed as 0.
        Dim mdbl_Id As Double = 0

        'Salva os dados
        mdbl_Id = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' Return codes follow the list above. Only 1 and 2 change the toolbar. For 0 and -1 it
        ' stays as it was.
        mint_Operation = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, mdbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)


        'Verifica se foi salvo, para continuar com os controles
        If mint_Operation = 1 Then

            'Libera o botão salvar
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf mint_Operation = 2 Then

            ' No is the default button, so pressing Enter leaves the record inactive.
            If MessageBox.Show("Este registro está desativado." & vbCrLf &
            "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System,
             MessageBoxButtons.YesNo, MessageBoxIcon.Question,
             MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, mdbl_Id, "", "") Then

                    'Libera o botão salvar
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' A non-numeric code is sent as 0. The toolbar changes only when Exclude returns True.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        'Excluir um registro, se não tiver nenhuma vinculação
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then

            'Libera o botão salvar
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons, dispatched by whether the lowercased button name contains
    ''' each constant. The first match wins, so renaming a button changes what it does.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click

        'Verifica o botão que foi acionado
        Dim mstr_Button_Name As String = sender.Name.ToString.ToLower

        'Caso seja pesquisa, chama a rotina de pesquisa, senão realiza apenas a navegação
        If mstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

            'Localiza pelo botão próximo
        ElseIf mstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
            'Localiza pelo botão anterior
        ElseIf mstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' Previous falls back to 1 when the code is not numeric, while Next falls back to 0.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
            'Localiza pelo botão primeiro
        ElseIf mstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current code.
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
            'Localiza pelo botão último
        ElseIf mstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)

        End If

        mstr_Button_Name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        'Chama método de impressão
        mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    ''' <summary>
    ''' The default is assigned only for a numeric code greater than zero. Nothing happens for 0 or
    ''' for text.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        'Caso seja numérigo e maior que zeros, o código é validado para atribuir padrão
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then

                'Atribui como registro padrão
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")

            End If
        End If
    End Sub

#End Region

#Region "Rotinas de Outros Objetos"

    ''' <summary>
    ''' A non-numeric code is sent as 0.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        'Exibe o formulário de visualização de dados de auditoria
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")

    End Sub

    '* Caso tenha alteração o método Localizar é disparado
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search Then

            ' Non-numeric text counts as 0, so only a positive code different from the last loaded
            ' one starts a search.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                'Verifica se é o mesmo código, se não localiza
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then Localizar(Convert.ToDouble(sender.Text), "")
            Else

                ' Only a blank field is reset to "0". Other non-positive text is left as typed.
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"

            End If

        End If

    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search Then

            'Atribui o total do campo automaticamente
            sender.SelectAll()

            ' Remembers the code shown when the field is entered, so LostFocus searches only when
            ' it changed. For example, entering at 12 and typing 15 searches 15, while leaving
            ' with 12 still shown does nothing.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))

        End If

    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress

        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)

    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            'Dispara o método localizar, pois algumas formulários tem botão desativado
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus

        ' Skipped while Localizar is loading a record.
        If ibln_control_search Then sender.SelectAll()

    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus

        ' Skipped while Localizar is loading, so loaded text is shown unchanged.
        If ibln_control_search Then sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)

    End Sub

#End Region

#Region "Rotinas de Acesso a Base"

    'Função generica de init de um formulário, por meio de critérios Sql
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        'Responsável por realizar a consulta sql, na tabela para carregar 
        '           o controle da informação na tla 
        '       ByVal Id (Double)                           - Valor inicial de busca
        '       ByVal Navigate_Type (String)                - Tipo de navegação se next, previous, last, first ...

        Dim mint_Return As Integer = -1

        ' Search fills the controls and may move focus. With the flag off, the Txt_Id and
        ' description focus handlers skip their search, select-all and capitalisation while the
        ' record loads.
        ibln_control_search = False

        'Dispara a rotina
        mint_Return = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search,
                                                  IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name),
                                                  Id, istr_Criterion_Owner, Navigate_Type, "", False)

        'Recupera o valor -1 Sem Ação - 0 Nao Encontrado - 1 Encontrado

        If mint_Return > -1 Then

            'Recupera o código, caso tenha
            If mint_Return = 1 Then
                'Recupera o código, caso tenha
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf mint_Return = 0 Then

                'Atribui zero ao controle id, quando não localiza
                If Txt_Id.Enabled Then
                    ' The integer is converted to the text "0". With the flag off, the GotFocus
                    ' that follows does not update idbl_Ctrl_Ids.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If

            End If

            'Libera o botão localizar
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        'Desabilita o fildId
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ' Must run on every path, or typed codes would stop triggering a search.
        ibln_control_search = True

    End Sub

#End Region

End Class
