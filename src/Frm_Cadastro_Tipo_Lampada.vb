Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Rel.mod_Impressao

''' <summary>
''' Registration form for lamp types. Keyboard shortcuts are caught at form level because KeyPreview
''' is on, so they work whichever field has focus.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Lampada

#Region "Declaration Variables"

    ''' <summary>
    ''' Owner criterion passed in by the caller. When it is non-empty, the id field is locked and
    ''' the criterion is passed to every search.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty '-- Vai conter o criterio para analisar a existencia de Onwer.

    ''' <summary>
    ''' Last id loaded or seen on GotFocus. Txt_Id_LostFocus only searches when the typed id differs
    ''' from this, so tabbing through the field does not reload the record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0 '--Usado para verificar a quebra de evento LostFocus do Ids.
    ''' <summary>
    ''' Cleared while shortcuts and Localizar run, so focus changes they cause do not start another
    ''' search or re-select text.
    ''' </summary>
    Private ibln_control_search As Boolean = True '-- Controla se pode executar a rotina de pesquisa.
    ''' <summary>
    ''' Name of a method on the owner form, called with this form when it closes. Empty means no
    ''' call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty '--Nome das Colunas da View.
    ''' <summary>
    ''' Filled in the constructor and read by Localizar.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing '-- PAssando para a rotina.

#End Region

