' A data-entry form for one table's records. The constructor builds a backtick-quoted table name
' from the form's own name, uses a "vw_" view instead when one exists, stores the caller's
' parameters and maps the form's controls to fields. Load then looks up the Id passed in, if any.
' Toolbar buttons and keyboard shortcuts all lead to a few click handlers, which call the
' Falcon_Dic query routines to save, exclude, search and navigate; after a successful result each
' one resets the toolbar through Rule_Button_Registration_Default. The ibln_control_search flag is
' shared state: the shortcut handlers and Localizar set it to False while they run, so the focus
' handlers skip their select-all, lookup and capitalisation work. When a Criterion_Owner is
' passed, Txt_Id is disabled, and closing the form can call back a named method on the owner.
Option Explicit On
Option Infer Off
Partial Public Class Frm_Cadastro_Tipo_Ligacao_Regulador
#Region "Atributos"
    ''' <summary>
    ''' Criterion passed by the caller. When it is non-empty, Load and every Localizar disable
    ''' Txt_Id, and it is passed to Search and Search_Table_Dinamic along with the table or view
    ''' name.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded or focused. Load uses a positive value for its first lookup,
    ''' Txt_Id_GotFocus takes a snapshot of it, and Txt_Id_LostFocus compares against that snapshot
    ''' to skip searching again for an unchanged Id.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the focus handlers, which act only while it is True. The shortcut handlers and
    ''' Localizar set it to False while they run and back to True at the end, so focus changes they
    ''' cause do not start another lookup or rewrite text.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called by name with this form as its argument when the
    ''' form is closing. When it is empty, no callback is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks, for example a normalised name abc becomes `abc`. Save,
    ''' exclude, set-default, print, audit and the search dialog all use this name, never the view.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Either "`vw_&lt;table&gt;`" or empty when the view check fails. Initialize_Controls and
    ''' Localizar use it instead of the table whenever it is non-empty.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls matched to the columns of the view or table, filled once by Initialize_Controls and
    ''' passed by Localizar to Mod_Query.Search.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing
#End Region

