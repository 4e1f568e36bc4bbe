' A Windows Forms screen for entering and browsing the records of one table. The constructor
' builds the quoted table name from the form's own name via Normalize_Table_Name. It keeps a `vw_`
' view name only if that view exists, reads the caller's options and collects the data-bound
' controls. Load sets the toolbar and, when the caller passed an Id, loads that record through
' Localizar. Keyboard shortcuts and toolbar buttons drive new, save, delete, search, navigation,
' print and set-default actions through shared library helpers. The flag ibln_control_search is
' shared state: it is cleared while shortcuts and Localizar run, so the text boxes' focus handlers
' don't start their own search or formatting. On closing, the owner is notified through a named
' method and the form is disposed.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Tipo_Temporizador_Regulador

#Region " Global Variables "
    ''' <summary>
    ''' Criterion owner passed by the caller. When non-empty it locks the Id box and goes to both
    ''' Search and Search_Table_Dinamic to narrow the records.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Last Id taken as already checked. It is set from the caller, from Txt_Id on focus, and after
    ''' a successful Localizar. Txt_Id_LostFocus compares against it to avoid searching the same Id
    ''' twice.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While False, the GotFocus and LostFocus handlers of the text boxes do nothing. KeyDown and
    ''' Localizar set it False and put it back to True when they finish.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called by FormClosing with this form as argument. Left
    ''' empty, no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Holds the backtick-quoted view name, or empty when the view doesn't exist. When set, reads
    ''' (field list and Localizar) use the view instead of the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls matched to the table's or view's fields. They are filled once by
    ''' Initialize_Controls and handed to Search so it can load a record into them.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing
#End Region

#Region " Constructors "
    Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

        'Get table name
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before the prefix is added. For example, a table name of `abc`
        ' gives `vw_abc`, not `vw_`abc``.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        'Check if View exists
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            ' An empty view name makes Initialize_Controls and Localizar fall back to the table.
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            ' Null caller strings become empty strings, so the later Trim.Length checks never see
            ' Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is kept. Load then opens that record, and the toolbar is set by
            ' the criterion-owner rule only in this case.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        'Initialize controls before the form loads
        ' ICtrl_Fields_Control_Search is filled here, before Localizar passes it to Search.
        Initialize_Controls()
    End Sub
    Private Sub Initialize_Controls()
        ' Must run after istr_View_Name is settled. The field list comes from the view when it
        ' exists, otherwise from the table, with backticks removed in both cases.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
#End Region

#Region " Form Events "
    Private Sub Frm_Cadastro_Tipo_Temporizador_Regulador_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Insert icon
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            ' The form is centred on the owner only when the owner's name contains the list-form
            ' prefix. It is then moved 30 pixels down.
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Call Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without a criterion owner, the toolbar is set to its default state as after a delete.
        ' With one, the Id box is locked so the record can't be swapped for another.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'Rule button registration default
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If

        ' Loads the record the caller asked for, using the broad navigation mode.
        If idbl_Ctrl_Ids > 0 Then
            Call Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub
    ''' <summary>
    ''' The owner is brought forward first. The form is then disposed, so it can't be shown again
    ''' after closing.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Temporizador_Regulador_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'bring parent to front when child form closes
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If
        ' Free up Me from memory
        Me.Dispose()
    End Sub
    Private Sub Frm_Cadastro_Tipo_Temporizador_Regulador_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Me.Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' CallByName binds late, so the owner must expose a public method with this name
                ' that takes the form as its only argument.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ctrl+arrows map to first, previous, next and last, and Ctrl+F3 to search. Ctrl+Alt and
    ''' Ctrl+Shift combinations are ignored, and each button fires only if it is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Temporizador_Regulador_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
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
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Else
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' The search flag is cleared before any button is clicked, so focus changes caused by those
    ''' actions don't fire the Id LostFocus search. It is restored after the Select. Unlike KeyUp,
    ''' Ctrl shortcuts here don't exclude Alt or Shift.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Temporizador_Regulador_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F behaves like Escape. When Fechar is disabled it acts as Novo;
                    ' otherwise it closes the form.
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These Ctrl keys and any others do nothing and are not suppressed.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
                Case Else
            End Select
            ibln_control_search = True
        Else
            ' Plain function keys are handled only when neither Alt nor Shift is held, and use the
            ' same flag handling as the Ctrl branch.
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    ' F4 and F9 do nothing and are not suppressed. F5, F11 and F12 are suppressed
                    ' with no action.
                    Case Keys.F4
                    Case Keys.F9
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is set True before focus moves, so Txt_Id_LostFocus runs its search
                    ' when Enter leaves the Id box. Focus goes forward to the next tab stop,
                    ' including nested controls, without wrapping.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Else
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub
#End Region

#Region " Toolbar Events "
    ''' <summary>
    ''' Closing runs FormClosing, which notifies the owner, and then FormClosed, which disposes the
    ''' form.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Resets the toolbar for a new record. Focus goes to Txt_Sigla when the clicked caption,
    ''' lowercased and without its mnemonic ampersand, differs from CO_Rule_New; otherwise it goes
    ''' to Txt_Id.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Rule button login default
        Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        'Focus first field
        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            If Me.Txt_Sigla.Enabled Then Me.Txt_Sigla.Focus()
        Else
            If Me.Txt_Id.Enabled Then Me.Txt_Id.Focus()
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim ld_Return = -1
        ' A non-numeric Id is treated as 0 by Save.
        Dim ldbl_Ids As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        'Exec Query save
        ld_Return = Save(Me, istr_Table_Name, ldbl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' A return of 1 means saved, and the toolbar resets. A return of 2 means the Id belongs to
        ' a deactivated record, and the user is asked to reactivate it. Any other value leaves the
        ' form unchanged.
        If ld_Return = 1 Then
            'Rule button login default
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf ld_Return = 2 Then
            ' The default button is No, so pressing Enter does not reactivate.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The toolbar resets only when reactivation succeeds.
                If Falcon_Dic.Save_Reactivate(New String() {istr_Table_Name}, ldbl_Ids, "", "") Then
                    'Rule button login default
                    Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar resets only when Exclude reports success. A non-numeric Id is passed as 0.
        If Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            'Rule button login default
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub
    ''' <summary>
    ''' One handler serves five buttons, told apart by whether the lowercased button name contains
    ''' each constant in turn. The first matching branch wins, so the order of the checks matters.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim lstr_Button_Name = sender.Name.ToString.ToLower
        'localizar padrão(default)
        If lstr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            ' Opens the general search for the table, narrowed by the criterion owner.
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
            'localizar próximo
        ElseIf lstr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' A non-numeric Id starts Next from 0 and Previous from 1, giving each direction a
            ' defined starting point.
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
            'localizar anterior
        ElseIf lstr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
            'localizar primero
        ElseIf lstr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current Id and pass 0.
            Call Localizar(0, Clas_Objetos.CO_Navigate_First)
            'localizar último
        ElseIf lstr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Call Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        lstr_Button_Name = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        'Set Default
        If IsNumeric(Txt_Id.Text) Then
            ' Only a numeric Id above zero is marked as the default record.
            If CDbl(Txt_Id.Text) > 0 Then Set_Default_Registry(Me.istr_Table_Name, CDbl(Txt_Id.Text), "", "")
        End If
    End Sub
#End Region

#Region " StatusBar Events "
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As System.Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit trail for the current Id, or for 0 if the
        ' Id is not numeric.
        Call Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub
#End Region

#Region " TextBox Events "
    Private Sub Txt_Id_LostFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' A positive Id that differs from the one stored on focus triggers a search. For
            ' example, entering the box at 5 and leaving at 7 calls Localizar(7); leaving at 5
            ' does nothing. A blank box is set to "0".
            If (IIf(IsNumeric(sender.Text), sender.Text, 0) > 0) Then
                'Localizar para não criar outro código
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then Call Localizar(sender.Text, "")
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            ' The Id present when focus arrives is stored, so LostFocus can tell whether it
            ' changed.
            sender.SelectAll()
            'ultimo codigo validado
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Each typed character goes through Integer_Only before it reaches the box.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 inside the Id box opens search directly, without the enabled and visible checks
            ' used by the form shortcuts.
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
#End Region

#Region " Other Field Validated "
    ''' <summary>
    ''' Shared handler for Sigla and Descricao. Text is selected on entry only outside shortcut and
    ''' search processing.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub
    Private Sub Other_Fields_LostFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Only Descricao is reformatted with Get_First_ToUpper on leaving; Sigla is left as
            ' typed.
            sender.Text = Get_First_ToUpper(sender.Text().ToString(), False)
        End If
    End Sub
#End Region

#Region " Public Methods "
    ''' <summary>
    ''' Loads the record for Id into the form, or moves from it by Navigate_Type. Search reports 1
    ''' when a record is found, 0 when none is, and -1 otherwise. Called from Load, navigation
    ''' buttons and Txt_Id_LostFocus.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim ln_Return As Integer = -1

        ' Cleared so that focus changes made while loading, including Txt_Id.Focus below, don't
        ' fire the focus handlers again.
        ibln_control_search = False

        'localizar 
        ln_Return = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' When Search returns -1, the Id and the toolbar are left untouched.
        If ln_Return > -1 Then
            'localizado
            If ln_Return = 1 Then
                'set last value id
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
                'não localizar
            ElseIf ln_Return = 0 Then
                ' If no record is found, the Id is reset to 0 and focused, but only when the box
                ' is editable.
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            ' The toolbar is reset after both a found and a not-found result.
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        'Disable field
        If istr_Criterion_Owner.Trim().Length > 0 Then Txt_Id.Enabled = False

        ' Restored last so focus events after this search are handled normally.
        ibln_control_search = True
    End Sub
#End Region

End Class
