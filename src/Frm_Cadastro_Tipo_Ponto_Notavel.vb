' Maintains the records of one database table whose name comes from the form's own name, reading
' through a "vw_" view when one exists. The constructor fixes the table, the view, the owner
' criterion and the starting Id. Load then positions the form and, if an Id was supplied, fetches
' that record through Localizar. Toolbar buttons run save, delete, search, navigation, print,
' default marking and audit through shared helpers, and the KeyDown/KeyUp shortcuts only
' PerformClick those buttons when they are enabled. The ibln_control_search flag is cleared while
' keys are handled and while Localizar runs, so the focus handlers do not select, reformat or
' search during those operations.
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main

Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Pesquisa

Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Cadastro_Tipo_Ponto_Notavel
    ''' <summary>
    ''' Owner criterion given by the caller. When it is non-empty it is passed to every search, and
    ''' Txt_Id is kept disabled in Load and after each Localizar.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Last Id known to the form. It is set from the caller's Id, from a successful Localizar, or
    ''' from the text Txt_Id held when it got focus. Txt_Id_LostFocus compares against it to avoid
    ''' repeating a lookup.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0

    ''' <summary>
    ''' Gate for the text-field focus handlers. It is False while KeyDown processes a key and while
    ''' Localizar fills the fields, so focus moves and text changes made by code do not trigger
    ''' selection, capitalisation or another search.
    ''' </summary>
    Dim ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form that is called late-bound, with this form as its
    ''' argument, when the form is closing. Empty means no call is made.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Table name wrapped in backticks for the data helpers; if Normalize_Table_Name returns abc,
    ''' this holds `abc`. Writes, deletes, print and audit always use it.
    ''' </summary>
    Dim istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Holds "`vw_&lt;table&gt;`" only when that view exists, otherwise empty. Reads prefer the
    ''' view and fall back to the table.
    ''' </summary>
    Dim istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Filled by Initialize_Controls, called in New.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search() As Control = Nothing 'Controles do formulário

#Region "Eventos do form"
    ''' <summary>
    ''' Order matters here: the view check and the copying of parameters must come before
    ''' Initialize_Controls, because the field list is built from whichever source, view or table,
    ''' is chosen at that point.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' Chamada necessária para o designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before adding the prefix, so for `abc` the view name becomes
        ' `vw_abc` and not vw_ followed by the quoted name.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' Emptying the name makes Initialize_Controls and Localizar fall back to the table.
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        ' Without parameters the form opens empty, with no owner criterion, no close callback and
        ' no record to preload.
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing is turned into "" so the later .Trim calls on these fields cannot fail on a
            ' null reference.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is preloaded, and the toolbar is prepared for the owner criterion
            ' only in that case.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The field list is built here on the UI thread, so ICtrl_Fields_Control_Search is set
        ' before Load runs.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' The helper is given the bare name without backticks: the view if one was found,
        ' otherwise the table.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ponto_Notavel_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            ' The form is centred over the owner and moved down 30 pixels only when the owner's
            ' name contains the list-form prefix. Any other owner only lends its icon.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)

                Me.Top = Me.Top + 30
            End If
        End If

        ' With no owner criterion the toolbar is reset using the Excluir button's caption as the
        ' state. With a criterion the Id box is locked, so the user cannot switch to another
        ' record.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        If idbl_Ctrl_Ids > 0 Then
            ' Loads the Id passed to the constructor, using broad navigation mode.
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ponto_Notavel_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        ' The form disposes itself explicitly once it is closed, after bringing the owner back to
        ' the front.
        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ponto_Notavel_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Me.Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' The call is late-bound, so the owner's type must have a method with this name
                ' that accepts one argument, or the call throws at runtime.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ponto_Notavel_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Ctrl plus an arrow key navigates: Up goes to the first record, Left to the previous,
        ' Right to the next and Down to the last; Ctrl+F3 searches. Each applies only when Alt and
        ' Shift are not held and the target button is enabled.
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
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
                    Case Keys.F3
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ponto_Notavel_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ' Cleared so that focus changes caused by the clicked buttons do not fire the
            ' text-field handlers. The flag is restored after the Select.
            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                ' Ctrl+C, D, G, H, M and O do nothing and are not suppressed, so they still reach
                ' the focused control; Ctrl+C copy keeps working. Ctrl+A is suppressed with no
                ' action.
                Case Keys.C
                Case Keys.D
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
                Case Keys.G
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
                Case Keys.F
                    e.SuppressKeyPress = True

                    ' Ctrl+F and Escape share this rule: when Fechar is disabled they press Novo,
                    ' when available, instead of closing the form.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select

            ibln_control_search = True
        Else
            ' Unmodified keys act as follows: F2 new, F3 search, F6 save, F7 print, F8 delete, F10
            ' mark default. F5, F11 and F12 are swallowed with no action, and F4 and F9 pass
            ' through.
            If Not e.Alt AndAlso Not e.Shift Then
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

                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    Case Keys.Enter
                        ' The flag is set True before moving focus. The next field's GotFocus then
                        ' selects its text, and Txt_Id's LostFocus can run its lookup during
                        ' SelectNextControl.
                        ibln_control_search = True

                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    Case Keys.F4

                    Case Keys.F9
                End Select

                ' The flag is restored for every key, including keys that matched no case.
                ibln_control_search = True
            End If
        End If
    End Sub
#End Region

#Region "Botões"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The helper may change the button caption. After the call, a caption equal to
        ' CO_Rule_New, compared in lower case and without "&" accelerators, sends focus to the Id
        ' box; any other caption sends it to Txt_Sigla.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        Else
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_return As Integer = -1
        ' Text that is empty or not numeric saves with Id 0. IIf returns Object, so numeric text
        ' is converted implicitly to Double.
        Dim ldbl_save_id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        lint_return = Save(Me, istr_Table_Name, ldbl_save_id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' A return of 1 resets the toolbar. A return of 2 offers to reactivate the record, with No
        ' as the default button. Any other value leaves the form unchanged.
        If lint_return = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        Else
            If lint_return = 2 Then
                If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    If Save_Reactivate(New String() {istr_Table_Name}, ldbl_save_id, "", "") Then
                        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude reports success; a non-numeric Id is passed as 0.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click
        ' One handler serves search and the four navigation buttons. It dispatches on a substring
        ' of the lower-cased button name, and the first match wins, so the CO_Btn_Manager_* values
        ' must match these names in this order.
        Dim lstr_button_name As String = sender.Name.ToString.ToLower

        If lstr_button_name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_button_name.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from the current Id, or from 0 when the text is not numeric. Previous
            ' falls back to 1 instead. First and Last ignore the Id.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf lstr_button_name.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf lstr_button_name.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)
        ElseIf lstr_button_name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If

        lstr_button_name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a positive numeric Id can be marked as default, so "0" or blank text does nothing.
        ' The comparison relies on implicit conversion of the text.
        If IsNumeric(Txt_Id.Text) Then
            If Txt_Id.Text > 0 Then
                Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        Dim lfrm_Modal As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")

        lfrm_Modal.ShowDialog(Me)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit trail for the current Id, or 0 when the
        ' text is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub
#End Region

#Region "Campos de Texto"
    ''' <summary>
    ''' Selects all of a field's text on entry, but not while the flag is cleared.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub



    ''' <summary>
    ''' Only Txt_Descricao is passed through Get_First_ToUpper when it loses focus. This is skipped
    ''' while the flag is cleared, so values loaded by Localizar are not rewritten.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    ''' <summary>
    ''' A positive Id that differs from idbl_Ctrl_Ids triggers a lookup. For example, focusing with
    ''' "5" and leaving with "12" loads 12, while leaving with "5" does nothing. Blank text becomes
    ''' "0", and other non-positive text is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = sender.text Then
                    Call Localizar(sender.Text, "")
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()

            ' Records the Id at focus time so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the Id box opens the search directly, without the Enabled/Visible checks that
        ' the form-level F3 applies.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
#End Region

#Region "Métodos"
    ''' <summary>
    ''' Fills the form's fields through Search, reading from the view when it exists and otherwise
    ''' from the table, and restricted by the owner criterion. The flag is cleared for the duration
    ''' so that filling fields and moving focus do not start nested lookups.
    ''' </summary>
    Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim lint_lcoalizar As Integer = -1

        ibln_control_search = False

        lint_lcoalizar = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A negative result leaves both the toolbar and idbl_Ctrl_Ids untouched. A result of 1
        ' stores the loaded Id. A result of 0 resets an editable Id box to 0 and focuses it. Both
        ' 0 and 1 reset the toolbar.
        If lint_lcoalizar > -1 Then
            If lint_lcoalizar = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf lint_lcoalizar = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' This is applied after the toolbar reset so the Id box stays locked whenever an owner
        ' criterion is set.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True
    End Sub
#End Region
End Class
