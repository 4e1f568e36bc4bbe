' A Windows Forms editor for the records of one table. It loads a record by id, creates, saves,
' deletes, searches, navigates, prints, marks a default record and opens an audit view, driven by
' toolbar buttons and keyboard shortcuts. The constructor derives a backtick-quoted table name
' from the form name and uses a "vw_" view when one exists, and Initialize_Controls builds the
' search field list. Load configures the toolbar and may call Localizar, which every lookup goes
' through and which reads from the view when present. ibln_control_search is shared by the
' keyboard handlers, the focus handlers and Localizar, so programmatic focus changes do not start
' further lookups.
#Region "Imports"
Imports System.Windows.Forms.Control
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Dic.Clas_Forms
#End Region

Partial Public Class Frm_Cadastro_Tipo_Ligacao_Ventilacao

#Region "Variables and Constants"

    ''' <summary>
    ''' Owner criterion supplied by the caller. It is passed to Search and Search_Table_Dinamic, and
    ''' when it is non-empty Load and Localizar disable Txt_Id so the user cannot type another id.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Last id seen in Txt_Id. It is set from the caller's Id, on Txt_Id GotFocus and after
    ''' Localizar finds a record, and Txt_Id_LostFocus compares against it so the current record is
    ''' not reloaded.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0

    ''' <summary>
    ''' Gate for the focus handlers. It is cleared while key shortcuts and Localizar run, so the
    ''' focus moves and field fills they cause do not trigger another lookup or reformat text, and
    ''' it is set back to True afterwards.
    ''' </summary>
    Dim ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of an owner method that FormClosing calls through CallByName with this form as
    ''' argument; empty means no call.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Holds the normalized form name wrapped in backticks, e.g. "abc" becomes "`abc`", and the
    ''' view name then becomes "`vw_abc`".
    ''' </summary>
    Dim istr_Table_Name As String = String.Empty
    Dim istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls found by Get_Fields_Control; Localizar hands this array to Search.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing

#End Region

#Region "Form Methods"

    ''' <summary>
    ''' Builds the names first, because Initialize_Controls at the end needs them to pick the view
    ''' or the table.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        Me.InitializeComponent()
        Me.istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        Me.istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' An empty view name is the signal used by Initialize_Controls and Localizar to fall back
        ' to the table.
        If Not Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            ' IIf maps a missing value to an empty string, so the later .Trim calls on these
            ' fields never run on Nothing.
            Me.istr_Method_Exclude_Form_List = CType(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List), String)
            Me.istr_Criterion_Owner = CType(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner), String)

            ' Only a positive id is kept; Load then loads it with CO_Navigate_Broad. The toolbar
            ' is initialised for the owner criterion only in this branch.
            If Parameters_Forms.Id > 0 Then
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If

        ' The search field list is built here on the UI thread, so ICtrl_Fields_Control_Search is
        ' ready before Load, and that is the array Localizar passes to Search.
        Call Me.Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Uses the view name when one was found and the table name otherwise, in both cases with
        ' the backticks removed.
        Me.ICtrl_Fields_Control_Search = Get_Fields_Control(Me, CType(IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")), String), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ligacao_Ventilacao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (Not Me.Owner Is Nothing) Then
            Me.Icon = Me.Owner.Icon
            ' The form is centred over the owner only when the owner's name contains
            ' CO_Form_List_Prefix, and it is then moved 30 pixels lower.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then Call Center_Form_By_Owner(Me, Me.Owner) : Me.Top = Me.Top + 30
        End If
        ' Without an owner criterion, the toolbar is reset using the Excluir button's caption.
        ' With a criterion, the id box is locked instead.
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If
        ' A positive id passed by the caller is loaded as soon as the form appears.
        If Me.idbl_Ctrl_Ids > 0 Then Call Localizar(Me.idbl_Ctrl_Ids, CO_Navigate_Broad)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ligacao_Ventilacao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Returns the owner to the front once this form is gone.
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ligacao_Ventilacao_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The nested If requires both an owner and a non-empty method name before calling back.
        If Not Me.Owner Is Nothing Then If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub

#End Region

#Region "Generic Expression"

    ''' <summary>
    ''' With Ctrl alone, the arrows map to first, previous, next and last, and F3 maps to search. A
    ''' button is clicked only if it is enabled, and for search also visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Ventilacao_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.Control Then
            If Not e.Alt And Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shortcuts are handled here. The flag is cleared during the Select so the focus shifts caused
    ''' by PerformClick do not fire lookups. Some keys, such as Ctrl+A, Ctrl+B, F5, F11 and F12, are
    ''' swallowed without any action, and others fall through untouched.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Ventilacao_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then
            Me.ibln_control_search = False
            Select Case e.KeyCode

                Case Keys.A
                    e.SuppressKeyPress = True

                Case Keys.N
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.P
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.F
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled, Ctrl+F clicks Novo instead of closing; Escape below
                    ' follows the same rule.
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select
            Me.ibln_control_search = True
        Else
            If Not e.Alt And Not e.Shift Then
                Me.ibln_control_search = False
                Select Case e.KeyCode

                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    Case Keys.F5
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()


                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    Case Keys.F11
                        e.SuppressKeyPress = True

                    Case Keys.F12
                        e.SuppressKeyPress = True

                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' The flag is set before moving focus, so the Txt_Id LostFocus and GotFocus
                    ' handlers do run. Pressing Enter in the id box therefore loads the typed
                    ' record.
                    Case Keys.Return
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    Case Keys.F4

                    Case Keys.F9

                End Select
                Me.ibln_control_search = True
            End If
        End If
    End Sub

#End Region

#Region "Barra de Opções"

#Region "Fechar"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

#End Region

#Region "Novo"

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is read after Rule_Button_Registration_Default has run, lower-cased and
        ' without the "&" accelerator, e.g. "&Novo" becomes "novo". If it equals CO_Rule_New,
        ' focus goes to Txt_Id; otherwise it goes to Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Me.Txt_Id.Enabled Then Me.Txt_Id.Focus()
        Else
            If Me.Txt_Sigla.Enabled Then Me.Txt_Sigla.Focus()
        End If
    End Sub

#End Region

#Region "Salvar"

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_Result_Save As Integer = -1
        ' A non-numeric id box is saved as id 0.
        Dim dbl_Ids As Double = CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double)

        int_Result_Save = Save(Me, Me.istr_Table_Name, dbl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' Result 1 resets the toolbar. Result 2 offers reactivation of a deactivated record. Any
        ' other result leaves the form unchanged.
        If int_Result_Save = 1 Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf int_Result_Save = 2 Then
            ' The default button is No, so pressing Enter does not reactivate.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate(New String() {Me.istr_Table_Name}, dbl_Ids, "", "") Then
                    Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

#End Region

#Region "Excluir"

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric id is passed as 0, and the toolbar is reset only when Exclude returns
        ' True.
        If Exclude(Me, Me.istr_Table_Name, CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double), "", "", True) Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

#End Region

#Region "Localizar"

    ''' <summary>
    ''' One handler serves five buttons. It dispatches on substrings of the lower-cased button name,
    ''' and the first constant that matches wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim str_Button_Name As String = sender.Name.ToString.ToLower
        If str_Button_Name.Contains(CO_Btn_Manager_Search) Then
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from the current id, or from 0 when the box is not numeric.
            Call Localizar(CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double), CO_Navigate_Next)
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Previous) Then
            ' Previous uses 1 instead of 0 as its fallback when the id box is not numeric.
            Call Localizar(CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1), Double), CO_Navigate_Previous)
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the id; the navigation type alone selects the record.
            Call Localizar(0, CO_Navigate_First)
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Last) Then
            Call Localizar(0, CO_Navigate_Last)
        End If
        ' Clears the local reference at the end of the handler.
        str_Button_Name = Nothing
    End Sub

