' A record-editing window for one table, whose name comes from the form's own Name; a matching
' "vw_" view is used for reads when that view exists. The constructor resolves the table and view
' names, reads the optional caller parameters (owner criterion, owner callback method, starting
' id) and collects the field controls. Load then places the form over its owner and, given a
' starting id, loads that record through Localizar. Toolbar buttons and keyboard shortcuts all
' lead into Save, Exclude, Search_Table_Dinamic and Localizar. The shared flag ibln_control_search
' keeps the focus and text handlers idle while a lookup or shortcut is running.
Imports System.Windows.Forms.Form

Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Forms.Call_Forms
Imports Falcon_Dic.Clas_Pesquisa

Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Mod_Query

Imports Falcon_Sys.Clas_Control

Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

Imports Falcon_Rel.mod_Impressao
Imports System.ComponentModel

Partial Public Class Frm_Cadastro_Tipo_Corrente

#Region " Declarations Area "

    ''' <summary>
    ''' Owner filter handed to Search and Search_Table_Dinamic; when it is non-empty, the id box is
    ''' locked at Load and again after every Localizar.
    ''' </summary>
    Private istr_Criterion_Owner As String = ""
    ''' <summary>
    ''' Id of the record last loaded or last seen on entering the id box; Txt_Id_LostFocus compares
    ''' against it to avoid reloading the same record, and a value above zero at Load triggers the
    ''' first lookup.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0

    ''' <summary>
    ''' Gate for the id, value and description handlers: Localizar and the form KeyDown set it False
    ''' while they work, so focus and text changes they cause neither start a nested lookup nor
    ''' rewrite text, and they set it back to True afterward.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls by late binding, passing this
    ''' form; empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = ""
    
    ''' <summary>
    ''' Backtick-quoted table name built in New from the form's Name; save, delete, print, default
    ''' and audit calls all use it.
    ''' </summary>
    Private istr_Table_Name As String = ""
    ''' <summary>
    ''' Backtick-quoted view name, or empty when the view was not found; when set, it replaces the
    ''' table for the field list and for reads in Localizar.
    ''' </summary>
    Private istr_View_Name As String = ""
    ''' <summary>
    ''' Controls matched to the table or view columns, filled once by Initialize_Controls and passed
    ''' to Search on every lookup.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#Region " Property Area "

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    '''<seealso cref="Initialize_Controls()"></seealso>
    Private Sub Initialize_Controls()

        ' Get_Fields_Control receives the name with its backticks stripped, while Localizar passes
        ' the quoted name to Search; the view is chosen whenever its name survived the existence
        ' check in New.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

        'set format field NUMBER DECIMA
        Set_Format_Field_Decimal(Me, istr_Table_Name)

    End Sub

#End Region

#Region " Initialization Area "

    '''<seealso cref="New"></seealso>
    '''<seealso cref="InitializeComponent"></seealso>
    Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        ' Trace: the normalized name is wrapped in backticks, then the next line strips them, adds
        ' "vw_" and wraps again, so a table `t` gives the view `vw_t`.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' Clearing the name on failure makes every later emptiness test on istr_View_Name fall
        ' back to the table.
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = ""
        End If

        ' Add any initialization after the InitializeComponent() call.
        If Not IsNothing(Parameters_Forms) Then
            ' A Nothing property becomes an empty string here, which the later Trim calls need,
            ' since Trim on Nothing would throw.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id is kept; zero or negative leaves idbl_Ctrl_Ids at 0, so Load runs
            ' no initial lookup and the toolbar is not prepared for the owner criterion.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If
        
        ' Initialize_Controls runs on the UI thread before the constructor returns, so
        ' ICtrl_Fields_Control_Search is filled before Localizar passes that array to Search.
        Initialize_Controls()
        
    End Sub

#End Region

#Region " Design Area "

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Sub Frm_Cadastro_Tipo_Corrente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        
        ' Owner is set only when the caller showed the form with an owner; otherwise the form
        ' keeps its own icon and position.
        If Not Owner Is Nothing Then
            Me.Icon = Owner.Icon

            ' Centering happens only for owners whose Name contains CO_Form_List_Prefix; the extra
            ' 30 pixels move the form down after centering.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)

                Me.Top += 30
            End If

        End If

        ' With no owner criterion, the toolbar is put into its default state keyed by the Excluir
        ' button text; with one, the id box is locked so the user cannot move to another record.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'define a tool Excluir desabilitada
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' A positive starting id from the caller is loaded as soon as the form appears, with
        ' CO_Navigate_Broad as the navigation type.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
        
    End Sub

    ''' <summary>
    ''' FormClosed follows FormClosing, so the owner callback has already run by now; the owner is
    ''' brought forward before this form is disposed.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Corrente_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        
        If Me.Owner IsNot Nothing Then
            Me.Owner.BringToFront()
        End If

        ' Disposing here releases the form right after it closes, so this instance cannot be shown
        ' again.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Nothing cancels the close here, so the owner callback runs on every close, whether it comes
    ''' from the Fechar button, Escape, Ctrl+F or the window frame.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Corrente_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing

        'verifica se existe um formulário lista como Owner
        If Not Me.Owner Is Nothing Then

            'verifica se existe o método parametrizado para o owner
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                'excluir a registro 
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If

        End If

    End Sub

    ''' <summary>
    ''' KeyUp turns Ctrl plus an arrow key into record navigation and Ctrl+F3 into search; holding
    ''' Alt or Shift as well disables all of them, and each button is clicked only while enabled, so
    ''' a shortcut never bypasses the toolbar state.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Corrente_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.Control Then

            If Not e.Alt AndAlso Not e.Shift Then

                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    Case Keys.Left
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                    Case Keys.Right
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    Case Keys.Down
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    Case Keys.F3
                        e.SuppressKeyPress = True

                        ' Ctrl+F3 also requires the button to be visible, unlike the arrow
                        ' shortcuts, which check only Enabled.
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                End Select

            End If

        End If

    End Sub

    ''' <summary>
    ''' KeyDown maps Ctrl letters and plain function keys onto toolbar buttons, each clicked only
    ''' when enabled and visible; the flag is lowered for the whole Select and restored at the end
    ''' of each branch, so focus moves caused by the clicked button trigger no lookups.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Corrente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.Control Then
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action; Ctrl+C, D, G, H, M and O reach
                ' no action and are not suppressed.
                Case Keys.A
                    e.SuppressKeyPress = True

                Case Keys.N 'param. [toolstrip control]
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S 'param. [toolstrip control]
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E 'param. [toolstrip control]
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L 'param. [toolstrip control]
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.P 'param. [toolstrip control]
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.F 'param. [toolstrip control]
                    e.SuppressKeyPress = True

                    ' Ctrl+F and Escape share one rule: close the form when Fechar is enabled,
                    ' otherwise click Novo if it is available.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select

            ibln_control_search = True

        ElseIf Not e.Alt AndAlso Not e.Shift Then
            ' This branch runs only when neither Ctrl, Alt nor Shift is held; keys pressed with
            ' Alt or Shift alone pass through untouched.
            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.F2 'param. [toolstrip control]
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.F3 'param. [toolstrip control]
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                ' F5, F11 and F12 are swallowed with no action, while F4 and F9 below are neither
                ' handled nor suppressed.
                Case Keys.F5
                    e.SuppressKeyPress = True

                Case Keys.F6 'param. [toolstrip control]
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.F7 'param. [toolstrip control]
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.F8 'param. [toolstrip control]
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.F10
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.F11
                    e.SuppressKeyPress = True

                Case Keys.F12
                    e.SuppressKeyPress = True

                Case Keys.Escape 'param. [toolstrip control]

                    e.SuppressKeyPress = True

                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                Case Keys.Enter
                    ' Enter raises the flag again before moving focus, so the LostFocus of the box
                    ' being left and the GotFocus of the next one do their lookup and formatting
                    ' work; focus moves forward among tab-stop controls, nested ones included,
                    ' without wrapping.
                    ibln_control_search = True
                    e.SuppressKeyPress = True

                    '#!non-conventional 
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                Case Keys.F4

                Case Keys.F9

            End Select

            ibln_control_search = True

        End If

    End Sub

#End Region

#Region " Tool Bars Area "

    '''<seealso cref="Tsp_Barra_Opcoes_Tsb_Fechar_Click"></seealso>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    '''<seealso cref="Tsp_Barra_Opcoes_Tsb_Novo_Click"></seealso>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' The toolbar state is updated first, then the button text, lowercased and stripped of the
        ' & mnemonic (so "&Abc" becomes "abc"), decides focus: equal to CO_Rule_New focuses the id
        ' box, anything else the value box.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then

            If Txt_Id.Enabled Then Txt_Id.Focus()

        Else

            If Txt_Valor.Enabled Then Txt_Valor.Focus()

        End If

    End Sub

    '''<seealso cref="Tsp_Barra_Opcoes_Tsb_Salvar_Click"></seealso>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Save's result decides the outcome: 1 resets the toolbar, 2 offers to reactivate a
        ' deactivated record, and any other value leaves the form as it is.
        Dim intResult As Integer = -1
        ' A non-numeric id box gives 0 as the id for both Save and Save_Reactivate.
        Dim dblId As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        intResult = Save(Me, istr_Table_Name, dblId, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If intResult = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf intResult = 2 Then

            ' Button2 (No) is the default, so pressing Enter on the prompt declines reactivation.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' Save_Reactivate takes an array of table names; only this form's table is passed,
                ' and the toolbar resets only when it returns True.
                If Save_Reactivate(New String() {istr_Table_Name}, dblId, "", "") = True Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                End If

            End If

        End If
        
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar is reset only when Exclude returns True; False leaves the fields and buttons
        ' untouched.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    '''<seealso cref="Tsp_Barra_Opcoes_Tsb_Localizar_Click"></seealso>
    '''<seealso cref="Localizar(Double)"></seealso>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons and tells them apart by the CO_Btn_Manager_* markers in
        ' the lowercased control name, tested in the order search, next, previous, first, last, so
        ' a name holding two markers takes the first match.
        Dim Btn As String = sender.Name.ToString.ToLower

        ' Search opens the dynamic search filtered by the owner criterion; next and previous pass
        ' the current id, falling back to 0 for next and 1 for previous when the box is not
        ' numeric; first and last pass 0 and leave the choice to the navigation type.
        If Btn.Contains(CO_Btn_Manager_Search) Then

            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf Btn.Contains(CO_Btn_Manager_Next) Then

            '[NAVIGATION]
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)

        ElseIf Btn.Contains(CO_Btn_Manager_Previous) Then

            '[NAVIGATION]
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)

        ElseIf Btn.Contains(CO_Btn_Manager_First) Then

            '[NAVIGATION]
            Localizar(0, CO_Navigate_First)

        ElseIf Btn.Contains(CO_Btn_Manager_Last) Then

            '[NAVIGATION]
            Localizar(0, CO_Navigate_Last)

        End If

        Btn = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' The IsNumeric check runs before CDbl so text never reaches the conversion; an empty,
        ' zero or negative id sets no default.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
        End If

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Double-clicking the status bar shows the audit for the current id, or for 0 when the box
        ' is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")

    End Sub

#End Region

#Region " Fields Area "

    '''<seealso cref="Localizar(Double)"></seealso>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus

        ' Trace: entering the box stores 5 in idbl_Ctrl_Ids; typing 7 and leaving calls
        ' Localizar(7), while leaving with 5 still there does nothing. Empty text becomes "0", and
        ' zero or negative text stays as typed.
        If ibln_control_search Then

            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then
                    Localizar(sender.Text)

                End If

            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"

            End If

        End If

    End Sub

    ''' <summary>
    ''' The value recorded here is what LostFocus compares against to tell whether the user changed
    ''' the id.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search Then
            sender.SelectAll()

            '##global search by variable
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)

        End If

    End Sub

    '''<seealso cref="Integer_Only(Char, Char)"></seealso>
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress

        Call Integer_Only(e.KeyChar, ControlChars.NullChar)

    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        ' F3 inside the id box clicks Localizar directly, skipping the Enabled and Visible checks
        ' that the form-level shortcuts apply.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is wired to this handler; its text is selected on entry unless a lookup
    ''' or shortcut is running.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus

        If ibln_control_search Then sender.SelectAll()

    End Sub

    '''<seealso cref="Decimal_Only(Object, KeyPressEventArgs, Integer, Integer)"></seealso>
    Private Sub Txt_Valor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Valor.KeyPress

        '#!non-conventional
        Call Decimal_Only(sender, e, 19, 2)

        ' KeyPress fires before the typed character reaches Text, so this rebuild reflects the
        ' value before the key; TextChanged then rebuilds it with the new text.
        Self_Description()

    End Sub

    Private Sub Txt_Valor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.LostFocus

        ' On leaving, Format_Number_Tag formats the value and the description is rebuilt from the
        ' formatted text.
        If ibln_control_search Then

            '#!non-conventional
            Call Format_Number_Tag(sender)

            Self_Description()

        End If

    End Sub

    '''<seealso cref="Format_Number_Tag(TextBox)"></seealso>
    Private Sub Txt_Valor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.GotFocus

        ' Entering the box replaces its text with the plain number, with non-numeric text becoming
        ' 0, before selecting it; that assignment also raises TextChanged, which rebuilds the
        ' description.
        If ibln_control_search Then

            '#!non-conventional
            sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))

            sender.SelectAll()

            '##specify
            Self_Description()

        End If

    End Sub

    ''' <summary>
    ''' While Localizar runs its search the flag is False, so text changes made then do not
    ''' overwrite the description loaded with the record.
    ''' </summary>
    Private Sub Txt_Valor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.TextChanged

        '##specify
        If ibln_control_search Then Self_Description()

    End Sub

#End Region

#Region "Methods Class"


    Private Sub Self_Description()
        ' Trace: 1234.5 formats as "1,234.50 A" under a culture with comma grouping and dot
        ' decimals; zero, negative or non-numeric text gives "Não informado" instead.
        Dim str_box As String = Format(CDbl(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)), "#,##0.00") & " A"

        If CDbl(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)) > 0 Then
            ' The text is only rewritten when it does not already equal the formatted value, so
            ' repeated calls leave a matching description alone.
            If Not Txt_Descricao.Text = str_box Then Txt_Descricao.Text = str_box
        Else
            Txt_Descricao.Text = "Não informado"
        End If

        ' Refresh repaints the description at once, even while the value box is still handling key
        ' events.
        Txt_Descricao.Refresh()
    End Sub


    '''<seealso cref="Search(Form, Control(), String, Double, String, String)"></seealso>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        ' Search returns an integer: below zero leaves the id and the toolbar untouched, 1 records
        ' the shown id, and 0 with an editable id box resets it to 0 and focuses it; any value of
        ' 0 or more resets the toolbar using the Localizar button text.
        Dim intReturn As Integer = -1

        ' The flag stays lowered for the whole search, so focus and text events raised while the
        ' fields are filled skip their handlers.
        ibln_control_search = False
        intReturn = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If intReturn > -1 Then

            If intReturn = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

            ElseIf intReturn = 0 AndAlso Txt_Id.Enabled Then
                Txt_Id.Text = 0
                ' The flag is still False here, so a GotFocus raised by this call does not
                ' overwrite idbl_Ctrl_Ids.
                Txt_Id.Focus()

            End If

            'redefine a tool Excluir pelo tipo da FK autorizada
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' This runs whatever Search returned, keeping the id box locked on owner-filtered forms
        ' even if the search or the toolbar reset enabled it.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ibln_control_search = True

    End Sub

#End Region

End Class
