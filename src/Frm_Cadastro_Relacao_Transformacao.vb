' Edits one transformation-ratio record. The constructor picks the table, or its `vw_` view when
' one exists, takes the caller's owner criterion, close callback and starting id, and builds the
' field list that `Localizar` hands to `Search`. Toolbar buttons and keyboard shortcuts both lead
' to save, delete, navigation, print and default-record actions. The shared flag
' `ibln_control_search` is cleared while a search or a shortcut runs, so the focus handlers on the
' id and value boxes do not fire during it. `Self_Description` rebuilds the description box from
' the four values whenever they are typed in, entered or left.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main

Partial Public Class Frm_Cadastro_Relacao_Transformacao

#Region "Declaração de variáveis públicas e constantes"
    ''' <summary>
    ''' Set from the caller's `Criterion_Owner`. When it is non-empty it is passed to `Search` and
    ''' `Search_Table_Dinamic`, and `Txt_Id` is disabled in Load and after every `Localizar`, so no
    ''' other id can be typed in.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty       'Chave estrangeira
    ''' <summary>
    ''' The id last loaded, or the one present when `Txt_Id` got focus. `Txt_Id_LostFocus` compares
    ''' against it so it does not search again for the same id. A positive value set in the
    ''' constructor makes Load open that record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0                         'Controle de ID novos eventos
    ''' <summary>
    ''' False while `Search` fills the fields or a shortcut runs. Every focus handler below checks
    ''' it, so text written by code does not trigger a nested `Localizar` or number formatting. Each
    ''' path that clears it sets it back to True.
    ''' </summary>
    Private ibln_control_search As Boolean = True               'Controle de pesquisas
    ''' <summary>
    ''' A method name called by name on the Owner in `FormClosing`. When it is empty, no call is
    ''' made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty 'Armazena o nome do método que exclui da lista, a instância deste registro.
#End Region

#Region "Declaração de variáveis privadas"
    Private istr_Table_Name As String = String.Empty            'Tabela
    Private istr_View_Name As String = String.Empty             'View
    ''' <summary>
    ''' Built once in `Initialize_Controls`, from the view's fields when the view exists and from
    ''' the table's fields otherwise.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing  'Estrutura de controle de campos
#End Region

#Region "Construtores e Inicializadores de código"

    Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        'Este método é chamado pelo designer
        InitializeComponent()

        'verificações e inicializações de variáveis e objetos
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The view name is the bare table name prefixed with `vw_`. When `Valid_Table_Exists`
        ' reports it missing, the field is emptied, and every later `IIf` on its length falls back
        ' to `istr_Table_Name`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' A Nothing coming from the caller is turned into an empty string, so the later
            ' `.Trim` calls on these fields do not fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive id is kept, and Load later searches it. The toolbar is set up for
            ' the owner criterion only on this branch, so a form opened with a criterion but id 0
            ' skips that setup.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Initialize_Controls is the only place that assigns ICtrl_Fields_Control_Search, which
        ' Localizar passes to Search; it runs before the constructor returns.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()

        'Método com procedimentos/comportamentos de campos de formulários
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, _
                                                         IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
        'Rotina para formatar campos de valores monetários
        Set_Format_Field_Decimal(Me, istr_Table_Name)

    End Sub

#End Region

#Region "Eventos do formulário"

    ''' <summary>
    ''' The Owner, when present, lends its icon. The form is centred on the Owner only when the
    ''' Owner is a list form.
    ''' </summary>
    Private Sub Frm_Cadastro_Relacao_Transformacao_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        'Centralizar formulário, de acordo com o seu pai( caso exista )
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Call Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30 'valor somado para especificar a altura da lista
            End If
        End If

        ' Without an owner criterion, the toolbar is set to the state used after a delete. With a
        ' criterion, the id box is locked, so records can only arrive through the owner.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        'Localizar registro caso tenha sido passado algum parametro
        If idbl_Ctrl_Ids > 0 Then
            ' This runs after the controls exist, so `Search` can fill them. The id comes from the
            ' constructor parameters.
            Call Localizar(idbl_Ctrl_Ids)
        End If

    End Sub

    Private Sub Frm_Cadastro_Relacao_Transformacao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Me.Owner IsNot Nothing Then
            'Ao fechar o form, nível de instância Mdi_Forms
            Me.Owner.BringToFront()
        End If
        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Relacao_Transformacao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Lets the owning list remove this instance from its own bookkeeping. `FormClosing` runs
        ' before `FormClosed`, so the owner is called while this form is still alive.
        If Me.Owner IsNot Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+arrows move through records and Ctrl+F3 opens the lookup. These are handled on key
    ''' release, and only when neither Alt nor Shift is held. Each action clicks its toolbar button
    ''' only if that button is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Relacao_Transformacao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Call Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Call Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Call Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Call Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each shortcut clicks its toolbar button only when the button is enabled and visible, so the
    ''' toolbar state decides what a key may do. The flag is cleared around the action so focus
    ''' moves caused by the button do not trigger id searches.
    ''' </summary>
    Private Sub Frm_Cadastro_Relacao_Transformacao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        'Teclas de atalho com Cntrl
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    ' Ctrl+A is swallowed and does nothing else.
                    e.SuppressKeyPress = True
                Case Keys.N 'Novo
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L 'Localizar
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I 'Imprimir
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B 'Bdgd
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then Call Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                Case Keys.P 'Padrão
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Call Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F 'Fechar
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled, Ctrl+F acts as Novo if that button is available.
                    ' Otherwise it closes the form, the same as Escape below.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These keys match a case but do nothing. Their keypress is not suppressed.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5 : e.SuppressKeyPress = True
                    Case Keys.F6 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F11 : e.SuppressKeyPress = True
                    Case Keys.F12 : e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' The flag is set back to True before focus moves, so the `LostFocus` of
                        ' the field being left runs normally. For example, leaving `Txt_Id` with a
                        ' new id searches for it.
                        ibln_control_search = True : e.SuppressKeyPress = True : Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                    Case Keys.F10

                End Select
                ibln_control_search = True
            End If
        End If
    End Sub

    'Click do botão fechar
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    'Click do botão novo
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The button text is read after `Rule_Button_Registration_Default` has run, lowercased and
        ' with the `&` mnemonic removed. A match with `CO_Rule_New` focuses the id box. Any other
        ' label focuses the first value box.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Valor_A.Enabled Then Txt_Valor_A.Focus()
        End If

    End Sub