#Region "Rotina Construtora"

    ''' <summary>
    ''' When Parameters_Forms is given with Id &gt; 0, the form opens on that record. The load is
    ''' deferred to the Load event.
    ''' </summary>
    Sub New(Optional Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo Windows Form Designer.
        Me.InitializeComponent()

        '-- Inicializado o nome da tabela e da view.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The view name is the table name with "vw_" in front, inside backticks, e.g. `abc` gives
        ' `vw_abc`. It is emptied below when no such view exists.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        '-- Vericia se a view existe.
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            '-- Não existe view validada.
            istr_View_Name = String.Empty 'Utilizado para garanti que não tenha conteudo.

        End If

        If Not IsNothing(Parameters_Forms) Then
            ' Null members from the caller become empty strings, so later Trim calls never see
            ' Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id marks a specific record to open. Zero or less leaves the form
            ' blank.
            If Parameters_Forms.Id > 0 Then
                '-- Inicializando os Ids para auxiliar no evento Onwer.
                idbl_Ctrl_Ids = Parameters_Forms.Id

                '-- Inicializando o controle da barra de ferramentas
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If 'If Parameters_Forms.Id > 0 Then

        End If

        '-- Inicializando o objeto de busca.
        Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Collects the search controls against the view when it exists, otherwise against the table,
    ''' with backticks removed.
    ''' </summary>
    Private Sub Initialize_Controls()

        '-- Inicializando os Objetos da Busca.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", ""))), SS_All, "", False)

    End Sub

    ''' <summary>
    ''' Takes the owner's icon and, for list-form owners, centres on the owner and shifts down 30
    ''' pixels. It then sets the buttons or locks the id, and loads the requested record.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Lampada_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '-- Conferindo e Ajustando a Localização
        If Not Owner Is Nothing Then
            '-- Inicializando o icon do sistema.
            Icon = Owner.Icon 'Recuperando o icone do formulário owmer.

            '-- Existe um form Owner
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                'Ajustado a posição do formulário
                Center_Form_By_Owner(Me, Owner)

                'Ajustando o topo do formulário de acordo com o CO_Form_List_Prefix de lista
                Me.Top = Me.Top + 30

            End If

        End If

        '-- Fazendo o tratamento para bloqueiode botões por conta do Criterio_Onwer
        If istr_Criterion_Owner.Trim.Length = 0 Then
            '-- não existe Criterio_Owner, então libera para permitir a exclusão.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        Else
            'Impedindo o campo de ids de ser alterado.
            Txt_Id.Enabled = False

        End If 'If istr_Criterion_Owner.Trim.Length > 0 Then

        '-- Não deixo a chamada abaixo no Sub New para acelerar o desenho do programa.
        If idbl_Ctrl_Ids > 0 Then
            '-- Localizado o registro para trabalha-lo devidamente.
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

        End If

    End Sub

    ''' <summary>
    ''' Brings the owner back to the front and then disposes this form.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Lampada_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        If Not Owner Is Nothing Then
            '-- Existe um form Owner
            'Trazendo para a Frente
            Owner.BringToFront()
        End If

        '-- Liberando a Memória.
        Dispose()

    End Sub

    ''' <summary>
    ''' Runs before FormClosed, while Owner is still available for the callback.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Lampada_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        '-- Fehcando o formulário da lista que o gerou.
        If Not Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Late-bound call: the owner must expose a public method with this name that takes
                ' one argument, otherwise it fails at run time.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl plus arrow keys navigate records and Ctrl+F3 searches, handled on key release. KeyDown
    ''' handles the plain F3.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Lampada_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        ' Alt or Shift together with Ctrl disables these shortcuts.
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then 'Usando apenas a tecla CTRL
                Select Case e.KeyCode
                    Case Keys.Up '-- PRIMEIRO
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    Case Keys.Left '-- ANTERIOR
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                    Case Keys.Right  '-- PROXIMO
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    Case Keys.Down '-- ULTIMO
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    Case Keys.F3 '-- LOCALIZAR
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                End Select

            End If 'If Not e.Alt AndAlso Not e.Shift Then

        End If 'If e.Control Then

    End Sub

#End Region

#Region "KeyPressEventArgs"

    '-- Tratando os tecla de atalho
    Private Sub Frm_Cadastro_Tipo_Lampada_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control Then
            '-- BLOQUEANDO A BUSCA PARA EXECUTAR RECURSOS DE CTRL
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A is swallowed with no action.
                Case Is = Keys.A
                    e.SuppressKeyPress = True

                ' 78 is Keys.N, matching the N shortcut on the button text.
                Case Is = 78 '-- Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                ' 83 is Keys.S.
                Case Is = 83 '-- Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                ' 69 is Keys.E.
                Case Is = 69 '-- Excluir     
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                ' 76 is Keys.L.
                Case Is = 76 '-- LOCALIZAR 
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                ' 73 is Keys.I.
                Case Is = 73  '--IMPRIMIR
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                ' 66 is Keys.B.
                Case Is = 66  '-- BDGD
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                    End If

                ' 80 is Keys.P.
                Case Is = 80 '-- PADRÃO
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                ' 70 is Keys.F. When Close is disabled, this key runs New instead of closing.
                Case Is = 70 '--Fechar 
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These keys take no action and are not suppressed, so the focused control still
                ' receives them.
                Case Is = Keys.C
                Case Is = Keys.D
                Case Is = Keys.G
                Case Is = Keys.H

                Case Is = Keys.M

                Case Is = Keys.O

            End Select

            '-- HABILITANDO A BUSCA PARA EXECUTAR RECURSOS DE CTRL
            ibln_control_search = True

        Else
            '-- Chamando os eventos das teclas de funções
            If Not e.Alt AndAlso Not e.Shift Then
                '-- BLOQUEANDO A BUSCA PARA EXECUTAR RECURSOS DE LIVRES
                ibln_control_search = False

                Select Case e.KeyCode

                    Case Keys.F2 '-- Novo (Tecla rápida)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3 '-- Localizar (Tecla rápida)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    ' F4 and F9 are not suppressed and reach the focused control.
                    Case Keys.F4

                    Case Keys.F5 '-- Não usa neste sistema
                        e.SuppressKeyPress = True

                    Case Keys.F6 '-- Salvar (Tecla rápida)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If

                    Case Keys.F7 '-- Imprimir (Tecla rápida
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If

                    Case Keys.F8 '-- Excluir (Tecla rápida)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If

                    Case Keys.F9

                    Case Keys.F10 '--Padrão (Tecla rápida)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If

                    Case Keys.F11
                        e.SuppressKeyPress = True

                    Case Keys.F12 '-- Nao usado neste sistema
                        e.SuppressKeyPress = True

                    ' Escape follows the same rule as Ctrl+F: it runs New when Close is disabled.
                    Case Keys.Escape '-- Fechar 
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' Search is enabled before moving focus, so leaving Txt_Id with Enter triggers
                    ' its lookup.
                    Case Keys.Enter '-- Passando para o próximo controle.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        MyBase.SelectNextControl(Me.ActiveControl, True, True, True, False)

                End Select 'Select Case e.KeyCode

                '-- HABILITANDO A BUSCA PARA EXECUTAR RECURSOS DE LIVRES
                ibln_control_search = True

            End If 'If Not e.Alt AndAlso Not e.Shift Then

        End If 'If e.Control Then

    End Sub
#End Region

#Region "Tool Bars"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        '-- Fechando o formulário.
        Close()

    End Sub

    ''' <summary>
    ''' The button's text, lower-cased and without '&amp;', decides whether focus goes to Sigla or
    ''' to the id.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        'Preparando para uma nova localização
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        '-- Colocando foco no primeiro campo.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()

        Else
            'Colocando foco no primeiro campo.
            If Txt_Id.Enabled Then Txt_Id.Focus()

        End If 'If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim lint_result_oper As Integer = -1
        ' A non-numeric id is saved as 0.
        Dim ldbl_Ids As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        '-- Executando a gravação do registro
        lint_result_oper = Save(Me, istr_Table_Name, ldbl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' 1 means saved. 2 means the record exists but is disabled, so the user is offered
        ' reactivation. Any other result leaves the screen unchanged.
        If lint_result_oper = 1 Then
            '-- Chamando a localização para preparar a tela para novas operações
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf lint_result_oper = 2 Then 'If lint_result_oper = 1 Then
            '-- Está desativado, então pergunta para o usuário se deseja reativar o registro.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                '-- Executando a reativação do registro
                If Save_Reactivate(New String() {istr_Table_Name}, ldbl_Ids, "", "") Then
                    '-- Chamando a localização para preparar a tela para novas operações
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If 'If Save_Reactivate(New String() {istr_Table_name}, ldbl_Ids) Then
            End If

        End If 'If lint_result_oper = 1 Then

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' A non-numeric id is sent as 0.
        If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            '-- Chamando a localização para preparar a tela para novas operações
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' One handler serves search and the four navigation buttons. It dispatches on the button
        ' name, and the first matching constant wins.
        Dim lstr_Name_Button As String = sender.Name.ToString.ToLower

        ' Non-numeric ids fall back to 0 for Next and to 1 for Previous. First and Last ignore the
        ' current id.
        If lstr_Name_Button.Contains(CO_Btn_Manager_Search) Then
            '-- Chamando o objeto de busca prarametrizada no formulário de lista de pesquisa

            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf lstr_Name_Button.Contains(CO_Btn_Manager_Next) Then
            '-- Próximo
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf lstr_Name_Button.Contains(CO_Btn_Manager_Previous) Then
            '-- Anterior
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf lstr_Name_Button.Contains(CO_Btn_Manager_First) Then
            '-- Primeiro
            Localizar(0, CO_Navigate_First)

        ElseIf lstr_Name_Button.Contains(CO_Btn_Manager_Last) Then
            '-- Último
            Localizar(0, CO_Navigate_Last)

        End If 'If lstr_Name_Button.Contains(CO_Btn_Manager_Search) Then

        lstr_Name_Button = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        '-- Chamando a impressão 
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        '-- prevenindo a verificação por IsNumeric()
        If IsNumeric(Txt_Id.Text) Then
            ' Only a saved record (id above zero) can be made the default. An empty or zero id is
            ' ignored.
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                '-- Se chegou aqui, posso definir o padrão.
                Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")

            End If 'If CDbl(Txt_Id.Text) > 0 Then

        End If 'If IsNumeric(Txt_Id.Text) Then

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click

        Dim lfrm_Form_Dados As Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados = Nothing 'Auxliar para chamar o formulário BDGD

        '-- Chamando o formulário.
        lfrm_Form_Dados = New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados(String.Empty, 0, "")
        ' Modal, owned by this form.
        lfrm_Form_Dados.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' Double-clicking the status bar shows the audit of the current id, or of id 0 when the field
    ''' is not numeric.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        '-- Chamando a visualização da auditoria do registro.
        Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")

    End Sub

#End Region

#Region "Other Methods"

    '-- Ids
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        'Chamando o método de busca nos controles associados.
        If ibln_control_search Then
            ' Non-numeric text counts as 0 and never searches. Empty text is reset to "0", while
            ' other non-numeric text is left as typed.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' Searches only when the id changed since it got focus or was last loaded.
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then
                    '-- Permitindo localizar.
                    Localizar(Convert.ToDouble(sender.Text), String.Empty) '-- Nota: Qualquer alteração no valor na textBox que contém a Ids, será disparado a busca.

                End If

            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"

            End If 'If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

        End If 'If ibln_control_search Then

    End Sub

    ''' <summary>
    ''' Skipped during Localizar, so a programmatic focus does not overwrite the stored id.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        'Evento que recupera o valor do Ids dos elementos quando eles adquiem o foco
        If ibln_control_search Then
            '-- Selecionando o nome inteiro.
            sender.SelectAll()

            '-- Colocando o conteúdo na varíavel para auxiliar em outros eventos.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))

        End If 'If ibln_control_search Then

    End Sub

    ''' <summary>
    ''' Filters typed characters through Integer_Only.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        'Coletando apenas números
        Call Integer_Only(e.KeyChar, ControlChars.NullChar)

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        '--O SuppressKeyPress server para suprimir a chamada ao rotina Txt_Id_KeyPress, 
        If e.KeyCode = Keys.F3 Then
            '-- Chamando a localização do registro.
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub

    '-- Onde for aplicado essa rotina, o programador deverá analisar a existencia da variável ibln_control_search para ver a possiblidade do uso. 
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus

        ' Sigla and Descricao select their whole text on focus, except while a search or shortcut
        ' is running.
        If ibln_control_search Then
            '-- Selecionando o nome inteiro.
            sender.SelectAll()

        End If 'If ibln_control_search Then

    End Sub

    '-- Onde for aplicado essa rotina, o programador deverá analisar a existencia da variável ibln_control_search para ver a possiblidade do uso. 
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search Then
            ' Descricao is reformatted on leave. Sigla is upper-cased by its CharacterCasing
            ' setting instead.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)

        End If 'If ibln_control_search Then

    End Sub

#End Region

#Region "Methods"

    ''' <summary>
    ''' Loads a record by id or by navigation type. Search returns 1 for found and 0 for not found;
    ''' negative results leave the buttons untouched. Search stays disabled throughout, so the focus
    ''' and text changes made here do not start a nested lookup.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        '-- Variáveis de Suporte
        Dim lint_result_oper As Integer = -1

        '-- Bloqueando a busca
        ibln_control_search = False

        '-- Fazendo a busca
        lint_result_oper = Search(Me, ICtrl_Fields_Control_Search, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name)), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If lint_result_oper > -1 Then
            ' A found record's id becomes the reference for the next LostFocus comparison.
            If lint_result_oper = 1 Then
                '-- Registro existente, podendo ser alterado.
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

            ElseIf lint_result_oper = 0 Then 'If lint_result_oper = 1 Then
                '-- Limapndo o ids devido a inexistencia do registro
                If Txt_Id.Enabled Then
                    ' The integer is converted to the text "0". Focus returns only when the field
                    ' is editable.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If

            End If 'If lint_result_oper = 1 Then

            '-- Preparando a tela para qualquer operação     
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' With an owner criterion the id stays locked after every lookup, found or not.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            'Coloca para não poder alterar os ids se existir criterios após uma localização.
            Txt_Id.Enabled = False

        End If

        '-- Liberando a busca
        ibln_control_search = True

    End Sub

#End Region

End Class
