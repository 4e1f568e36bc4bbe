' Runs a single-record registration form whose table name comes from the form's own name, and
' reads through a matching vw_ view when one exists. The constructor resolves the table and view
' names and collects the bound field controls once. Toolbar clicks and keyboard shortcuts end up
' in the same click handlers, which pass saving, deleting, searching and navigation to Mod_Query
' and then reset the toolbar through Rule_Button_Registration_Default. The ibln_control_search
' flag is cleared while shortcuts or Localizar run, so focus moves they cause do not start a
' second lookup, and it is set back when they finish. When an owner criterion is passed in, the Id
' box is locked, and a positive Id passed in is loaded on Load.
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Tipo_Protecao
    ''' <summary>
    ''' Owner criterion from the caller. When non-empty, Load locks Txt_Id instead of applying the
    ''' default toolbar, Localizar keeps Txt_Id locked, and the criterion is passed to every search.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Baseline Id for Txt_Id_LostFocus. It holds the last loaded Id or the box's value when it
    ''' gained focus, so leaving the box with the same number does not reload. A positive value set
    ''' in the constructor makes Load open that record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the focus handlers of Txt_Id, Txt_Sigla and Txt_Descricao. It is true by default
    ''' and set false during shortcut handling and Localizar, so focus changes caused by code do not
    ''' trigger lookups, text selection or recasing.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls by late binding, passing this
    ''' form. Empty means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks. For example, if Normalize_Table_Name returns "abc", this
    ''' holds "`abc`". Saves, deletes, prints and audits always use this table, never the view.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Either "`vw_&lt;table&gt;`" or empty when no such view exists. Searches and field discovery
    ''' prefer it when it is set.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Field controls collected once by Initialize_Controls and handed to every Mod_Query.Search
    ''' call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        'Chamada exigida pelo designer.
        InitializeComponent()

        'Add qualquer inicialização após a chamada InitializeComponent(). 
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before prefixing, so "`abc`" yields "`vw_abc`" and not a nested
        ' quote.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' Emptying the name here makes every later length check on the view fall back to the
        ' table.
        If Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        ' Parameters are optional. Without them the form opens blank, with no owner criterion and
        ' no exit callback.
        If IsNothing(Parameters_Forms) = False Then
            ' Nothing is turned into "" so that the later .Trim calls on these fields cannot fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List) = True, "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner) = True, "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is stored for Load to open, and only then is the toolbar prepared
            ' for the owner criterion.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The field list is built before the constructor returns, so ICtrl_Fields_Control_Search
        ' is set when Localizar passes it on.
        Initialize_Controls()
    End Sub

    ''' <summary>
    ''' Fields come from the view when one was found, otherwise from the table, with the backticks
    ''' removed in both cases.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Protecao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form takes its owner's icon. When the owner's name contains the list-form prefix,
        ' the form is centred on it and then moved down 30 pixels.
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon

            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) = True Then
                Call Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' With no owner criterion, the toolbar is set to its default state using the Excluir
        ' caption as the action. With a criterion, the Id box is locked so the user cannot type
        ' another record's Id.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Loading here means the toolbar state set just above is replaced by the state Localizar
        ' applies after its search.
        If idbl_Ctrl_Ids > 0 Then
            Call Me.Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Protecao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' After closing, the owner is brought forward and this form is disposed.
        If IsNothing(Me.Owner) = False Then
            Me.Owner.BringToFront()
        End If
        Me.Dispose()
    End Sub
    Private Sub Frm_Cadastro_Tipo_Protecao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The callback runs while this form still exists. The name must match a method on the
        ' owner that accepts one argument, or CallByName throws.
        If IsNothing(Me.Owner) = False Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                Call CallByName(Me.Owner, istr_Method_Exclude_Form_List, vbMethod, Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ctrl+arrow navigation runs on KeyUp: Up goes to the first record, Left to the previous,
    ''' Right to the next and Down to the last, and Ctrl+F3 searches. Each fires only when its
    ''' button is enabled, and Alt or Shift cancels it.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Protecao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control = True Then
            If e.Alt = False And e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If

                    Case Keys.Left
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If

                    Case Keys.Right
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If

                    Case Keys.Down
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If

                    Case Keys.F3
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub
    Private Sub Frm_Cadastro_Tipo_Protecao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' The Ctrl branch does not check Alt or Shift. Lookups stay suppressed until every
        ' shortcut below has finished.
        If e.Control = True Then
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A is swallowed with no action, and C, D, G, H, M and O are matched but do
                ' nothing.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.B
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                    End If

                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                ' Ctrl+F behaves like Escape: it closes when Fechar is enabled, otherwise it falls
                ' back to Novo.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = True Then
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    Else
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    End If
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M

                Case Keys.O
            End Select

            ibln_control_search = True
        ElseIf e.Alt = False And e.Shift = False Then
            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.F2
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.F3
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.F5
                    e.SuppressKeyPress = True
                Case Keys.F6
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.F7
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.F8
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.F10
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F11
                    e.SuppressKeyPress = True
                Case Keys.F12
                    e.SuppressKeyPress = True
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = True Then
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    Else
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    End If
                ' The flag is set true before moving focus so that, when Enter leaves Txt_Id, its
                ' LostFocus handler runs the lookup. Focus then moves forward in tab order and
                ' wraps around at the end.
                Case Keys.Enter
                    ibln_control_search = True
                    e.SuppressKeyPress = True

                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.F4
                Case Keys.F9
            End Select

            ' Restored for every key, including keys that matched no case.
            ibln_control_search = True
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' After the reset, the clicked button's caption decides where focus goes. Compared
        ' lowercase with "&" removed, a caption such as "&Novo" becomes "novo". When it equals
        ' CO_Rule_New, focus goes to Txt_Id, otherwise to Txt_Sigla.
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled = True Then
                Txt_Id.Focus()
            End If
        Else
            If Txt_Sigla.Enabled = True Then
                Txt_Sigla.Focus()
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_result As Integer = -1
        ' A non-numeric Id is saved as 0.
        Dim dbl_Ids As Double = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)

        int_result = Mod_Query.Save(Me, istr_Table_Name, dbl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' A result of 1 resets the toolbar. A result of 2 leads to a reactivation prompt that
        ' defaults to No, and the toolbar is reset only if reactivation succeeds. Any other result
        ' leaves the form as it is.
        If int_result = 1 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf int_result = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                If Mod_Query.Save_Reactivate({istr_Table_Name}, dbl_Ids, "", "") = True Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True, and a non-numeric Id is sent as 0.
        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), "", "", True) = True Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves the search button and the four navigation buttons, choosing the
        ' action by which constant the lowercased sender name contains. The first matching branch
        ' wins. Next treats a non-numeric Id as 0, while Previous treats it as 1.
        Dim str_name As String = sender.Name.ToString.ToLower

        If str_name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            ' Search opens a dynamic search over the table, filtered by the owner criterion.
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            Call Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf str_name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Call Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf str_name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current Id and pass 0.
            Call Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf str_name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Call Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If

        str_name = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) = True Then
            ' Only a numeric Id greater than zero is marked as the default record. The comparison
            ' converts the text to a number at run time.
            If Txt_Id.Text > 0 Then
                Call Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' The dialog is modal and owned by this form.
        Call New Frm_Cadastro_Cnf_DDA_Dados("", 0, "").ShowDialog(Me)
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status strip shows the audit trail for the current Id, or for 0 when
        ' the box is not numeric.
        Call Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), "")
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        ' For example, if GotFocus stored 5 and the user types 8, leaving the box calls
        ' Localizar(8), while leaving it at 5 does nothing. A zero, negative or non-numeric value
        ' triggers no lookup, and an empty box becomes "0".
        If ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = sender.text Then
                    Call Me.Localizar(sender.Text)
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        ' Selects the text and records the Id on entry, giving LostFocus its baseline for
        ' detecting a change.
        If ibln_control_search = True Then
            sender.SelectAll()

            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text) = True, sender.Text, 0)
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Call Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' Unlike the form-level F3, this clicks Localizar without checking whether the button is
        ' enabled or visible.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Selects all text on entry, except while code is moving focus.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Only Txt_Descricao is recased on leaving. Txt_Sigla keeps whatever was typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then
            sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    ''' <summary>
    ''' Loads a record by Id and direction: empty for an exact Id, or the next, previous, first,
    ''' last or broad navigation constants. The flag is cleared first so that Txt_Id.Focus below
    ''' does not re-enter through the focus handlers.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim int_result As Integer = -1

        ibln_control_search = False

        ' Reads from the view when one exists, otherwise from the table, filtered by the owner
        ' criterion.
        int_result = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of 1 stores the loaded Id as the new baseline. A result of 0 sets the Id box to
        ' 0 and focuses it if it is enabled. A result of -1 skips the toolbar reset entirely.
        If int_result > -1 Then
            If int_result = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)
            ElseIf int_result = 0 Then
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Keeps the Id box locked after every search while an owner criterion is set, whatever
        ' state the toolbar reset left it in.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' Focus handlers are re-enabled only after the search and the toolbar update have
        ' finished.
        ibln_control_search = True
    End Sub
End Class
