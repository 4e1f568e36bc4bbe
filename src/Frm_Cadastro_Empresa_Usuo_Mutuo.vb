' Maintains the records of one table through a Windows form. The constructor sets the table name,
' an optional view name and the caller's parameters, and Load then searches any Id passed in.
' Toolbar buttons, mirrored by Ctrl and function-key shortcuts, call shared library routines to
' search, step through, save, reactivate, delete, print, mark as default and audit records. Every
' record load goes through Localizar. Localizar and the shortcut handler switch off
' ibln_control_search, so the focus handlers of Txt_Id and Txt_Id_Tipo_Pessoa skip lookups while
' code fills fields or moves focus.
Imports Falcon_Sys
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Rel
Imports System.ComponentModel
''' <summary>
''' This is the registration form for joint-use companies. The table name comes from the form's
''' Name, so renaming the form changes the table it works on.
''' </summary>
Partial Public Class Frm_Cadastro_Empresa_Usuo_Mutuo


#Region "DECLARAÇÕES"

    ' Variaveis globais
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' This value has two roles. It holds the Id passed in by the caller until Load searches
    ''' it. After that it holds the value an Id box had when it got focus, and the LostFocus
    ''' handlers compare against it to skip repeated lookups. Txt_Id and Txt_Id_Tipo_Pessoa
    ''' share it.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for every focus handler on this form. While it is False, GotFocus skips selecting text
    ''' and capturing the Id, and LostFocus skips lookups and capitalization. KeyDown and Localizar
    ''' turn it off around clicks, focus moves and field filling done in code, then turn it back on.
    ''' Without it, a search that fills Txt_Id or moves focus would start another search.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls late-bound, with this form as its
    ''' argument. An empty name means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted table name. It is used for saving, reactivation, deletion, dynamic search,
    ''' printing, the default registry and audit.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted view name, or empty when no such view exists. When it is set, Localizar
    ''' reads through it instead of the table, and Initialize_Controls builds the search control
    ''' list from it.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#Region "CONSTRUTOR DE CLASSE"

    Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Atribuicoes iniciais das variaveis globais
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Example: if Normalize_Table_Name returns abc, the table is `abc` and the view candidate
        ' is `vw_abc`. The backticks are stripped before the prefix is added so they don't end up
        ' inside the name.
        istr_View_Name = "`vw_" & Me.istr_Table_Name.Replace("`", "") & "`"
        ' Clearing the name, rather than keeping a view that doesn't exist, makes every later IIf
        ' on istr_View_Name fall back to the table.
        If Not Mod_Structure_Table.Valid_Table_Exists(Me.istr_View_Name, "") Then
            Me.istr_View_Name = String.Empty
        End If

        '' Tratamento do formulario chamador
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing becomes an empty string, which the Trim.Length checks in Load, FormClosing
            ' and Localizar treat as not set.
            Me.istr_Method_Exclude_Form_List = CStr(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List))
            Me.istr_Criterion_Owner = CStr(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))
            ' Only a positive Id is stored for Load to search. The toolbar is set up for the
            ' criterion owner only in this case, so a criterion owner passed with Id 0 leaves the
            ' toolbar untouched here.
            If Parameters_Forms.Id > 0 Then
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If

        ' Initialize_Controls fills ICtrl_Fields_Control_Search before the constructor returns.
        ' Localizar passes this field to Mod_Query.Search.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()

        'Preenchimento dos controles
        Me.ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, CStr(IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", ""))), SS_All, "", False)

    End Sub

    ''' <summary>
    ''' This fills the person type Id box, and the fields linked to it, with their default
    ''' values. It runs only from the Novo branch.
    ''' </summary>
    Private Sub Initialize_Value_Default()

        'Preencher controles com os valores padrao 
        Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Pessoa, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Pessoa.Name, True, "", True, True, False, False, ""), Nothing, "")

    End Sub

#End Region

