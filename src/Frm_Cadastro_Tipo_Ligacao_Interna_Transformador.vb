Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Img
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Bat
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Msg
Imports Falcon_Sys.Cls_Variaveis_Sistema
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Cad.Mod_Forms
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup.Mod_Msg_Ctrl

''' <summary>
''' Maintenance form for internal connection types. The sigla and description are derived from the
''' primary, secondary and tertiary parts and are not typed.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Ligacao_Interna_Transformador

#Region "Métodos e Declarações da Classe"

#Region "Declarações e Inicializações"
#Region "Variáveis da Classe"
    '@Descrição: Critério que foi chamado.
    Private istr_Criterion_Owner As String = String.Empty
    '@Descrição: Id do registro controlado pelo form
    Private idbl_Ctrl_Ids As Double = 0
    '@Descrição: Variavel de controle para ativar e desativar funções
    Private ibln_control_search As Boolean = True
    '@Descrição: Guarda o método que deverá chamar para excluir o form da lista de forms
    Private istr_Method_Exclude_Form_List As String = String.Empty
    '@Descrição: Nome da tabela
    Private istr_Table_Name As String = String.Empty
    '@Descrição: Nome da view
    Private istr_View_Name As String = String.Empty
#End Region

    ''' <summary>
    ''' Derives the table and view names from the form name, takes the caller's parameters, and
    ''' loads the field list.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        ' Esta chamada é exigida designer.
        InitializeComponent()
        ' Adicione qualquer inicialização depois da chamada InitializeComponent().

        '"Normaliza" o nome da tabela, caso já tenha as aspas inversas nas extremidades, não irá adicionar
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        'construindo o nome da View
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' When the view does not exist, its name is emptied, and both the field loading and
        ' Localizar fall back to the table.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' Nothing becomes an empty string, so the later .Trim calls on these fields never see
            ' Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is kept. Load then opens that record with CO_Navigate_Broad, and
            ' the toolbar is set up for the criterion owner.
            If Parameters_Forms.Id > 0 Then
                'Carrega Id para a variável de Controle, para não efetuar nova pesquisa se o valor já foi carregado 
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The searchable field list is built before the constructor returns, so
        ' ICtrl_Fields_Control_Search is set when Load calls Localizar.
        Initialize_Controls()
    End Sub

#End Region

#Region "Iniciando componentes"

    '@Descrição:Localiza os controles mais externos de apresentação de dados
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing
    ''' <summary>
    ''' This runs from New. It uses the view when one exists and the table
    ''' otherwise, both without backticks.
    ''' </summary>
    Private Sub Initialize_Controls()
        ' Carrega em memória os campos da tabela em forma de controles 
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

#End Region

#Region "Métodos da Classe"

    'Método: Initialize_Value_Default()
    'Parâmetro(s):
    'Retorno: Não há
    'PréCondição: Inicializar o valor padrão quando um novo registro está sendo definido.
    'PósCondição: Os campos das subtabelas têm seus valores padrão carregados e a imagem do esquema é limpa.
    'Objetivo: Inicializar os campos das subtabelas com valores padrões.
    '------------------------------------------------
    Private Sub Initialize_Value_Default()
        ' Each id box is handed over in an Object variable and assigned back after the call, so
        ' the field takes whatever the call leaves in the variable. The same step repeats for the
        ' secondary and tertiary subtables.
        Dim lobj_Ctrl_Temp As Object
        lobj_Ctrl_Temp = Txt_Id_Tipo_Ligacao_Interna_Primario
        Fill_Fields_Value_Default(lobj_Ctrl_Temp,
                                            Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Ligacao_Interna_Primario.Name, True, "", True, True, False, False, ""), Nothing, "")
        Txt_Id_Tipo_Ligacao_Interna_Primario = lobj_Ctrl_Temp
        'Inicializa subtabela
        lobj_Ctrl_Temp = Txt_Id_Tipo_Ligacao_Interna_Secundario
        Fill_Fields_Value_Default(lobj_Ctrl_Temp,
                                            Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Ligacao_Interna_Secundario.Name, True, "", True, True, False, False, ""), Nothing, "")
        Txt_Id_Tipo_Ligacao_Interna_Secundario = lobj_Ctrl_Temp
        lobj_Ctrl_Temp = Txt_Id_Tipo_Ligacao_Interna_Terciario
        Fill_Fields_Value_Default(lobj_Ctrl_Temp,
                                            Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Ligacao_Interna_Terciario.Name, True, "", True, True, False, False, ""), Nothing, "")
        Txt_Id_Tipo_Ligacao_Interna_Terciario = lobj_Ctrl_Temp

        ' Save receives Pbx_Esquema with the record, so whatever picture is shown here goes with
        ' the new record's fields.
        Dim limg_Anterior As Image = Pbx_Esquema.Image
        Pbx_Esquema.Image = Nothing
        If limg_Anterior IsNot Nothing Then limg_Anterior.Dispose()
    End Sub


