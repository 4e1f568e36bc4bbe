' Provides a record-editing form for one database table whose name comes from the form's own Name,
' with an optional view used for reads. The constructor settles the table and view names, takes
' caller parameters and builds the list of field controls; Load then positions the form and, if
' the caller gave an Id, fetches that record through Localizar. Toolbar buttons, keyboard
' shortcuts and the Txt_Id focus events all end in shared helpers (Search, Save, Exclude,
' Rule_Button_Registration_Default) that get this form and its table name. The ibln_control_search
' flag is shared state: keyboard dispatch and Localizar clear it so that focus changes they cause
' do not start a second search or reformat fields, and set it again afterwards.
Imports Falcon_Sys
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Rel




Partial Public Class Frm_Cadastro_Tipo_Resistencia_Regulatoria

#Region "Controles de Alias"

    ''' <summary>
    ''' When non-empty, Txt_Id is disabled both in Load and at the end of every Localizar, and the
    ''' value is passed to Search and to the search dialog; an empty string leaves Txt_Id editable.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the Id last loaded or seen by Txt_Id. It is first set from the caller's Id so Load can
    ''' fetch it, then reset on each Txt_Id GotFocus. Txt_Id_LostFocus only searches when the typed
    ''' value differs from it. For example, focus enters with "12", the user types 15, and LostFocus
    ''' sees 12 &lt;&gt; 15 and calls Localizar(15).
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate checked by every field focus handler. While it is False, focus events select nothing,
    ''' search nothing and format nothing, which keeps shortcut dispatch and Localizar from setting
    ''' off a nested search.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form that FormClosing invokes late-bound, passing this form.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

#End Region