#Region "Construtor"
    ''' <summary>
    ''' Resolves the table and view names, stores the caller's parameters, then runs the field
    ''' discovery.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        '-------------------------------------------------------------------------------------------------
        'Essa chamada é exigida pelo designer do Windows Form.
        '-------------------------------------------------------------------------------------------------
        InitializeComponent()

        '-------------------------------------------------------------------------------------------------
        'Instanciando o Nome da Tabela
        '-------------------------------------------------------------------------------------------------
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' The backticks are stripped before the prefix is added, so `abc` gives `vw_abc` rather
        ' than a name with backticks inside it.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' An empty view name is the signal that Localizar and Initialize_Controls use to fall back
        ' to the table.
        If Not (Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "")) Then
            istr_View_Name = String.Empty
        End If

        '-------------------------------------------------------------------------------------------------
        'Evento: Instanciando os Parametros Externos enviados no Load desse Formulário. 
        '-------------------------------------------------------------------------------------------------
        If Not (IsNothing(Parameters_Forms)) Then
            ' A missing method name becomes empty, which makes FormClosing skip the owner
            ' callback.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), String.Empty, Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), String.Empty, Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is kept and triggers the toolbar rule for the criterion. With an
            ' Id of 0 or less, the form opens with no record loaded, even when a criterion was
            ' passed.
            If Parameters_Forms.Id > 0 Then
                ' Stored here and read by Load, which runs the first lookup after the form is
                ' shown.
                idbl_Ctrl_Ids = Parameters_Forms.Id
                '-------------------------------------------------------------------------------------------------
                'Registration:  Separação das Regras das Barras de ferramentas
                '-------------------------------------------------------------------------------------------------
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        '-------------------------------------------------------------------------------------------------
        'Evento: Carregando Controles.
        '-------------------------------------------------------------------------------------------------
        ' Runs on the UI thread, so the field array is ready before Load calls Localizar.
        Initialize_Controls()
    End Sub
#End Region

#Region "Métodos Exclusivos do Formulário"
    Private Sub Initialize_Controls()
        ' Runs on the UI thread, called from the constructor. It uses the view when one
        ' exists and otherwise the table, both without backticks. Localizar passes whatever this
        ' array holds at the time of its call.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
#End Region

#Region "Métodos Eventos - Form"
    ''' <summary>
    ''' Sets the icon and position from the owner, chooses between the default toolbar rule and a
    ''' locked Txt_Id based on the criterion, and finally loads the record passed in. The lookup
    ''' comes last so its result can change the toolbar state set just before.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Regulador_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-------------------------------------------------------------------------------------------------
        'Registration:  Controle da Estética da Tela
        '-------------------------------------------------------------------------------------------------
        If (Not (Me.Owner Is Nothing)) Then
            ' The form takes its icon from whichever form owns it.
            Me.Icon = Me.Owner.Icon
            ' Only when the owner's name contains the list-form prefix is the form centred on the
            ' owner and then shifted 30 pixels down. With any other owner, the form keeps its
            ' designer position.
            If (Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix)) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = (Me.Top + 30)
            End If
        End If

        '-------------------------------------------------------------------------------------------------
        'Regras que serão implementadas por esse formulário
        '-------------------------------------------------------------------------------------------------
        If (istr_Criterion_Owner.Trim.Length = 0) Then
            '-------------------------------------------------------------------------------------------------
            'Registration:  Separação das Regras do Formulário
            '-------------------------------------------------------------------------------------------------
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            '---------------------------------------------------------------------------------------------------------------------------------------------------
            'Se o Nome de Registro for Diferente do Nome: Novo Já Tenho idntificação então Desabilitando a sua Edição. 
            'Todo Critério Enviado.
            '---------------------------------------------------------------------------------------------------------------------------------------------------
            Txt_Id.Enabled = False
        End If

        '-------------------------------------------------------------------------------------------------
        'Localizar_Cadastro: Ids
        '-------------------------------------------------------------------------------------------------
        If idbl_Ctrl_Ids > 0 Then
            ' Broad navigation for the Id passed in. Localizar then resets the toolbar and, when a
            ' criterion is present, disables Txt_Id again.
            Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub

    ''' <summary>
    ''' Runs after FormClosing, so the owner callback has already been made by the time the owner is
    ''' brought forward.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Regulador_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not (Me.Owner Is Nothing) Then
            Me.Owner.BringToFront()
        End If
        ' Dispose is the last step, after the owner has been raised, so nothing on the form is
        ' used once it is released.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Notifies the owner while the form still exists, before FormClosed disposes it.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Regulador_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '-------------------------------------------------------------------------------------------------
        'Criar Método Para "Fechar" Formulário e sua Referência no Formulário Pai (Principal) (Opcional) 
        'Chamada do método F5 em qualquer Formulário Filho. Chamando Formulário Pai para Execução.
        '-------------------------------------------------------------------------------------------------
        If Not (Me.Owner Is Nothing) Then
            ' With a name such as "Remove_Form", this calls Owner.Remove_Form(Me) late-bound. The
            ' owner must expose a public method of that name that takes one argument.
            If (istr_Method_Exclude_Form_List.Trim.Length > 0) Then
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Record navigation on key release, handled only for Ctrl without Alt or Shift. Each
    ''' PerformClick ends in Tsp_Barra_Opcoes_Tsb_Localizar_Click, which chooses the action from the
    ''' button's name.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Regulador_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        '-------------------------------------------------------------------------------------------------
        'Responsável por implementar atalhos de Navegaçao de registro do Form
        '-------------------------------------------------------------------------------------------------
        If e.Control = True Then
            ' Ctrl+Alt or Ctrl+Shift combinations are ignored here.
            If e.Alt = False And e.Shift = False Then
                Select Case e.KeyCode
                    ' Ctrl+Up goes to the first record, Ctrl+Down to the last, and Ctrl+Left or
                    ' Ctrl+Right step one record back or forward.
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        ' The arrow shortcuts check only Enabled, so a button that is enabled but
                        ' hidden can still be clicked this way.
                        If (Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled) Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Anterior.Enabled) Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Proximo.Enabled) Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled) Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        ' Ctrl+F3 also requires the search button to be visible.
                        If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible) Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Press-time shortcuts. Ctrl plus a letter, or an unmodified function key, clicks the matching
    ''' toolbar button only when it is both enabled and visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Regulador_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        '-------------------------------------------------------------------------------------------------
        'Responsável por implementar atalhos que serão disparados nesse formulário
        '-------------------------------------------------------------------------------------------------
        If e.Control Then
            ' Cleared before any click so that focus changes caused by the button handlers do not
            ' start Txt_Id lookups. It is restored at the end, whether or not a case matched.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A is matched only to suppress the key press; it does nothing else.
                Case Keys.A
                    'Selecionar tudo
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
                    ' Unlike the other cases, this uses And, so Visible is read even when Enabled
                    ' is False; the outcome is the same.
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
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                    End If
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                ' Ctrl+F acts like Escape: when Fechar is disabled it starts a new record instead
                ' of closing, and otherwise it closes the form.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' Ctrl+C, D, G, H, M and O are matched with no action and no suppression, so the
                ' key press still reaches the focused control.
                Case Keys.C
                    'Copiar
                Case Keys.D
                    'Habilitar Suspender
                Case Keys.G
                    'habilitar Generalizar
                Case Keys.H
                    'habilitar Usuario/Data
                Case Keys.M
                    'Histórico - Não utilizado
                Case Keys.O
                    'Habilitar Padrão
            End Select
            ' Restored after every Ctrl key, matched or not.
            ibln_control_search = True
        Else
            ' Without Ctrl, only keys pressed with neither Alt nor Shift are handled. The function
            ' keys mirror the Ctrl letters: F2 is Novo, F3 Localizar, F6 Salvar, F7 Imprimir, F8
            ' Excluir and F10 Padrao.
            If e.Alt = False And e.Shift = False Then
                ibln_control_search = False
                Select Case e.KeyCode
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
                    ' F5, F11 and F12 are suppressed with no action.
                    Case Keys.F5
                        e.SuppressKeyPress = True
                        'Atualizar (Recarregar Forms)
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
                        'Maximização de Tela - Não Utilizado
                    Case Keys.F12
                        e.SuppressKeyPress = True
                        'Proximo Campo - Não usado pelo Forms
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        ' Escape starts a new record while Fechar is disabled and closes the form
                        ' otherwise.
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' Set back to True before focus moves, so that leaving Txt_Id with Enter
                        ' runs its lookup in Txt_Id_LostFocus.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        ' Enter behaves like Tab: it moves forward to the next tab stop, including
                        ' nested controls, without wrapping past the last one.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    ' F4 and F9 are matched with no action and no suppression.
                    Case Keys.F4
                    Case Keys.F9
                End Select
                ' Restored for every unmodified key, matched or not.
                ibln_control_search = True
            End If
        End If
    End Sub
#End Region

#Region "Métodos Eventos - Menu Tools Bars"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        '-------------------------------------------------------------------------------------------------
        'Fechar Formulário
        '-------------------------------------------------------------------------------------------------
        Me.Close()
    End Sub

    ''' <summary>
    ''' Applies the default rule with the Novo button's text, then puts the cursor in Sigla or Id.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        '-------------------------------------------------------------------------------------------------
        'Novo Registro
        '-------------------------------------------------------------------------------------------------
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The button text is lowercased and its mnemonic "&" removed, so "&Novo" becomes "novo".
        ' Because the comparison follows the rule call above, it uses whatever text that call left
        ' on the button. If the text differs from CO_Rule_New, focus goes to Sigla; if it matches,
        ' focus goes to Id.
        If (sender.Text.ToString().ToLower.Replace("&", "") <> Falcon_Dic.Clas_Objetos.CO_Rule_New) Then
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the record on screen under the table name and then acts on Save's return code.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        '-------------------------------------------------------------------------------------------------
        'Registration:  Save in table
        '-------------------------------------------------------------------------------------------------
        Dim iint_Return As Integer = -1
        ' Non-numeric text such as "" or "abc" becomes 0, and that value is passed to Save as the
        ' Id.
        Dim idbl_Id As Double = CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double)
        iint_Return = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, idbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        '-------------------------------------------------------------------------------------------------
        'Clicando em Novo. Preparando Orientação do Usuário. Sigla Desabilitada. Cursor no campo Sigla.
        '-------------------------------------------------------------------------------------------------
        If iint_Return = 1 Then
            ' A return of 1 resets the toolbar and 2 asks whether to reactivate the record; any
            ' other value leaves the form as it is.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_Return = 2 Then
            ' The default button is No, so pressing Enter at the prompt declines reactivation.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System _
                               , MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Save_Reactivate takes an array of table names, here just this one. The toolbar
                ' is reset only when it returns True.
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, idbl_Id, "", "") Then
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Excludes the record with the Id on screen, using 0 for non-numeric text.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        '-------------------------------------------------------------------------------------------------
        'Excluíndo/Deletando Registro
        '-------------------------------------------------------------------------------------------------
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double), "", "", True) Then
            ' The toolbar is reset only when Exclude returns True; otherwise the form is left
            ' unchanged.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons. It picks the action by testing the lowercased button name
    ''' against each constant in turn, so the first constant the name contains decides the branch.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        '-------------------------------------------------------------------------------------------------
        'Gerenciador de Navegação dos ToolBar Localizar, Anterior, Proximo e Ultimo. Optei por um único static para reduzir a Qtidade de Linhas de Códigos. 
        'Só implemendo em pontos estátigo e alteração do Código. 
        '-------------------------------------------------------------------------------------------------
        Dim istr_Btn_Name As String = sender.Name.ToString().ToLower()
        If istr_Btn_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            ' Opens the search dialog on the table name, not the view, filtered by the criterion.
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, _
                                              Me.istr_Table_Name, Me.istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf istr_Btn_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next uses 0 when the Id text is not numeric, while Previous below uses 1. An empty
            ' Txt_Id therefore passes 0 to Next and 1 to Previous.
            Me.Localizar(CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf istr_Btn_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            Me.Localizar(CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Double), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf istr_Btn_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last pass Id 0 and rely only on the navigation type.
            Me.Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf istr_Btn_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Me.Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If
        istr_Btn_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        '-------------------------------------------------------------------------------------------------
        'Imprimir Modelo de Impressão
        '-------------------------------------------------------------------------------------------------
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    ''' <summary>
    ''' Marks the record on screen as the table's default record.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        '-------------------------------------------------------------------------------------------------
        'Registration:  Set Default Id in Table Manager
        '-------------------------------------------------------------------------------------------------
        If IsNumeric(Txt_Id.Text) Then
            ' Only a positive numeric Id is passed on; "0", "" and non-numeric text are ignored.
            If CType(Txt_Id.Text, Double) > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CType(Txt_Id.Text, Double), "", "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the other form modally with this form as its owner, blocking until it closes.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        '-------------------------------------------------------------------------------------------------
        'Chamar Formulário Bdgd
        '-------------------------------------------------------------------------------------------------
        Dim frmBdgd As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        frmBdgd.ShowDialog(Me)
    End Sub
#End Region

#Region "Métodos Eventos - Controles StatusBar"
    ''' <summary>
    ''' A double-click on the status bar shows the audit data for the current Id, using 0 when the
    ''' text is not numeric.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        '-------------------------------------------------------------------------------------------------
        'Clique Duplo no Status Bar
        '-------------------------------------------------------------------------------------------------
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double), "")
    End Sub
#End Region

#Region "Métodos Eventos - Controles: Txt_Id"
    ''' <summary>
    ''' Runs a lookup when the user leaves Txt_Id with a new positive Id, but only while
    ''' ibln_control_search is True.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        '-------------------------------------------------------------------------------------------------
        'SendKeys - Physical Movement in Txt_Id Control
        '-------------------------------------------------------------------------------------------------
        If ibln_control_search Then
            ' Text "12" gives 12, which passes the test; "0", "-5" and "x" all fail it.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' Compared with the snapshot taken in GotFocus, so leaving the field without
                ' changing "12" does not search again.
                If idbl_Ctrl_Ids <> System.Convert.ToDouble(sender.text) Then
                    ' The text is converted to Double when passed, and the empty navigation type
                    ' asks for that exact Id.
                    Localizar(sender.Text, "")
                End If
            Else
                ' Only empty text is replaced with "0". Text such as "-5" or "0" stays as typed.
                If (sender.Text.ToString.Trim.Length = 0) Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selects the whole Id when the field gets focus and takes a snapshot of its value for the
    ''' comparison in LostFocus.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        '-------------------------------------------------------------------------------------------------
        'SendKeys - Physical Movement in Txt_Id Control
        '-------------------------------------------------------------------------------------------------
        If ibln_control_search Then
            sender.SelectAll()
            ' Non-numeric text gives a snapshot of 0, so any positive Id typed afterwards counts
            ' as changed.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    ''' <summary>
    ''' Each typed character is passed to Integer_Only together with a null character.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
                           Handles Txt_Id.KeyPress
        '-------------------------------------------------------------------------------------------------
        'Criação de Método para controle de numeração inteira de caracteres digitados.
        '------------------------------------------------------------------------------------------------
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        '-------------------------------------------------------------------------------------------------
        'KeyDown - Pysical Movement in Txt_Id Control
        '-------------------------------------------------------------------------------------------------
        Select Case e.KeyCode
            Case Keys.F3
                e.SuppressKeyPress = True
                ' Inside Txt_Id, F3 clicks the search button without checking whether it is
                ' enabled or visible.
                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End Select
    End Sub
#End Region

#Region "Métodos Eventos - Controles Outros"
    ''' <summary>
    ''' Shared by Descricao and Sigla; the whole text is selected on entry unless the gate is False.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        '-------------------------------------------------------------------------------------------------
        'SelectAll All Fields Control (Select All Text)
        '-------------------------------------------------------------------------------------------------
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Attached only to Txt_Descricao. Its text is passed through Get_First_ToUpper when focus
    ''' leaves, unless the gate is False.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        '-------------------------------------------------------------------------------------------------
        'Put Text in Field Control First in Uppercase Letter
        '-------------------------------------------------------------------------------------------------
        If ibln_control_search Then
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString(), False)
        End If
    End Sub

