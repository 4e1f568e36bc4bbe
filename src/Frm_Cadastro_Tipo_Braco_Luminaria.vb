' Runs a record-maintenance form for one database table, whose name and optional companion view
' are derived from the form's own name in the constructor. Toolbar buttons, shortcut keys and the
' Id box all lead to shared helpers that save, delete, print, search and navigate records.
' Localizar sends each lookup through Mod_Query.Search against the view when it exists, otherwise
' the table. The flag ibln_control_search is cleared while keys are handled and while Localizar
' runs, so focus changes those steps cause do not start a nested lookup. An optional Call_Forms
' argument can tie the form to an owner criterion and to a method on the owner that runs on close.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa

Partial Public Class Frm_Cadastro_Tipo_Braco_Luminaria
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Owner criterion taken from Call_Forms; empty when no parameters are given. When it is
    ''' non-empty, Txt_Id stays disabled and the value is passed to every search.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id that was last loaded or that Txt_Id held when it got focus. Txt_Id_LostFocus compares
    ''' against it so that leaving the box without changing the number starts no lookup.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0

    ''' <summary>
    ''' True when focus events may act (select all, capitalise, look up by Id). Key handling and
    ''' Localizar set it to False while they run, then back to True.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form, invoked by name with this form as its argument when the
    ''' form is closing; empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Both names are kept wrapped in backquotes; the quotes are stripped before the field list is
    ''' built in Initialize_Controls.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Assigned in the constructor.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing

    ''' <summary>
    ''' Works out the table and view names, applies optional parameters, then builds the field list.
    ''' A positive Id from the parameters is only stored here; Load runs the actual lookup.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        MyBase.New()

        'Chamada necessária para o Windows Form Designer.
        InitializeComponent()

        'Adicione quaisquer inicializações após a chamada a InitializeComponent().
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Example: if Normalize_Table_Name returns abc, the table becomes `abc` and the view
        ' `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' An empty view name makes Initialize_Controls and Localizar fall back to the table.
        If Valid_Table_Exists(istr_View_Name) = False Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            ' IIf evaluates both branches, so reading these properties must not fail even when
            ' they are Nothing; the empty string replaces Nothing so later Trim calls are safe.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The field list is built on the UI thread before Load, so Localizar always receives
        ' ICtrl_Fields_Control_Search already assigned.
        Call Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Reads the field controls for the view when one exists, else for the table, passing the name
    ''' without backquotes.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))
    End Sub

    ''' <summary>
    ''' Takes the owner's icon, positions the form, sets the toolbar or Id box state, then loads a
    ''' record passed in through the constructor.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Braco_Luminaria_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            ' Only owners whose name contains the list prefix cause centring; the form is then
            ' moved 30 pixels lower than the centred position.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) = True Then
                Call Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without an owner criterion the toolbar gets its default state using the delete button's
        ' text; with one, Txt_Id is disabled so the Id cannot be typed.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Me.Txt_Id.Enabled = False
        End If

        If idbl_Ctrl_Ids > 0 Then Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

    End Sub

    ''' <summary>
    ''' Brings the owner back to the front and disposes the form once it has closed.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Braco_Luminaria_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        MyBase.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Braco_Luminaria_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If Not Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Late-bound call: the owner must expose a public method with exactly this name
                ' that accepts the form, otherwise CallByName raises an exception while the form
                ' closes.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key (Alt and Shift up) clicks First, Previous, Next or Last; Ctrl+F3
    ''' clicks search. Each click happens only when the button is enabled, and search also needs it
    ''' visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Braco_Luminaria_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        If e.Control = True Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case (e.KeyCode)
                    Case Windows.Forms.Keys.Up
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Windows.Forms.Keys.Left
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Windows.Forms.Keys.Right
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Windows.Forms.Keys.Down
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Windows.Forms.Keys.F3 : e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If

    End Sub

    ''' <summary>
    ''' Maps shortcuts to toolbar buttons, clicking each only when that button is enabled and
    ''' visible. Ctrl combinations are handled first and return at once, so Ctrl+F-key is never seen
    ''' by the second block.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Braco_Luminaria_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.Control = True Then
            ' Cleared so that focus moves caused by the clicked button do not trigger Id lookups
            ' or text changes.
            ibln_control_search = False
            Select Case (e.KeyCode)
                ' Ctrl+A and Ctrl+B only suppress the key; the empty cases below leave the key to
                ' pass through.
                Case Windows.Forms.Keys.A : e.SuppressKeyPress = True
                Case Windows.Forms.Keys.N : e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Windows.Forms.Keys.S : e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Windows.Forms.Keys.E : e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Windows.Forms.Keys.L : e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Windows.Forms.Keys.I : e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Windows.Forms.Keys.B : e.SuppressKeyPress = True
                Case Windows.Forms.Keys.P : e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Windows.Forms.Keys.F : e.SuppressKeyPress = True
                    ' Ctrl+F closes the form when the close button is enabled; when it is
                    ' disabled, it clicks New if New is enabled and visible.
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Windows.Forms.Keys.C
                Case Windows.Forms.Keys.D
                Case Windows.Forms.Keys.G
                Case Windows.Forms.Keys.H
                Case Windows.Forms.Keys.M
                Case Windows.Forms.Keys.O
            End Select
            ibln_control_search = True
            Exit Sub
        End If

        If e.Alt = False AndAlso e.Shift = False Then
            ibln_control_search = False
            Select Case (e.KeyCode)
                Case Windows.Forms.Keys.F2 : e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Windows.Forms.Keys.F3 : e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Windows.Forms.Keys.F5 : e.SuppressKeyPress = True
                Case Windows.Forms.Keys.F6 : e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Windows.Forms.Keys.F7 : e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Windows.Forms.Keys.F8 : e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Windows.Forms.Keys.F10 : e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Windows.Forms.Keys.F11 : e.SuppressKeyPress = True
                Case Windows.Forms.Keys.F12 : e.SuppressKeyPress = True
                ' Escape follows the same rule as Ctrl+F.
                Case Windows.Forms.Keys.Escape : e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Windows.Forms.Keys.Enter
                    ' The flag is set to True before moving focus so that leaving Txt_Id with
                    ' Enter runs its LostFocus lookup, unlike other keys.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                Case Windows.Forms.Keys.F4
                Case Windows.Forms.Keys.F9
            End Select
            ibln_control_search = True
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Applies the default button rule with the New button's text, then chooses where to place
    ''' focus.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text)

        ' Reads the clicked button's text after the rule ran, lowercased and without the
        ' ampersand: a match with CO_Rule_New focuses Txt_Id, otherwise Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Me.Txt_Id.Enabled = True Then Me.Txt_Id.Focus()
        Else
            If Me.Txt_Sigla.Enabled = True Then Me.Txt_Sigla.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Saves the form's fields to the table, always using the table and never the view. A
    ''' non-numeric Id is sent as 0.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim Id As Integer = -1
        Dim Ctrl_Ids As Double = IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)

        Id = Falcon_Dic.Mod_Query.Save(Me, Me.istr_Table_Name, Ctrl_Ids)

        ' Result 1 resets the toolbar. Result 2 asks whether to reactivate a disabled record, with
        ' No as the default button. Any other result leaves the form as it is.
        If Id = 1 Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf Id = 2 Then

            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {Me.istr_Table_Name}, Ctrl_Ids) = True Then Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text)
            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Deletes using the Id in Txt_Id, or 0 when it is not numeric, and resets the toolbar only
        ' when Exclude returns True.
        If Falcon_Dic.Mod_Query.Exclude(Me, Me.istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)) = True Then Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)
    End Sub

    ''' <summary>
    ''' One handler for search and the four navigation buttons, chosen by which constant appears in
    ''' the lowercased button name.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                                                                                Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
                                                                                                                Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
                                                                                                                Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
                                                                                                                Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
                                                                                                                Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim Name_Bar_Button As String = sender.Name.ToString.ToLower

        If Name_Bar_Button.Contains(CO_Btn_Manager_Search) Then

            ' Opens the table search window with the owner criterion, so results are limited in
            ' the same way as Localizar.
            Call Search_Table_Dinamic(Me, _
                                      CO_Method_Search_Default, _
                                      istr_Table_Name, _
                                      istr_Criterion_Owner)

        ElseIf Name_Bar_Button.Contains(CO_Btn_Manager_Next) Then
            Call Localizar(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf Name_Bar_Button.Contains(CO_Btn_Manager_Previous) Then
            ' When Txt_Id is not numeric, Next starts from 0 but Previous starts from 1.
            Call Localizar(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf Name_Bar_Button.Contains(CO_Btn_Manager_First) Then
            Call Localizar(0, CO_Navigate_First)
        ElseIf Name_Bar_Button.Contains(CO_Btn_Manager_Last) Then
            Call Localizar(0, CO_Navigate_Last)
        End If

        Name_Bar_Button = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the record through the report module using the table name and the fixed argument
        ' 1.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        If IsNumeric(Me.Txt_Id.Text) = True Then
            ' Only a numeric Id greater than zero is marked as the default record.
            If CDbl(Me.Txt_Id.Text) > 0 Then Call Falcon_Dic.Mod_Query.Set_Default_Registry(Me.istr_Table_Name, CDbl(Me.Txt_Id.Text))
        End If

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit view for the current Id, or 0 when Txt_Id
        ' is not numeric.
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, Me.istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0))
    End Sub

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search = True Then
            ' IIf returns Object, so this comparison is late-bound. Example: the box held 5 on
            ' focus and the user typed 7; 7 > 0 and 7 <> 5, so Localizar(7) runs. A blank box is
            ' set to "0" with no lookup, and a typed 0 is left as it is.
            If IIf(IsNumeric(sender.Text) = True, sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Call Localizar(sender.Text)
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If

    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            ' Records the Id present on entry so LostFocus can tell whether it changed.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text) = True, sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Each typed character is passed to Integer_Only with the event's KeyChar.
        Call Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        Select Case (e.KeyCode)

            Case Windows.Forms.Keys.F3
                e.SuppressKeyPress = True
                ' F3 here clicks search without checking Enabled or Visible, unlike the form-level
                ' F3 shortcut.
                Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End Select

    End Sub

    ''' <summary>
    ''' Selects all text on entry, except during key handling or Localizar.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search = True Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Txt_Descricao.LostFocus
        ' Only Txt_Descricao is reformatted on exit, through Get_First_ToUpper; Txt_Sigla keeps
        ' its text as typed.
        If ibln_control_search = True Then sender.Text = Get_First_ToUpper(sender.Text.ToString)
    End Sub

    ''' <summary>
    ''' Loads a record by Id or by navigation direction. Retorno -1 changes nothing on the form; 1
    ''' stores the loaded Id; 0 resets Txt_Id to 0 when it is enabled. For 0 and 1 the toolbar then
    ''' takes its search state.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim Retorno As Integer = -1

        ' Blocks the Txt_Id focus handlers while Search fills the fields and while focus moves to
        ' Txt_Id below.
        ibln_control_search = False

        Retorno = Falcon_Dic.Mod_Query.Search(Me, _
                                              ICtrl_Fields_Control_Search, _
                                              IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), _
                                              Id, _
                                              istr_Criterion_Owner, _
                                              Navigate_Type)

        If Retorno > -1 Then

            If Retorno = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0))
            ElseIf Retorno = 0 Then
                If Me.Txt_Id.Enabled = True Then
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If
            End If

            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text)

        End If

        ' Disables Txt_Id again after a lookup whenever an owner criterion applies, whatever the
        ' toolbar rule set.
        If istr_Criterion_Owner.Trim.Length > 0 Then Me.Txt_Id.Enabled = False

        ibln_control_search = True

    End Sub

End Class