#Region "CONTROLE DE EVENTOS DE FORMS"

    Private Sub Frm_Cadastro_Empresa_Usuo_Mutuo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Atribuindo icone de sistema
        If IsNothing(Me.Owner) = False Then
            ' The owner's icon is reused. Centering runs only when the owner's name contains the
            ' list-form prefix, and the form is then moved 30 pixels below the centered position.
            Me.Icon = Me.Owner.Icon
            'Centralizar em relacao ao form list
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = (Me.Top + 30)
            End If
        End If

        'Tratar controles com restricao de criterio
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            ' Without a criterion owner, the buttons get the rule chosen by the Excluir caption.
            ' With one, Txt_Id is disabled, and Localizar disables it again after each search.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If

        '' Caso ja tenha sido passado um Id válido
        If Me.idbl_Ctrl_Ids > 0 Then
            ' The caller's Id is searched with broad navigation. On success, Localizar replaces
            ' idbl_Ctrl_Ids with the Id shown in Txt_Id.
            Me.Localizar(Me.idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Empresa_Usuo_Mutuo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' The owner is raised first, and then the form disposes itself, so a closed instance can't
        ' be shown again.
        If IsNothing(Me.Owner) = False Then Me.Owner.BringToFront()
        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Empresa_Usuo_Mutuo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Runs before FormClosed. CallByName is late-bound: the named member must be a public
        ' method of the owner that accepts this form, or the call throws at run time.
        If IsNothing(Me.Owner) = False Then
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If

    End Sub

#End Region

#Region "FUNÇÕES PADRÃO: PESQUISAR, SALVAR, EXCLUIR, IMPRIMIR, SAIR"

    ''' <summary>
    ''' Ctrl plus an arrow maps to the first, previous, next and last record buttons, and Ctrl+F3
    ''' maps to search. Each click needs the button enabled, and search also needs it visible.
    ''' Holding Alt or Shift skips the mapping.
    ''' </summary>
    Private Sub Frm_Cadastro_Empresa_Usuo_Mutuo_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        'Verifica se foi precionado Ctrl
        If e.Control = True Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Is = Keys.Up
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Is = Keys.Left
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Is = Keys.Right
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Is = Keys.Down
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Is = Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If

    End Sub

    Private Sub Frm_Cadastro_Empresa_Usuo_Mutuo_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        'Verifica se foi precionado Ctrl
        If e.Control = True Then
            ' The flag stays off while the shortcut runs, so focus changes caused by the clicked
            ' button don't fire lookups from the Id boxes' LostFocus. It is set back on after the
            ' Select.
            Me.ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B only swallow the key. The empty cases C, D, G, H, M and O do
                ' nothing and leave the key unsuppressed, so the focused control still receives
                ' it.
                Case Is = Keys.A
                    e.SuppressKeyPress = True
                Case Is = Keys.N
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Is = Keys.S
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Is = Keys.E
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Is = Keys.L
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Is = Keys.I
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Is = Keys.B
                    e.SuppressKeyPress = True
                Case Is = Keys.P
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Is = Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F, like Escape below, closes the form only while Fechar is enabled.
                    ' Otherwise it starts a new record through Novo, if that button can be
                    ' clicked.
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Is = Keys.C
                Case Is = Keys.D
                Case Is = Keys.G
                Case Is = Keys.H
                Case Is = Keys.M
                Case Is = Keys.O
            End Select
            Me.ibln_control_search = True
        Else
            ' With no modifier, these keys mirror the toolbar: F2 new, F3 search, F6 save, F7
            ' print, F8 delete and F10 default. F5, F11 and F12 are swallowed, and F4 and F9 pass
            ' through.
            If e.Alt = False AndAlso e.Shift = False Then
                Me.ibln_control_search = False
                Select Case e.KeyCode
                    Case Is = Keys.F2
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Is = Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Is = Keys.F5
                        e.SuppressKeyPress = True
                    Case Is = Keys.F6
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Is = Keys.F7
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Is = Keys.F8
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Is = Keys.F10
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Is = Keys.F11
                        e.SuppressKeyPress = True
                    Case Is = Keys.F12
                        e.SuppressKeyPress = True
                    Case Is = Keys.Escape
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Is = Keys.Return
                        ' Enter turns the flag on before moving focus, so this focus move, unlike
                        ' the others, runs the LostFocus of the control being left. Leaving Txt_Id
                        ' with a changed number therefore searches that number.
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Is = Keys.F4
                    Case Is = Keys.F9
                End Select
                Me.ibln_control_search = True
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The branch depends on the sender's caption, lowercased with the & accelerator removed,
        ' read after Rule_Button_Registration_Default has run. When the caption differs from
        ' CO_Rule_New, defaults are filled and Txt_Sigla gets focus; when it matches, Txt_Id gets
        ' focus.
        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            Me.Initialize_Value_Default()
            If Me.Txt_Sigla.Enabled = True Then Me.Txt_Sigla.Focus()
        Else
            If Me.Txt_Id.Enabled = True Then Me.Txt_Id.Focus()
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim int_Save_Condition As Integer = -1
        ' Non-numeric Id text is saved with Id 0. A Save result of 1 refreshes the buttons. A
        ' result of 2 asks whether to reactivate a disabled record, with No as the default answer.
        ' Any other value leaves the form as it is.
        Dim dbl_Id As Double = CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))

        int_Save_Condition = Mod_Query.Save(Me, Me.istr_Table_Name, dbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If int_Save_Condition = 1 Then

            'Habilitar controles de navegacao e tratar botoes
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf int_Save_Condition = 2 Then

            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' Reactivation takes an array of table names, and only this form's table is
                ' passed. The buttons are refreshed only if reactivation reports success.
                If Mod_Query.Save_Reactivate({Me.istr_Table_Name}, dbl_Id, "", "") Then
                    'Habilita controles e atualiza situcao botoes.
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' Non-numeric Id text is sent as 0. The buttons are reset with the delete rule only when
        ' Exclude returns True.
        If Mod_Query.Exclude(Me, Me.istr_Table_Name, CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "", "", True) Then
            'Chama limpeza de todos os controles
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles _
        Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' One handler serves the search button and the four navigation buttons. They are told
        ' apart by whether the lowercased button name contains a manager constant. The first match
        ' wins, so the search check comes first.
        With sender.Name.ToString.ToLower
            If .Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
                Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
            ElseIf .Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
                ' Next starts from the shown Id or 0, and Previous from the shown Id or 1. For
                ' example, with Txt_Id empty, Next searches from 0 and Previous from 1. First and
                ' Last ignore the Id.
                Me.Localizar(CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
            ElseIf .Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
                Me.Localizar(CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
            ElseIf .Contains(Clas_Objetos.CO_Btn_Manager_First) Then
                Me.Localizar(0, Clas_Objetos.CO_Navigate_First)
            ElseIf .Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
                Me.Localizar(0, Clas_Objetos.CO_Navigate_Last)
            End If
        End With

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Imprimir_Listagem_Cadastros(Me, Clas_Main.Integracao.BD_Falcon, Me.istr_Table_Name, "", False)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Caso Id em tela seja maior que zero
        If IsNumeric(Me.Txt_Id.Text) Then
            ' Only a numeric Id above zero is marked as default. Zero, negative or empty text does
            ' nothing.
            If CDbl(Me.Txt_Id.Text) > 0 Then
                ' Chama a função de registro padrão.
                Set_Default_Registry(Me.istr_Table_Name, CDbl(Me.Txt_Id.Text), "", "")
            End If
        End If

    End Sub

#End Region

#Region "BOTÕES DE NAVEGAÇÃO EM ENTIDADES FILHAS"

    Private Sub Tsp_Barra_Opcoes_Tsb_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Ponto_Notavel.Click

        ' Procedimento de forms
        Dim call_Basic_Form As New Clas_Forms.Call_Forms
        ' Desabilita controle para evitar que, ao clicar mais de uma vez no acesso rápido, seja duplicada a chamada das telas.
        sender.Enabled = False
        ' DoEvents processes pending messages so the disabled state takes effect before
        ' Call_Form_List runs. The called list receives the current Id, or 0 when Txt_Id is not
        ' numeric.
        Application.DoEvents()
        ' Id principal
        call_Basic_Form.Id = CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))
        ' Chamada de tela
        Call_Form_List(Me, sender, call_Basic_Form)
        ' Habilita conrole
        sender.Enabled = True
        Application.DoEvents()

    End Sub

#End Region

#Region "AUDITORIA"

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Opens the audit view for the shown record. Non-numeric Id text becomes 0.
        Visualize_Audit(Me, Me.istr_Table_Name, CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "")

    End Sub

#End Region

#Region "ROTINAS DE BOTÕES DE NAVEGAÇÃO DE CONTROLES FILHOS RELACIONAIS"

    ''' <summary>
    ''' Public, which late-bound calls through CallByName, such as the one in
    ''' Txt_Id_Sub_Tabelas_KeyDown, require.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Tipo_Pessoa.Click

        Clas_Objetos.Search_Sub_Table_Click(Me, sender, "", "", "", False)

    End Sub

    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Tipo_Pessoa.Click

        Dim call_Basic_Form As New Clas_Forms.Call_Forms
        Dim Txt_Id As TextBox = Nothing
        ' The Id box is found by replacing the registration-button prefix in the sender's name
        ' with the Id-box prefix and searching all nested controls. This relies on the two names
        ' differing only in those prefixes. If several matches exist, the last TextBox wins.
        Dim Ctrls_Id_Tipo() As Control = Me.Controls.Find(sender.Name.ToString.Replace(Clas_Objetos.CO_Button_Registration, Clas_Objetos.CO_TextBox_Id), True)
        Dim int_Indice As Integer = 0

        ''Buscar e armazenar controle de Id de tabela relacional
        For int_Indice = 0 To Ctrls_Id_Tipo.Length - 1
            If TypeOf Ctrls_Id_Tipo(int_Indice) Is TextBox Then
                Txt_Id = CType(Ctrls_Id_Tipo(int_Indice), TextBox)
            End If
        Next

        ''Setar Id da tabela relacional, caso contrario gravar 0
        call_Basic_Form.Id = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ''Tentativa de cadastramento de subtabelas relacionais
        Call_Form(Me, sender, call_Basic_Form)

    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ant_Tipo_Pessoa.Click, Btn_Reg_Pri_Tipo_Pessoa.Click, Btn_Reg_Prox_Tipo_Pessoa.Click, Btn_Reg_Ult_Tipo_Pessoa.Click

        ' Rotinas de navegação relacional.
        Clas_Objetos.Navigate_Sub_Tables(sender, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, CStr(sender.name), True, "", True, True, False, False, ""), "", "", Nothing)

    End Sub

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Pessoa.LostFocus

        If Me.ibln_control_search Then
            ' Searches only when the flag is on, the text is a positive number and it differs from
            ' the value captured on GotFocus. For example, entering with 4 and leaving with 4
            ' skips the lookup, while leaving with 9 runs it.
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                'Verificar se o Id já está localizado 
                If Me.idbl_Ctrl_Ids <> CDbl(sender.Text) Then
                    'Realizar a pesquisa
                    Clas_Objetos.Search_Sub_Table_LostFocus(Me, sender, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, CStr(sender.name), True, "", True, True, False, False, ""), "", "")
                End If
            End If
        End If

    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        If Me.ibln_control_search Then
            ' Same rule as the related box, but a changed value loads the main record through
            ' Localizar with no navigation type. Empty text is written back as 0, and a zero is
            ' left alone.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                'Verificar se o Id já está localizado 
                If Me.idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    'Realizar a pesquisa
                    Me.Localizar(CDbl(sender.Text), "")
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If

    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles _
        Txt_Id.GotFocus, Txt_Id_Tipo_Pessoa.GotFocus

        ' Skipped during Localizar and shortcut handling, so focus set by code keeps the Id that
        ' Localizar stored.
        If Me.ibln_control_search Then
            'Atribuir conteudo do campo selecionado
            sender.SelectAll()
            'Capturar o valor do atual controle em foco
            Me.idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If

    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles _
        Txt_Id.KeyPress, Txt_Id_Tipo_Pessoa.KeyPress

        'Aceita somente numeros inteiros
        Integer_Only(e.KeyChar, ControlChars.NullChar)

    End Sub

    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Tipo_Pessoa.KeyDown

        Dim Btn_Busca As Button = Nothing
        ' F3 in the related Id box runs that box's search button. The button's name is the box
        ' name with the Id-box prefix replaced by the search-button prefix. The last Button match
        ' is passed, with these key args, to the method named by
        ' CO_Method_Button_Search_Sub_Tables.
        If e.KeyCode = Keys.F3 Then
            'Suspender processamento de tecla
            e.SuppressKeyPress = True
            'Procurar e assinalar controle de localização
            Dim Ctrls_Id_Tipo() As Control = Me.Controls.Find(sender.Name.ToString.Replace(Clas_Objetos.CO_TextBox_Id, Clas_Objetos.CO_Button_Search), True)
            Dim int_Indice As Integer = 0
            For int_Indice = 0 To Ctrls_Id_Tipo.Length - 1
                If TypeOf Ctrls_Id_Tipo(int_Indice) Is Button Then
                    Btn_Busca = CType(Ctrls_Id_Tipo(int_Indice), Button)
                End If
            Next
            'Executar rotina de pesquisa
            CallByName(Me, Clas_Objetos.CO_Method_Button_Search_Sub_Tables, CallType.Method, Btn_Busca, e)
        End If

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        ' F3 in Txt_Id is suppressed here and clicks the toolbar search button instead.
        If e.KeyCode = Keys.F3 Then
            'Suspender processamento de tecla
            e.SuppressKeyPress = True
            'Executar rotina de pesquisa
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