#End Region

#Region "Imprimir"

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the current table with the literal argument 1.
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name, 1)
    End Sub

#End Region

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Acts only on a positive numeric id; "0", "" or "abc" do nothing.
        If IsNumeric(Me.Txt_Id.Text) Then If CType(Me.Txt_Id.Text, Double) > 0 Then Call Set_Default_Registry(Me.istr_Table_Name, CType(Me.Txt_Id.Text, Double), "", "")
    End Sub

#End Region

#Region "Barra de Situação"

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit for the current id, using 0 when the id
        ' box is not numeric.
        Call Visualize_Audit(Me, Me.istr_Table_Name, CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double), "")
    End Sub

#End Region

#Region "Controles"

    ''' <summary>
    ''' For example, if the box held 5 on GotFocus and the user types 7, leaving it calls
    ''' Localizar(7, ""); leaving it still at 5 does nothing. A blank box becomes "0", while other
    ''' non-numeric text is left as typed.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.LostFocus
        If Me.ibln_control_search Then
            If (IIf(IsNumeric(sender.Text), sender.Text, 0) > 0) Then
                If (Not Me.idbl_Ctrl_Ids = CType(sender.text, Double)) Then
                    Call Localizar(CType(sender.Text, Double), "")
                End If
            Else
                If (sender.Text.ToString.Trim.Length = 0) Then sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If Me.ibln_control_search Then
            Call sender.SelectAll()
            ' Records the id on entry, so LostFocus can tell whether it changed.
            Me.idbl_Ctrl_Ids = CType(IIf(IsNumeric(sender.Text), sender.Text, 0), Double)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Every keystroke in the id box goes through Integer_Only.
        Call Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the id box always clicks Localizar, without the Enabled and Visible checks
        ' used by the form-level shortcut.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Both text fields select all on entry, but only Txt_Descricao is reformatted on exit.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If Me.ibln_control_search Then Call sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        ' Runs Get_First_ToUpper on the description when the user leaves it, unless a shortcut or
        ' a lookup is moving focus.
        If Me.ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

#End Region

#Region "Search Generic"
    ''' <summary>
    ''' Shared lookup used by Load, navigation, the id box and, by name, possibly outside callers.
    ''' The flag is cleared for the whole call so that filling and focusing Txt_Id does not re-enter
    ''' Localizar through the focus handlers.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim iint_Result As Integer = -1

        Me.ibln_control_search = False

        ' Reads from the view when one exists, and otherwise from the table.
        iint_Result = Search(Me, ICtrl_Fields_Control_Search, CType(IIf(istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name), String), Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)

        ' Results above -1 reset the toolbar: 1 records the loaded id and 0 clears the id box. A
        ' negative result leaves the toolbar untouched.
        If iint_Result > -1 Then
            If iint_Result = 1 Then
                Me.idbl_Ctrl_Ids = CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double)
            ElseIf iint_Result = 0 Then
                If Me.Txt_Id.Enabled Then
                    Me.Txt_Id.Text = 0
                    ' Focus arrives while the flag is False, so GotFocus neither selects the text
                    ' nor overwrites idbl_Ctrl_Ids.
                    Me.Txt_Id.Focus()
                End If
            End If
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' This runs after the toolbar reset, so forms limited by an owner criterion always finish
        ' with Txt_Id disabled.
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then Me.Txt_Id.Enabled = False

        ' Turns the focus handlers back on only after the lookup and all its focus changes are
        ' done.
        Me.ibln_control_search = True
    End Sub
#End Region


End Class
