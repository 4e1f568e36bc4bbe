' Manages one registration table: it loads, saves, deletes, searches, prints and audits its
' records by calling shared helpers with a table name derived from the form's own name. The
' constructor sets up the table name, an optional `vw_` view and the optional caller parameters,
' then builds the list of field controls. Load positions the form, sets the toolbar state and can
' load a record passed in. Toolbar clicks, keyboard shortcuts and the Id box all end in
' `Localizar`, `Save`, `Exclude` or `Search_Table_Dinamic`. The shared flag `ibln_control_search`
' mutes the focus-driven lookups while shortcuts or loads move focus around.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table

Partial Public Class Frm_Cadastro_Tipo_Eq_Transformador
#Region "Variáveis"
    ''' <summary>
    ''' Owner criterion passed by the caller and forwarded to every search. When it is non-empty,
    ''' Txt_Id is kept disabled and the Load handler skips the default toolbar rule.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record currently loaded, or the Id held when Txt_Id got focus. Txt_Id_LostFocus
    ''' compares against it to avoid reloading the same record. The constructor also uses it to
    ''' carry a preload Id through to Load.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the Txt_Id and text field focus handlers. It is False while key shortcuts and
    ''' Localizar run, so focus changes they cause do not start a new lookup or re-select text.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called late-bound with this form as its argument when
    ''' the form is closing.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks, built in the constructor and passed to the save, delete,
    ''' print, default and audit helpers.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to table or view fields, filled once in the constructor; Localizar hands this
    ''' array to Search so the result can be written into them.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing
#End Region

#Region "Construtor"
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        ' Esta chamada é exigida pelo designer.
        InitializeComponent()
        ' Adicione qualquer inicialização após a chamada InitializeComponent().

        istr_Table_Name = ("`" & Normalize_Table_Name(Name.ToString()) & "`")
        ' The view name is the table name with its backticks removed, prefixed with `vw_` and
        ' re-quoted. For example, a table "`tipo`" gives "`vw_tipo`".
        istr_View_Name = ("`vw_" & istr_Table_Name.Replace("`", "") & "`")
        ' An empty view name means no view exists, so Initialize_Controls and Localizar fall back
        ' to the table.
        If (Valid_Table_Exists(istr_View_Name, "") = False) Then
            istr_View_Name = ""
        End If

        If (Not IsNothing(Parameters_Forms)) Then
            ' Concatenating "" with the IIf result turns the Object into a String and turns a
            ' missing value into "". The same pattern is used for the owner criterion on the next
            ' line.
            istr_Method_Exclude_Form_List = ("" & IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List))
            istr_Criterion_Owner = ("" & IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))
            ' Only a positive Id is kept for preloading. Load then calls Localizar with it, and
            ' the toolbar is prepared for the owner criterion here.
            If (Parameters_Forms.Id > 0) Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The search field list is built on the UI thread so it is ready before Load runs a search.
        Initialize_Controls()
    End Sub
#End Region

#Region "Inicializas as Variáveis de Controles"
    Private Sub Initialize_Controls()
        ' Field controls are matched against the view when one exists, otherwise against the
        ' table, using the name without backticks.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
#End Region

#Region "Eventos"
    Private Sub Frm_Cadastro_Tipo_Eq_Transformador_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Without an owner the form keeps its default icon and position.
        If (Not Owner Is Nothing) Then
            Me.Icon = Owner.Icon
            ' A form opened from a list form is centred over that list and then moved 30 pixels
            ' down.
            If (Owner.Name.Contains(CO_Form_List_Prefix)) Then
                Center_Form_By_Owner(Me, Owner)
                Me.Top += 30
            End If
        End If
        'Para Cadastro tem que obrigatório passar um parâmetro Criterion_Owner para poder excluir
        If (Not CBool(IIf(istr_Criterion_Owner.Trim().Length > 0, True, False))) Then
            ' Without an owner criterion, the default toolbar rule is applied using the delete
            ' button's caption. With one, the Id can't be typed, so the record stays the one
            ' supplied.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Runs after the toolbar state is set, so the loaded record's button state overrides it.
        If (idbl_Ctrl_Ids > 0) Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Eq_Transformador_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If (Not Owner Is Nothing) Then Owner.BringToFront()
        ' The form is disposed as soon as it closes, so it can't be shown again after closing.
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Eq_Transformador_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If (Not Owner Is Nothing) Then
            ' The owner is notified only when a method name was supplied. That name must exist on
            ' the owner as a method that accepts one argument, or the late-bound call throws at
            ' runtime.
            If (istr_Method_Exclude_Form_List.Trim().Length > 0) Then
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

#Region "Teclas Atalhos"
    'Tecla com o Comando Direcional atribuido
    Private Sub Frm_Cadastro_Tipo_Eq_Transformador_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Navigation shortcuts run on KeyUp and only for Ctrl without Alt or Shift. Each one
        ' clicks its toolbar button only if that button is enabled, so button state decides what
        ' is allowed.
        If e.Control Then
            'Ctrl + Alt + 
            If (e.Alt = False AndAlso e.Shift = False) Then
                'Ctrl + 
                Select Case e.KeyCode
                    ' Ctrl+Up goes to the first record, Ctrl+Left to the previous, Ctrl+Right to
                    ' the next and Ctrl+Down to the last. Ctrl+F3 opens the search.
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True) Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                        Exit Select
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True) Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                        Exit Select
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True) Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                        Exit Select
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True) Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                        Exit Select
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                        Exit Select
                End Select
            End If
        End If
    End Sub

    'Tecla com o Comando Ctrl com uma letra
    Private Sub Frm_Cadastro_Tipo_Eq_Transformador_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ' The flag is lowered before any button click, so focus moves during the click don't
            ' fire a Txt_Id lookup. It is restored at the end of this branch.
            ibln_control_search = False

            'Ctrl + 
            Select Case e.KeyCode
                ' Ctrl+A is swallowed with no action.
                Case Keys.A
                    'Selecionar todos
                    e.SuppressKeyPress = True
                    Exit Select
                Case Keys.N
                    'Novo..
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                    Exit Select
                Case Keys.S
                    'Salvar..
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                    Exit Select
                Case Keys.E
                    'Excluir
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                    Exit Select
                Case Keys.L
                    'LOcalizar
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                    Exit Select
                Case Keys.I
                    'Imprimir
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                    Exit Select
                ' Ctrl+B is swallowed with no action, even though its note says close.
                Case Keys.B
                    'Fechar Formulário
                    e.SuppressKeyPress = True
                    Exit Select
                Case Keys.P
                    'Limpar/Padrão
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                    Exit Select
                ' Ctrl+F closes the form when Fechar is enabled. When Fechar is disabled, it
                ' clicks Novo instead, if Novo is enabled and visible.
                Case Keys.F
                    'Fechar Formulário
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False) Then
                        If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                    Exit Select
                ' Ctrl+C, D, G, H, M and O are matched but do nothing and are not suppressed, so
                ' the focused control still receives them.
                Case Keys.C
                    'Código
                    Exit Select
                Case Keys.D
                    'Data Atual
                    Exit Select
                Case Keys.G
                    'Gravar
                    Exit Select
                Case Keys.H
                    'Hora Atual
                    Exit Select
                Case Keys.M
                    'Alterar a Cor da Fonte
                    Exit Select
                Case Keys.O
                    'Cor do Plano de Fundo
                    Exit Select
            End Select
            ibln_control_search = True
            ' Leaving here keeps Ctrl combinations out of the function-key branch below.
            Exit Sub
        End If

        ' Function keys, Escape and Enter are handled only without Alt or Shift.
        If (e.Alt = False AndAlso e.Shift = False) Then
            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.F2
                    'Novo..
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                    Exit Select
                Case Keys.F3
                    'Localizar
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                    Exit Select
                ' F5, F11 and F12 are swallowed with no action.
                Case Keys.F5
                    'Visualizar Histórico
                    e.SuppressKeyPress = True
                    Exit Select
                Case Keys.F6
                    'Salvar
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                    Exit Select
                Case Keys.F7
                    'Imprimir
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                    Exit Select
                Case Keys.F8
                    'Excluir
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                    Exit Select
                Case Keys.F10
                    'Padrão
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                    Exit Select
                Case Keys.F11
                    'Ultimo
                    e.SuppressKeyPress = True
                    Exit Select
                Case Keys.F12
                    'Proximo
                    e.SuppressKeyPress = True
                    Exit Select
                ' Escape follows the same close-or-new rule as Ctrl+F.
                Case Keys.Escape
                    'Fechar
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False) Then
                        If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                    Exit Select
                Case Keys.Enter
                    ' The flag is raised before focus moves, so leaving Txt_Id with Enter does
                    ' trigger the lookup in Txt_Id_LostFocus. Focus moves forward over tab stops,
                    ' including nested controls, without wrapping.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Exit Select
                ' F4 and F9 are matched but do nothing and are not suppressed.
                Case Keys.F4
                    'Menu de Ações
                    Exit Select
                Case Keys.F9
                    'Abrir
                    Exit Select
            End Select
            ibln_control_search = True
        End If
    End Sub
#End Region

    'Fechar Formulário
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub

    'Apresenta/Cria um cadastro
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is lowered and stripped of its mnemonic "&" before being compared. When it
        ' matches the new-record rule, focus goes to the Id box; otherwise it goes to Sigla, each
        ' only if enabled.
        If (sender.Text.ToString().ToLower().Replace("&", "") = CO_Rule_New) Then
            If (Txt_Id.Enabled) Then Txt_Id.Focus()
        Else
            If (Txt_Sigla.Enabled) Then Txt_Sigla.Focus()
        End If
    End Sub

    'Salva um cadastro
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_Rst As Integer = -1
        ' A non-numeric Id is saved as 0.
        Dim ldbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))

        lint_Rst = Save(Me, istr_Table_Name, ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' Result 1 refreshes the toolbar. Result 2 asks whether to reactivate, with No as the
        ' default button, and refreshes only if the reactivation succeeds. Any other result leaves
        ' the form as it is.
        If (lint_Rst = 1) Then 'Normal
            'Atualizando os dados dos componentes se for inclusão.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf (lint_Rst = 2) Then 'Registro Desativado
            If (MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes) Then
                If (Save_Reactivate(New String() {istr_Table_Name}, ldbl_Id, "", "")) Then
                    'Atualizando os dados dos componentes se for inclusão.
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    'Excluir um cadastro
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Delete uses the Id box, with 0 when it is not numeric, and refreshes the toolbar only
        ' when the helper reports success.
        If (Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), "", "", True)) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    'Localizar um cadastro
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click
        ' One handler serves five buttons and tells them apart by a substring of the lowercased
        ' control name. The first matching test wins, so the order of the tests matters.
        Dim lstr_Name As String = sender.Name.ToString().ToLower()

        If (lstr_Name.Contains(CO_Btn_Manager_Search)) Then
            ' Search opens the generic table search with the owner criterion and the default
            ' callback method name.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf (lstr_Name.Contains(CO_Btn_Manager_Next)) Then
            ' Next starts from the Id shown, or from 0 when the box is not numeric.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf (lstr_Name.Contains(CO_Btn_Manager_Previous)) Then
            ' Previous falls back to 1, not 0, when the Id box is not numeric.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf (lstr_Name.Contains(CO_Btn_Manager_First)) Then
            ' First and Last ignore the Id and pass 0.
            Localizar(0, CO_Navigate_First)
        ElseIf (lstr_Name.Contains(CO_Btn_Manager_Last)) Then
            Localizar(0, CO_Navigate_Last)
        End If
        lstr_Name = Nothing
    End Sub
#End Region

#Region "Botões de Ferramentas - Imprimir"
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the table's registration report with the value 1 passed through unchanged.
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    'Coloca o registro como padrão
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric Id above zero can be marked as the default record; anything else is
        ' ignored.
        If (IsNumeric(Txt_Id.Text)) Then
            If (Convert.ToDouble(Txt_Id.Text) > 0) Then
                Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    'Visualizar Histórico dos Dados quando houver Inclusão, Alteração e Exclusão.
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit history for the shown Id, or for 0 when
        ' it is not numeric.
        Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), "")
    End Sub
#End Region

#Region "Em geral..."

#Region "Id"
    'Ao sair do campo. verificar se o valor já existe.
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        ' Lookups on leaving the box happen only when the flag is raised. For example, focus
        ' enters with 15 (stored as idbl_Ctrl_Ids) and the user types 20: 20 differs from 15, so
        ' Localizar(20) runs. Leaving with 15 unchanged loads nothing.
        If (ibln_control_search) Then
            ' IIf returns an Object, so this comparison is late-bound. Zero and non-numeric text
            ' skip the lookup.
            If (IIf(IsNumeric(sender.Text), sender.Text, 0) > 0) Then
                If (idbl_Ctrl_Ids <> Convert.ToDouble(sender.text)) Then
                    Localizar(Convert.ToDouble(sender.Text), "")
                End If
            Else
                ' Only empty text is reset to "0"; non-numeric text is left as typed.
                If (sender.Text.ToString().Trim().Length = 0) Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    'Ao entrar no campo.
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        With sender
            If (ibln_control_search) Then
                ' Text is selected and the entry value stored only when the flag is raised, so
                ' focus set by Localizar keeps the value Localizar recorded.
                .SelectAll()
                'Armazenando o valor inicial, para nao permitir que seja cadastrado este valor por segurança.
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            End If
        End With
    End Sub

    'Não permite nenhum caracter ou espaço, somente números.
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Each typed character is filtered through Integer_Only before the box accepts it.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    'Função para ao pressionar a tecla, abrir o formulário de pesquisa.
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 here opens the search directly, without the enabled and visible checks the form-level
        ' shortcut makes.
        If (e.KeyCode = Keys.F3) Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Sigla and Descricao select their whole text on focus, except while shortcuts or loads hold
    ''' the flag down.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If (ibln_control_search) Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Descricao is reformatted on leaving, through Get_First_ToUpper.
        If (ibln_control_search) Then sender.Text = Get_First_ToUpper(sender.Text.ToString(), False)
    End Sub