#End Region

#Region "ROTINAS DE MANIPULAÇÃO DE FORMULÁRIO"

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles _
        Txt_Sigla.GotFocus, Txt_Descricao.GotFocus

        If Me.ibln_control_search Then
            'Atribuir conteudo do campo selecionado
            sender.SelectAll()
        End If

    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus

        ' Capitalization runs only on focus changes made by the user, so text loaded by Localizar
        ' is not rewritten when code moves focus.
        If Me.ibln_control_search Then
            'Capturar primeira letra para letra maiúscula
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If

    End Sub

#End Region

#Region "LOCALIZAR CADASTRO"

    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim int_Search_Condition As Integer = -1

        ' The flag stays off for the whole search, so fields and focus set by Search and by the
        ' code below don't start nested lookups from the focus handlers.
        Me.ibln_control_search = False
        'Pesquisa
        int_Search_Condition = Mod_Query.Search(Me, Me.ICtrl_Fields_Control_Search, CStr(IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name)), Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 leaves the buttons and the Id alone. A result of 1 stores the loaded Id,
        ' so leaving Txt_Id unchanged won't search again. A result of 0 resets Txt_Id to 0 and
        ' focuses it if it is enabled. Any result above -1 then refreshes the buttons with the
        ' search rule.
        If int_Search_Condition > -1 Then
            If int_Search_Condition = 1 Then
                Me.idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))
            ElseIf int_Search_Condition = 0 Then
                If Me.Txt_Id.Enabled = True Then
                    Me.Txt_Id.Text = "0"
                    Me.Txt_Id.Focus()
                End If
            End If
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Applied again after the button refresh, so Txt_Id ends up disabled whenever a criterion
        ' owner is set.
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then Me.Txt_Id.Enabled = False
        Me.ibln_control_search = True

    End Sub

    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)

        ' Configuração de parâmetros
        Dim dbl_Id As Double = Id
        Dim str_Table_Name As String = Table_Name
        ' The control lookup uses the table name without backticks, while the search gets the name
        ' as passed, with broad navigation from the given Id.
        Dim Ctrls_Fields() As Control = Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, "")
        ' Busca padrão.
        Search_Sub_Table_Default(dbl_Id, str_Table_Name, Ctrls_Fields, "", Clas_Objetos.CO_Navigate_Broad, "", "", Nothing)

    End Sub

#End Region

End Class