#End Region

#Region "Ações da barra de ferramentas"

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim _reult_save As Integer = -1
        ' Non-numeric id text is saved as id 0.
        Dim _dbl_id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        _reult_save = Save(Me, istr_Table_Name, _dbl_id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' A result of 1 refreshes the toolbar. A result of 2, as the message states, means the
        ' record is deactivated, and it is reactivated only on Yes. Any other result leaves the
        ' form unchanged.
        If _reult_save = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf _reult_save = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                If Save_Reactivate(New String() {istr_Table_Name}, _dbl_id, "", "") = True Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when `Exclude` returns True.
        If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    'Click no evento localizar(acionado internamente pelos botões próximos/anterior)
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles _
        Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' One handler serves five buttons and dispatches on the lowercased button name. The first
        ' constant found in the name wins.
        Dim _tool_name As String = sender.Name.ToString.ToLower
        If _tool_name.Contains(CO_Btn_Manager_Search) Then
            ' Passes the same owner criterion that `Localizar` uses.
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf _tool_name.Contains(CO_Btn_Manager_Next) Then
            ' Non-numeric id text starts Next from 0 and Previous from 1. For example, an empty
            ' box gives `Localizar(0, Next)` or `Localizar(1, Previous)`.
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf _tool_name.Contains(CO_Btn_Manager_Previous) Then
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf _tool_name.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the current id, so both pass 0 with only the navigation type.
            Call Localizar(0, CO_Navigate_First)
        ElseIf _tool_name.Contains(CO_Btn_Manager_Last) Then
            Call Localizar(0, CO_Navigate_Last)
        End If

        _tool_name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric id above zero can be marked as the default record. Empty, zero or text
        ' ids do nothing.
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Call Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' The dialog is modal and owned by this form.
        Dim _form_dda As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        Call _form_dda.ShowDialog(Me)
    End Sub

    'Auditoria no banco
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Audit for the current id, or for 0 when the box is not numeric.
        Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
    End Sub

#End Region

#Region "Ações de outros campos"

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' A positive id searches only if it differs from the one stored on focus. For example,
            ' with 15 stored on focus, typing 15 again does nothing and typing 20 calls
            ' `Localizar(20)`. Blank text becomes "0". Other non-numeric text is left as it is.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = Convert.ToDouble(sender.text) Then
                    Call Localizar(Convert.ToDouble(sender.Text))
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Stores the id present on entry, which the `LostFocus` comparison relies on.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Filters each typed character through `Integer_Only`.
        Call Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_Numeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Valor_A.KeyPress, Txt_Valor_B.KeyPress, Txt_Valor_C.KeyPress, Txt_Valor_D.KeyPress
        ' `KeyPress` fires before the character reaches the box, so this description lags by one
        ' keystroke. `LostFocus` rebuilds it from the final text.
        Call Decimal_Only(sender, e, 19, 2)
        Call Self_Description()
    End Sub

    Private Sub Other_Fields_Numeric_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor_A.LostFocus, Txt_Valor_B.LostFocus, Txt_Valor_C.LostFocus, Txt_Valor_D.LostFocus
        If ibln_control_search Then
            ' Formats the value first, then rebuilds the description from the formatted text.
            Call Format_Number_Tag(sender)
            Call Self_Description()
        End If
    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor_A.GotFocus, Txt_Valor_B.GotFocus, Txt_Valor_C.GotFocus, Txt_Valor_D.GotFocus
        If ibln_control_search Then
            ' Replaces the formatted text with the plain numeric value, so editing starts from the
            ' raw number. Non-numeric text becomes 0.
            sender.text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
            Call Self_Description()
        End If
    End Sub

#End Region

#Region "Desenvolvimento particular desta tela"

    ''' <summary>
    ''' Only values above zero are joined, and a separator is added only after something is already
    ''' written. For example, A=600 and B=5 give "600X5", and A=600 and D=5 give "600-5 V". The
    ''' symbol is appended only when D is above zero.
    ''' </summary>
    Private Sub Self_Description()
        Dim _str_Descricao As String = String.Empty

        If IIf(IsNumeric(Txt_Valor_A.Text), Txt_Valor_A.Text, 0) > 0 Then _str_Descricao = Convert.ToDouble(IIf(IsNumeric(Txt_Valor_A.Text), Txt_Valor_A.Text, 0))
        If IIf(IsNumeric(Txt_Valor_B.Text), Txt_Valor_B.Text, 0) > 0 Then _str_Descricao = _str_Descricao & IIf(_str_Descricao.Trim <> "", Lbl_Valor_B.Text, "") & Convert.ToDouble(IIf(IsNumeric(Txt_Valor_B.Text), Txt_Valor_B.Text, 0))
        If IIf(IsNumeric(Txt_Valor_C.Text), Txt_Valor_C.Text, 0) > 0 Then _str_Descricao = _str_Descricao & IIf(_str_Descricao.Trim <> "", Lbl_Valor_C.Text, "") & Convert.ToDouble(IIf(IsNumeric(Txt_Valor_C.Text), Txt_Valor_C.Text, 0))
        If IIf(IsNumeric(Txt_Valor_D.Text), Txt_Valor_D.Text, 0) > 0 Then _str_Descricao = _str_Descricao & IIf(_str_Descricao.Trim <> "", Lbl_Valor_D.Text, "") & Convert.ToDouble(IIf(IsNumeric(Txt_Valor_D.Text), Txt_Valor_D.Text, 0)) & " " & Lbl_Simbolo.Text

        Txt_Descricao.Text = _str_Descricao
        ' Repaints the box at once, because this also runs from `KeyPress`.
        Txt_Descricao.Refresh()

    End Sub

    'Pesquisa e preenchimento do formulário
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")

        Dim _result As Integer = -1

        ' Without this, values written by `Search` into `Txt_Id` and the value boxes would fire
        ' their focus handlers, and `Txt_Id_LostFocus` could start another `Localizar` in the
        ' middle of this one.
        ibln_control_search = False 'trava gatilhos da pesquisa
        _result = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of 1 stores the loaded id. A result of 0 resets and focuses an enabled
        ' `Txt_Id`. Either way the toolbar goes to the search state. Any result below 0 leaves the
        ' fields and the toolbar as they were.
        If _result > -1 Then
            If _result = 1 Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf _result = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Re-applied after every search, whatever the result, so an owner criterion always keeps
        ' the id box locked.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
    End Sub

#End Region

End Class