#End Region

#Region "Método Padrão para Localizar Registro no Banco de Dados"
    ''' <summary>
    ''' Public lookup used by Load, by navigation and by Txt_Id_LostFocus. It fills the mapped
    ''' controls through Mod_Query.Search and then sets the Id snapshot, the toolbar and the state
    ''' of Txt_Id from the return code.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        '-------------------------------------------------------------------------------------------------
        'Registration:  Localizar Registro no Banco de Dados
        '-------------------------------------------------------------------------------------------------
        Dim iint_Return As Integer = -1
        ' Cleared first, so the control changes and Txt_Id.Focus below do not set off another
        ' lookup through the focus handlers.
        Me.ibln_control_search = False
        ' Searches the view when one exists and the table otherwise, passing the criterion and
        ' navigation type unchanged.
        iint_Return = Falcon_Dic.Mod_Query.Search(Me, Me.ICtrl_Fields_Control_Search, _
                                                        IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name), Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)
        ' A negative return skips the snapshot update and the toolbar reset; only the Txt_Id lock
        ' and the gate reset below still run.
        If iint_Return > -1 Then
            If iint_Return = 1 Then
                ' For a found record (1), the snapshot is read back from Txt_Id after Search, so
                ' it holds the Id actually shown, not the Id requested.
                idbl_Ctrl_Ids = CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double)
            ElseIf iint_Return = 0 Then
                '-------------------------------------------------------------------------------------------------
                'Setando Estado Inicial dos Formulários - Sem Registros. Cursor na Sigla. (Usuário Notificações)
                '-------------------------------------------------------------------------------------------------
                If Txt_Id.Enabled Then
                    ' With no record (0), an enabled Txt_Id is reset to "0" and focused for a new
                    ' entry.
                    Txt_Id.Text = "0"
                    Txt_Id.Focus()
                End If
            End If
            ' Runs for every return of 0 or more.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        '-------------------------------------------------------------------------------------------------
        'Registration: Critério Envolvido (Criterion_Owner). Envolve Normalmente: Pais e Delimitações para
        '              Será fixo (Aparecer em um Cadastro Pais ou de Delimitação, mas não começará com ele)
        '-------------------------------------------------------------------------------------------------
        If istr_Criterion_Owner.Trim.Length > 0 Then
            ' Placed after the toolbar rule, so Txt_Id ends disabled whenever a criterion is set,
            ' whatever the calls above left.
            Txt_Id.Enabled = False
        End If
        ' The gate is reopened only at the end, after every control change made by the lookup.
        Me.ibln_control_search = True
    End Sub
#End Region
End Class