#End Region

#Region "Funções"
    'Declara uma procedure para carregar os dados.
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim lint_Rst As Integer = -1

        ' Lowering the flag stops the Txt_Id.Focus call below from starting another lookup through
        ' the focus handlers.
        ibln_control_search = False
        ' Reads come from the view when it exists. The owner criterion and navigation type narrow
        ' or move the lookup, and the result fills ICtrl_Fields_Control_Search.
        lint_Rst = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' A negative result skips all state updates, including the toolbar refresh.
        If (lint_Rst > -1) Then
            If (lint_Rst = 1) Then 'Ok.
                ' After a successful load, the Id now shown becomes the reference that
                ' Txt_Id_LostFocus compares against.
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))
            ElseIf (lint_Rst = 0) Then 'Registro não encontrado.
                ' When nothing is found, the Id is reset to 0 and refocused, but only if the box
                ' is editable.
                If (Txt_Id.Enabled = True) Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            'Atualizando os dados dos componentes se for inclusão.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' The Id box is disabled again whenever an owner criterion exists, since the toolbar rule
        ' above may have changed it.
        If (istr_Criterion_Owner.Trim().Length > 0) Then
            Txt_Id.Enabled = False
        End If
        ' The flag is restored on every path, including a negative result.
        ibln_control_search = True
    End Sub
#End Region
End Class