#End Region

#Region "Métodos do Form"

    '@Descrição: inicializa form aberto.
    Private Sub Frm_Cadastro_Tipo_Ligacao_Interna_Transformador_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not IsNothing(Me.Owner) Then
            Me.Icon = Me.Owner.Icon()
            ' Centering on the owner applies only when the owner's name contains
            ' CO_Form_List_Prefix. The form is then moved 30 pixels down.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If
        ' With a criterion owner, the default toolbar rule is skipped and the id is locked, so the
        ' user cannot move to another record.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'Inicializa eventos e ações padrão
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If
        ' An id passed to the constructor is opened here, after the toolbar has been set up.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub


    Private Sub Frm_Cadastro_Tipo_Ligacao_Interna_Transformador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not IsNothing(Me.Owner) Then
            Me.Owner.BringToFront()
        End If
        ' The form is disposed once closed, so an instance cannot be shown again.
        Me.Dispose()
    End Sub

    '@Descrição: Ação de fechamento form
    Private Sub Frm_Cadastro_Tipo_Ligacao_Interna_Transformador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not IsNothing(Me.Owner) Then
            'Chama método que exclui form da lista de forms.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' CallByName resolves the method by name at run time. It must exist on the owner
                ' and accept this form as its argument, or the failure shows only when the form
                ' closes.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, vbMethod, Me)
            End If
        End If
    End Sub
    '@Descrição: Tratando teclas de atalho
    Private Sub Frm_Cadastro_Tipo_Ligacao_Interna_Transformador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Only Ctrl alone counts. Ctrl+Up, Left, Right and Down go to the first, previous, next
        ' and last record. A disabled button is never clicked.
        If Not e.Control Then
            Exit Sub
        End If
        If e.Alt Then
            Exit Sub
        End If
        If e.Shift Then
            Exit Sub
        End If

        Select Case e.KeyCode()
            Case Keys.Up
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                    Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                End If
            Case Keys.Left
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                    Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                End If
            Case Keys.Right
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                    Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                End If
            Case Keys.Down
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                    Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                End If
            Case Keys.F3
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                    Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End If
            Case Else

        End Select
    End Sub

    '@Descrição: Tratando teclas de atalho
    Private Sub Frm_Cadastro_Tipo_Ligacao_Interna_Transformador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' While a Ctrl shortcut runs, ibln_control_search is False. Focus and text events raised
        ' by the button clicks then start no lookup or auto description. The flag is set back to
        ' True before leaving.
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode()
                ' Ctrl+A and Ctrl+B are swallowed without any action.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled, this acts as Novo instead of closing, the same as
                    ' Escape.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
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
                Case Else
            End Select

            ibln_control_search = True
            Exit Sub
        End If

        If e.Alt Then
            Exit Sub
        End If

        If e.Shift Then
            Exit Sub
        End If

        ibln_control_search = False
        'Tratando as teclas de função
        Select Case e.KeyCode()
            Case Keys.F2
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                    Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                End If
            Case Keys.F3
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                    Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End If
            Case Keys.F5
                e.SuppressKeyPress = True
            Case Keys.F6
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                    Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                End If
            Case Keys.F7
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                    Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                End If
            Case Keys.F8
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                    Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                End If
            Case Keys.F10
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                    Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                End If
            Case Keys.F11
                e.SuppressKeyPress = True
            Case Keys.F12
                e.SuppressKeyPress = True
            Case Keys.Escape
                e.SuppressKeyPress = True
                ' When Fechar is disabled, Escape acts as Novo instead of closing. Ctrl+F behaves
                ' the same way.
                If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Else
                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                End If
            ' Enter works like Tab. The flag is set back to True before focus moves, so the
            ' LostFocus of the box being left still runs its lookup. Every other plain key here
            ' runs with the flag False.
            Case Keys.Return
                'Muda o foco
                ibln_control_search = True
                e.SuppressKeyPress = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
            Case Keys.F4
            Case Keys.F9
            Case Else
        End Select
        ibln_control_search = True
    End Sub

    '@Descrição: Ao clicar no botão fechar, fecha o form.
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        '* Fecha o form
        Me.Close()
    End Sub

    '@Descrição: Ao clicar no botão novo
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The button text is read after this rule runs and is compared in lower case without the
        ' "&", so "&Novo" becomes "novo". When it no longer matches CO_Rule_New, defaults are
        ' loaded and focus goes to the winding count. Otherwise focus goes to the id.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        '*
        If sender.Text.ToString().ToLower.Replace("&", "") <> CO_Rule_New Then
            Initialize_Value_Default()
            If Cbx_Qt_Enrolamentos.Enabled Then
                Cbx_Qt_Enrolamentos.Focus()
            End If
        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If
    End Sub

    '@Descrição: Ao clicar no botão salvar
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Save returns 1 for a saved record and 2 when the record exists but is deactivated. Any
        ' other value leaves the toolbar as it is. Non-numeric id text is sent as 0.
        Dim lint_Valid As Integer = -1
        Dim ldbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        '* Salva as informações
        lint_Valid = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, ldbl_Id, False, Nothing,
                                                New String() {CO_PictureBox_Image_Schema},
                                                New System.Windows.Forms.PictureBox() {Pbx_Esquema}, Nothing, "", "", True)
        ' * Verifica o tipo de procedimento adotado
        If lint_Valid = 1 Then
            ' registro atualizado com sucesso
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_Valid = 2 Then
            ' registro desativado
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System,
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' * Reativando o registro
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, ldbl_Id, "", "") Then
                    ' * Se reativado com sucesso
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    '@Descrição: Ao clicar no botão excluir
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        '* Exclui o registro
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    '@Descrição: Ao clicar em qualquer botão de localização de registro
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click,
                                                                                                Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' Dispatch is by sender name, in lower case, tested in order with search first, so a name
        ' containing more than one constant takes the first match. Non-numeric id text starts
        ' "next" from 0 and "previous" from 1.
        Dim lstr_OriginNavigator As String = sender.Name.ToString().ToLower()
        '*
        If lstr_OriginNavigator.Contains(CO_Btn_Manager_Search) Then
            '** Chama o form de localização
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf lstr_OriginNavigator.Contains(CO_Btn_Manager_Next) Then
            '** Localiza o próximo registro a partir do Id passado */
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)

        ElseIf lstr_OriginNavigator.Contains(CO_Btn_Manager_Previous) Then
            '** Localiza o registro anterior */
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)

        ElseIf lstr_OriginNavigator.Contains(CO_Btn_Manager_First) Then
            '** Localiza o primeiro registro */
            Localizar(0, CO_Navigate_First)

        ElseIf lstr_OriginNavigator.Contains(CO_Btn_Manager_Last) Then
            '** Localiza o último registro */
            Localizar(0, CO_Navigate_Last)
        End If
        lstr_OriginNavigator = Nothing
    End Sub

    '-Botão: Tsp_Barra_Opcoes_Tsb_Imprimir
    '-Objetivo: Imprimir a listagem dos cadastros da tabela
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Imprimir_Listagem_Cadastros(Me, Clas_Main.Integracao.BD_Falcon, istr_Table_Name)
    End Sub

    '@Descrição: Ao clicar no botão padrão
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a positive numeric id can be set as the default record.
        If (IsNumeric(Txt_Id.Text)) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    '@Descrição: Exibe a auditoria do registro
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Non-numeric id text opens the audit for id 0.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub


    '@Descrição: Metodo responsável pela busca do child
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Tipo_Ligacao_Interna_Primario.Click, Btn_Localiza_Tipo_Ligacao_Interna_Secundario.Click, Btn_Localiza_Tipo_Ligacao_Interna_Terciario.Click
        Search_Sub_Table_Click(Me, sender, "", "", "", False)
    End Sub
    '@Descrição: Metodo responsável por chamar o form do child
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Tipo_Ligacao_Interna_Primario.Click, Btn_Cadastro_Tipo_Ligacao_Interna_Secundario.Click, Btn_Cadastro_Tipo_Ligacao_Interna_Terciario.Click
        '* Declarando variaveis
        Dim lfrm_Cal_Form As New Call_Forms
        ' The id box is found by replacing CO_Button_Registration with CO_TextBox_Id in the button
        ' name. If several controls match, the last one wins. If none matches, ltxt_Ctrl_Temp
        ' stays Nothing and reading its Text throws.
        Dim ltxt_Ctrl_Temp As TextBox = Nothing
        '* Carrega código da child()
        For Each ltxt_Found As TextBox In Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
            If TypeOf ltxt_Found Is TextBox Then
                ltxt_Ctrl_Temp = ltxt_Found
            End If
        Next
        ' Id
        lfrm_Cal_Form.Id = IIf(IsNumeric(ltxt_Ctrl_Temp.Text), ltxt_Ctrl_Temp.Text, 0)
        Call_Form(Me, sender, lfrm_Cal_Form)
    End Sub
    '@Descrição: Metodo responsável por navegar no child
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario.Click, Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario.Click, Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario.Click,
                                                                                  Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario.Click, Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario.Click, Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario.Click,
                                                                                  Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario.Click, Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario.Click, Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario.Click,
                                                                                  Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario.Click, Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario.Click, Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario.Click
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name, False, "", True, True, False, False, ""), "", "", Nothing)
    End Sub

    ''' <summary>
    ''' Busca por uma Sub-tabela qualquer
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Ligacao_Interna_Primario.LostFocus, Txt_Id_Tipo_Ligacao_Interna_Secundario.LostFocus, Txt_Id_Tipo_Ligacao_Interna_Terciario.LostFocus
        '* Fazer a pesquisa com associação
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' idbl_Ctrl_Ids is shared by all four id boxes and is overwritten by GotFocus, so
                ' it holds the value this box had on entry. The lookup runs only for a positive id
                ' that changed while the box had focus.
                If Not idbl_Ctrl_Ids = CDbl(sender.Text) Then
                    Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), "", "")
                    Self_Description()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pesquisa dos dados automaticamente quando o campo
    ''' id perder o foco
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' Text that is not a positive number is written back as "0". An empty box stays empty.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                '* Código digitado involuntariamente
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then
                    ' No navigation type is passed, so the exact id typed is searched.
                    Localizar(CDbl(sender.Text))
                End If
            Else
                If sender.Text.ToString.Trim.Length > 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    '''<summary>
    ''' Método responsável por tratar o foco ao receber o campo identificador
    ''' - Seleciona o texto já existente no campo
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Ligacao_Interna_Primario.GotFocus, Txt_Id_Tipo_Ligacao_Interna_Secundario.GotFocus, Txt_Id_Tipo_Ligacao_Interna_Terciario.GotFocus, Txt_Id.GotFocus
        If ibln_control_search Then
            sender.selectAll
            ' Records the value on entry, and the LostFocus handlers compare against it to skip
            ' lookups when nothing changed. Non-numeric text is recorded as 0.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id_Tipo_Ligacao_Interna_Primario.KeyPress, Txt_Id_Tipo_Ligacao_Interna_Secundario.KeyPress, Txt_Id_Tipo_Ligacao_Interna_Terciario.KeyPress, Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    ''' <summary>
    ''' Subtabela
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Tipo_Ligacao_Interna_Primario.KeyDown, Txt_Id_Tipo_Ligacao_Interna_Secundario.KeyDown, Txt_Id_Tipo_Ligacao_Interna_Terciario.KeyDown
        Dim lbtn_Invoker As Button = Nothing
        '*
        If e.KeyCode() = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Same name swap as the registration buttons, here replacing CO_TextBox_Id with
            ' CO_Button_Search to find this subtable's search button. If none matches,
            ' lbtn_Invoker stays Nothing.
            For Each lbtn_Found As Button In Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
                If TypeOf (lbtn_Found) Is Button Then
                    lbtn_Invoker = lbtn_Found
                End If
            Next
            ' The handler is called late-bound by the name held in
            ' CO_Method_Button_Search_Sub_Tables. Btn_Localiza_Sub_Tabelas_Click is Public and
            ' must stay reachable by that name, and a rename fails only at run time, when F3 is
            ' pressed.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, lbtn_Invoker, e)
        End If
    End Sub

    ''' <summary>
    ''' Atalho de localização do registro
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode() = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Subtabela, controla a auto descrição
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Sub_Tabelas_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Ligacao_Interna_Primario.TextChanged, Txt_Id_Tipo_Ligacao_Interna_Secundario.TextChanged, Txt_Id_Tipo_Ligacao_Interna_Terciario.TextChanged
        ' This is off during Localizar, so a loaded record keeps its stored sigla and description
        ' instead of one rebuilt while the fields are still filling.
        If ibln_control_search Then
            'Auto descrição
            Self_Description()
        End If
    End Sub

    ''' <summary>
    ''' Padroniza e gerencia o foco dos controles
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus, Txt_Observacao.GotFocus,
    Txt_Ajuda.GotFocus
        If ibln_control_search Then
            sender.SelectAll
        End If
    End Sub

    ''' <summary>
    ''' Padroniza e gerencia o foco sair dos controles
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Capitalization is applied only when leaving the description box.
            sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    ''' <summary>
    ''' Abre diálogo de seleção de imagens
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Pbx_Esquema_DoubleClick(sender As Object, e As EventArgs) Handles Pbx_Esquema.DoubleClick
        With Ofd_Imagens
            ' The file name is cleared so the dialog does not offer the previous file. The picture
            ' is loaded in FileOk, not from ShowDialog's result.
            .FileName = ""
            .DefaultExt = ".png"
            .Filter = "PNG|*.png|JPEG|*.jpg|BMP|*.bmp"
            .Multiselect = False
            .Title = "Selecione uma imagem"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' View imagem
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Ofd_Imagens_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Ofd_Imagens.FileOk
        ' Image.FromFile keeps the file open while the image is in use, so the chosen file stays
        ' locked while it is shown.
        Dim limg_Anterior As Image = Pbx_Esquema.Image
        Pbx_Esquema.Image = Image.FromFile(Ofd_Imagens.FileName)
        If limg_Anterior IsNot Nothing Then limg_Anterior.Dispose()
    End Sub

    ''' <summary>
    ''' Realiza a auto descrição
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Self_Description()
        ' Joins the non-empty parts in primary, secondary, tertiary order and skips blanks, so no
        ' separator is doubled. Sigla parts "A", "", "C" give "A_C", and descriptions "X", "Y", ""
        ' give "X / Y". MaxLength does not limit Text set from code, so the result can be longer
        ' than the 12 characters a user can type.
        Dim lstr_Ds_Sigla As String = ""
        Dim lstr_Ds_Tipo_Ligacao_Interna As String = ""
        If Txt_Sg_Tipo_Ligacao_Interna_Primario.Text.Trim <> "" Then
            '* Montando sigla da ligação
            lstr_Ds_Sigla &= IIf(lstr_Ds_Sigla.Trim <> "", "_", "") & Txt_Sg_Tipo_Ligacao_Interna_Primario.Text.Trim
        End If
        If Txt_Sg_Tipo_Ligacao_Interna_Secundario.Text.Trim <> "" Then
            '* Montando sigla da ligação
            lstr_Ds_Sigla &= IIf(lstr_Ds_Sigla.Trim <> "", "_", "") & Txt_Sg_Tipo_Ligacao_Interna_Secundario.Text.Trim
        End If
        If Txt_Sg_Tipo_Ligacao_Interna_Terciario.Text.Trim <> "" Then
            '* Montando sigla da ligação
            lstr_Ds_Sigla &= IIf(lstr_Ds_Sigla.Trim <> "", "_", "") & Txt_Sg_Tipo_Ligacao_Interna_Terciario.Text.Trim
        End If
        ' Refresh repaints at once, since this runs from TextChanged while other fields may still
        ' be changing.
        Txt_Sigla.Text = lstr_Ds_Sigla
        Txt_Sigla.Refresh()

        If Txt_Ds_Tipo_Ligacao_Interna_Primario.Text.Trim <> "" Then
            '* Montando descrição da ligação
            lstr_Ds_Tipo_Ligacao_Interna &= IIf(lstr_Ds_Tipo_Ligacao_Interna.Trim <> "", " / ", "") & Txt_Ds_Tipo_Ligacao_Interna_Primario.Text.Trim
        End If
        If Txt_Ds_Tipo_Ligacao_Interna_Secundario.Text.Trim <> "" Then
            '* Montando descrição da ligação
            lstr_Ds_Tipo_Ligacao_Interna &= IIf(lstr_Ds_Tipo_Ligacao_Interna.Trim <> "", " / ", "") & Txt_Ds_Tipo_Ligacao_Interna_Secundario.Text.Trim
        End If
        If Txt_Ds_Tipo_Ligacao_Interna_Terciario.Text.Trim <> "" Then
            '* Montando descrição da ligação
            lstr_Ds_Tipo_Ligacao_Interna &= IIf(lstr_Ds_Tipo_Ligacao_Interna.Trim <> "", " / ", "") & Txt_Ds_Tipo_Ligacao_Interna_Terciario.Text.Trim
        End If

        Txt_Descricao.Text = lstr_Ds_Tipo_Ligacao_Interna
        Txt_Descricao.Refresh()
    End Sub

#End Region

#Region "Metodos Documentados"

    ''' <summary>
    ''' Faz a busca do cadastro no banco de dados através do tipo de localização.
    ''' </summary>
    ''' <param name="Id">Identificador</param>
    ''' <param name="Navigate_Type">Opcional - Indica o tipo de navegação. Valores possíveis descritor em Clas_Objtos.CO_Navigate_...</param>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        ' Search returns 1 when a record was loaded and 0 when none was found. For any value below
        ' 0, the fields and the toolbar are left as they were.
        Dim lint_Valid As Integer = -1
        ' The flag stays False while the search fills the controls. Otherwise the TextChanged and
        ' LostFocus handlers would rebuild the sigla and description, or start subtable lookups,
        ' from the values being loaded. It is reset at the end in every outcome.
        ibln_control_search = False
        ' * Chama o método de pesquisa passando os parâmetros para a pesquisa no banco e o Id do registro
        lint_Valid = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf((istr_View_Name.Trim.Length = 0), istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)
        ' * Verifica o tipo de procedimento adotado
        If lint_Valid > -1 Then
            'Com dados
            If lint_Valid = 1 Then
                ' ** Se localizado com sucesso
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
                '* Inlcui imagens aos PictureBox
                If idbl_Ctrl_Ids > 0 Then
                    ' The schema picture is fetched separately by record id, and only for a
                    ' positive id.
                    Falcon_Sup.Mod_Hand.Get_PictureBox(idbl_Ctrl_Ids, istr_Table_Name, Pbx_Esquema, CO_PictureBox_Image_Schema)
                End If
            ElseIf lint_Valid = 0 Then
                ' When nothing is found, the id is reset to 0 and refocused, but only if the box
                ' is enabled.
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            '* Reinicializa os botões conforme o resultado obtido
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If
        ' This is applied after the toolbar rule so that the id ends locked under a criterion
        ' owner.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ibln_control_search = True
    End Sub

    ''' <summary>
    ''' Método de busca por Id de uma Sub-tabela
    ''' </summary>
    ''' <param name="Id">Parâmetro de chave da pesquisa</param>
    ''' <param name="Table_Name">Nome da Sub-tabela</param>
    Public Sub Localizar_Sub_Tabelas(Id As Double, Table_Name As String)
        ' Backticks are removed from the table name before the subtable controls are looked up by
        ' it.
        Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), "", CO_Navigate_Broad, "", "", Nothing)
        Self_Description()
    End Sub

#End Region

#End Region

End Class