#Region "Variáveis da Tabela"

    ''' <summary>
    ''' Table name wrapped in backticks. Callers that need the bare name strip them with Replace.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backticked view name, or empty when no such view exists. Reads use it when it is present and
    ''' otherwise fall back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty

#End Region

#Region "Listas"

    ' Controles que serão usados no Select dos Eventos Key Press Event
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing

#End Region

#Region "Inicialização dos Controles"

    ''' <summary>
    ''' InitializeComponent must run first, because the designer code sets Me.Name, and the table
    ''' name is derived from it.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        MyBase.New()

        InitializeComponent()

        'Parte QUE NÃO pode ser alterada
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The backticks are removed and then re-wrapped around the prefixed name. For example, a
        ' normalized name abc gives `abc` for the table and `vw_abc` for the view.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' Clearing the name here is what makes Initialize_Controls and Localizar take the
        ' table-name branch of their Trim.Length = 0 tests.
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        'Parametros do form
        If Not IsNothing(Parameters_Forms) Then
            ' A Nothing property becomes an empty string so that later .Trim calls on these fields
            ' cannot raise a NullReferenceException.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is stored. Zero or a negative value leaves idbl_Ctrl_Ids at 0, so
            ' Load fetches nothing.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id

                ' The toolbar is adjusted for the owner criterion only when the caller also
                ' supplied a record Id.
                Call Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Initialize_Controls
        '----------------------
        Call Initialize_Controls()
        '----------------------

    End Sub

    ''' <summary>
    ''' Must run after istr_View_Name is final, since the list of searchable field controls is built
    ''' from the view's columns when the view exists and from the table's otherwise. Decimal
    ''' formatting always uses the table name.
    ''' </summary>
    Private Sub Initialize_Controls()
        'Populando array de controles field para buscas
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

        'Formatar controle de valores decimal
        Call Clas_Objetos.Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

    ''' <summary>
    ''' Copies the owner's icon. When the owner's Name contains the list-form prefix, the form is
    ''' centered on the owner and then moved 30 pixels down. A form with no owner keeps its own icon
    ''' and position.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Resistencia_Regulatoria_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        'Dessa forma é possível ver se quem chamou o formulário é o formulário de lista ou ele mesmo
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon

            'Se o Owner deste formulário for um form de lista, então ele será centralizado a lista ao ser carregado
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then

                Call Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30

            End If

        End If

        ' With an owner criterion the Id field is locked; without one the toolbar gets its default
        ' state, keyed by the Excluir button's caption.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        Else
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If


        'QUE NÃO pode ser alterado
        '------------------------------------------------------------------
        If idbl_Ctrl_Ids > 0 Then
            ' Loads the record the caller asked for using broad navigation. Localizar also sets
            ' the toolbar state and re-applies the Txt_Id lock.
            Call Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub


#End Region

#Region "Ações Pré-Determinadas do Formulário"

    ''' <summary>
    ''' Brings the owner back to the front before this form releases its resources with Dispose.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Resistencia_Regulatoria_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Runs before FormClosed. CallByName resolves the method at run time, so the owner must expose
    ''' a public method with exactly that name and one parameter, or the call raises an exception
    ''' while the form is closing.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Resistencia_Regulatoria_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not Me.Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    ''' <summary>
    ''' Handles record navigation on Ctrl plus an arrow key (Up first, Left previous, Right next,
    ''' Down last) and Ctrl+F3 search. It acts only when Alt and Shift are not held, and each button
    ''' is clicked only if it is Enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Resistencia_Regulatoria_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.Control AndAlso Not e.Alt AndAlso Not e.Shift Then
            Select Case e.KeyCode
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
                Case Keys.F3 'Para pesquisar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Maps Ctrl+letter and plain function keys to toolbar buttons. The flag is cleared for the
    ''' whole dispatch so focus moves caused by PerformClick skip the field handlers, then set again
    ''' at the end.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Resistencia_Regulatoria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A is swallowed here and does nothing else at form level.
                Case Keys.A 'Selecionar All
                    e.SuppressKeyPress = True
                Case Keys.N 'Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L 'Pesquisar
                    e.SuppressKeyPress = True
                    ' Uses And instead of AndAlso, so Visible is read even when Enabled is False.
                    ' The result is the same.
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I 'Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B 'Bgd
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                    End If
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                ' Same rule as Escape below: if Fechar is disabled the form does not close and
                ' Novo is pressed instead, when available; otherwise Fechar closes the form.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' Ctrl+C, D, G, H, M and O fall into empty cases, so they are neither acted on nor
                ' suppressed and reach the focused control as usual.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            ' Plain keys are handled only when neither Alt nor Shift is held, so for example
            ' Shift+F6 does not save.
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2 'Novo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3 'Pesquisar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    ' F5, F11 and F12 are swallowed without any action. F4 and F9 further down are
                    ' not even suppressed.
                    Case Keys.F5 'Visualizar
                        e.SuppressKeyPress = True
                    Case Keys.F6 'Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7 'Imprimir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8 'Excluir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F10 'Opções
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11 'Tela Cheia
                        e.SuppressKeyPress = True
                    Case Keys.F12 'Sair
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is set True before moving focus so that the LostFocus of the field
                    ' being left runs. For example, leaving Txt_Id by Enter still triggers its Id
                    ' search and Txt_Resistencia still gets reformatted. The SelectNextControl
                    ' arguments mean forward, tab stops only, nested controls included, and no
                    ' wrap at the end.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        'se for uma caixa de texto
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False) 'simula o Enter que por padrão não passaria do primeiro botão
                    Case Keys.F4
                    Case Keys.F9
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub

#End Region

#Region "Controles da Barra de Opções"

    ''' <summary>
    ''' Close raises FormClosing (owner callback) and then FormClosed (owner to front, Dispose).
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Puts the toolbar in its default state for Novo, then compares the sender's caption,
    ''' lowercased with any accelerator ampersand removed, against CO_Rule_New. On a mismatch focus
    ''' goes to Txt_Sigla and Txt_Resistencia is reformatted; on a match focus goes to Txt_Id, each
    ''' only if the field is enabled.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
            Call Format_Number_Tag(Txt_Resistencia)
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If

    End Sub

    ''' <summary>
    ''' A non-numeric Id is saved as 0. Only results 1 and 2 are handled; any other result leaves
    ''' the toolbar unchanged.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim iint_result As Integer = -1
        Dim idbl_Id As Double = 0

        idbl_Id = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        iint_result = Save(Me, istr_Table_Name, idbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If iint_result = 1 Then 'Caso a gravação seja realizada com sucesso
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_result = 2 Then 'caso o registro desejado tenha sido desativado
            ' The second button (No) is the default, so pressing Enter on this prompt does not
            ' reactivate the record.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Reactivation takes an array of table names; here it holds only this form's
                ' table. The toolbar is reset only if reactivation reports success.
                If Save_Reactivate(New String() {istr_Table_Name}, idbl_Id, "", "") Then
                    Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' A non-numeric Id is passed as 0. The toolbar is reset to its Excluir state only when Exclude
    ''' returns True.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons and picks the action from the lowercased Name of the clicked
    ''' item. The first matching constant wins, so the search test is made before the navigation
    ''' tests.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim istr_Caption As String = sender.Name.ToString.ToLower

        If istr_Caption.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then 'Pesquisa

            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf istr_Caption.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' The fallback Id differs by direction: Next uses 0 and Previous uses 1 when Txt_Id is
            ' not numeric. First and Last ignore the Id and pass 0.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf istr_Caption.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf istr_Caption.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            Call Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf istr_Caption.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Call Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If

        istr_Caption = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Only a positive numeric Id is marked as the default; a blank, zero or non-numeric Id
        ' does nothing.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                Call Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' Opens a modal dialog owned by this form, with empty and zero arguments. It does not
        ' depend on the current record.
        Dim Frm_Cadastro_Cnf_DDA_Dados As New Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        Frm_Cadastro_Cnf_DDA_Dados.ShowDialog(Me)
    End Sub


#End Region

#Region "Controles da Barra de Situação"

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Shows the audit for the current Id, or for 0 when Txt_Id is not numeric.
        Call Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub


#End Region

#Region "Campos do Banco de Dados"

#Region "Campos da Tabela - tb_tipo_resistencia_regulatoria"

    ''' <summary>
    ''' Searches only when the flag is set, the text is a positive number and it differs from the Id
    ''' snapshot taken on GotFocus. Leaving the field unchanged therefore does not search again.
    ''' Blank text becomes "0" and does not search; zero or non-numeric text also does not search.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then 'Evento executado para pesquisar um Id
                'Compara variável de controle com o campo que está com Focus
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then Localizar(sender.Text, "")
            ElseIf sender.Text.ToString.Trim.Length = 0 Then 'Evento executado quando o selecAll apaga o numero que está no textBox e o campo fica em branco pondo então a pesquisa vazia
                sender.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The snapshot taken here is what LostFocus compares against. Non-numeric text is stored as 0.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Call Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    ''' <summary>
    ''' F3 inside Txt_Id opens the search directly, without the Enabled and Visible checks used by
    ''' the form-level F3 path.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Windows.Forms.Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Txt_Sigla and Txt_Descricao share this handler; it selects all their text on entry while the
    ''' flag is set.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is wired to this handler, so Txt_Sigla keeps its text exactly as typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    Private Sub Txt_Resistencia_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Resistencia.KeyPress
        Call Decimal_Only(sender, e, 19, 2)
    End Sub

    ''' <summary>
    ''' Works in pair with GotFocus below: on entry the text is reduced to a plain number for
    ''' editing, and on exit Format_Number_Tag formats it again.
    ''' </summary>
    Private Sub Txt_Resistencia_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Resistencia.LostFocus
        If ibln_control_search Then
            Call Format_Number_Tag(sender)
        End If
    End Sub

    Private Sub Txt_Resistencia_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Resistencia.GotFocus
        If ibln_control_search Then
            ' Non-numeric text becomes 0. Assigning the Double to Text converts it back using the
            ' current culture's number format.
            sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Fetches a record by Id and navigation type into the field controls, reading from the view
    ''' when it exists and otherwise from the table. A result of -1 leaves the toolbar as it was;
    ''' any higher result resets it to its Localizar state. The flag stays False for the whole call,
    ''' so focus events raised while fields are filled or focused do nothing.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim iint_Return_Search As Integer = -1

        ibln_control_search = False 'Controle para evento onLostFocus evitar uma pesquisa duplicada

        iint_Return_Search = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If iint_Return_Search > -1 Then
            If iint_Return_Search = 1 Then 'Duplicidade
                ' Re-snapshots the Id now shown so a later Txt_Id LostFocus does not search for
                ' the same record again.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf iint_Return_Search = 0 Then 'Desativado
                If Txt_Id.Enabled Then
                    ' The Focus call runs while the flag is still False, so Txt_Id_GotFocus
                    ' neither selects the text nor updates the Id snapshot.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Re-applied after every search so that a navigation or search cannot leave Txt_Id
        ' editable while an owner criterion is active.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True 'Devolvendo color control de pesquisa
    End Sub


#End Region

#End Region

End Class
