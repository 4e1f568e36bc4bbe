' Edits the records of one database table whose name is derived from the form's own name, and
' reads through a matching "vw_" view when that view exists. The constructor resolves the table
' and view names, takes optional caller parameters and builds the list of field controls. Load
' positions the form, sets up the toolbar and loads any record id that was passed in. Keyboard
' shortcuts are turned into toolbar button clicks, and the toolbar handlers pass the table name to
' shared save, delete, search and print routines. Localizar loads every record, and the
' ibln_control_search flag stops focus events from starting lookups while code itself is changing
' field values.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Rel.Mod_Impressao
Imports Falcon_Dic.Clas_Forms
Imports System.Windows.Forms.MessageBoxButtons
Imports System.Windows.Forms.MessageBoxDefaultButton
Imports System.Windows.Forms.MessageBoxIcon
Imports System.Windows.Forms.DialogResult
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Pesquisa
Partial Public Class Frm_Cadastro_Tipo_Eq_Movimento
    ''' <summary>
    ''' Steps run in a fixed order: the table name is built first, the view name is derived from it,
    ''' parameters are read, and then Initialize_Controls uses both names. For example, if the
    ''' normalized name were abc, the table would be "`abc`" and the view "`vw_abc`".
    ''' </summary>
    Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)


        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().

        '1 Variable used as the basis for filling of controls
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"

        'Variable used to obtain data control
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' Clearing the view name makes Initialize_Controls and Localizar fall back to the table,
        ' because both test for an empty view name.
        If Not Valid_Table_Exists(istr_View_Name, "") Then

            istr_View_Name = String.Empty

        End If

        ' With no parameters, the fields keep their defaults: there is no owner criterion, no
        ' exclude method and no initial record.
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing values are turned into empty strings so later .Trim calls on these fields,
            ' in Load, FormClosing and Localizar, never run on Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive id is kept; Load later passes it to Localizar. The
            ' criterion-specific toolbar setup runs only in this case.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The field controls are loaded on the UI thread before Load runs, because Localizar
        ' reads ICtrl_Fields_Control_Search.
        Call Initialize_Controls()
    End Sub

    '** Global

    Dim istr_Criterion_Owner As String = String.Empty

    ''' <summary>
    ''' Id of the record last loaded or last seen in Txt_Id. It is set from the constructor, by
    ''' Txt_Id_GotFocus and by Localizar on result 1, and Txt_Id_LostFocus compares against it to
    ''' avoid loading the same record again.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0

    'Exemplo 1 INACTIVE Form Search
    'The variable IBOOL_CONTROL_SEARCH when using setting false, also deactivates the search performed by the control GotFocus
    'Must use this variable, when we want to change the value of a control, without the control will not be indicated search
    'For example when you first create a form, we warned, but the command REMOVE in the tool bar
    'When you execute the command RULE_BUTTON_REGISTRATION_DEFAULT () the enable property is also FALSE and the
    Dim ibln_control_search As Boolean = True

    'Variável que contém o método para excluir os formulários abertos relacionado a um formulário principal, não a os listings
    Dim istr_Method_Exclude_Form_List As String = String.Empty

    'Variable of the table name being used on the form
    Dim istr_Table_Name As String = String.Empty

    'Variable of the view name associated with the table above
    Dim istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Filled once by Initialize_Controls and passed to every Search call in Localizar.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search() As Control = Nothing

    ''' <summary>
    ''' Backticks are stripped before the name is passed on, and the view is used whenever
    ''' istr_View_Name is not empty.
    ''' </summary>
    Private Sub Initialize_Controls()
        'The main objective in this procedure is to load the fields of the table or view for later use of control manipulation, 
        'It runs on the UI thread so the list is ready before the form loads

        '3 Variable for control of the fields of the table selected above
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

    ''' <summary>
    ''' Positions the form, sets the toolbar and loads an initial record, in that order.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Eq_Movimento_Load(sender As Object, e As EventArgs) Handles Me.Load

        If Not Me.Owner Is Nothing Then

            Me.Icon = Me.Owner.Icon

            ' Only owners whose name contains the list prefix cause centering and the 30-pixel
            ' downward shift.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then

                Call Center_Form_By_Owner(Me, Me.Owner)

                'Update the value due to the Top fall just set up
                Me.Top = Me.Top + 30

            End If

        End If

        ' With no owner criterion, the toolbar gets its default state for the Excluir caption;
        ' with a criterion, the id box is locked instead.
        If istr_Criterion_Owner.Trim.Length = 0 Then

            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)

        Else

            Me.Txt_Id.Enabled = False

        End If

        ' A positive id from the constructor is loaded with CO_Navigate_Broad.
        If idbl_Ctrl_Ids > 0 Then

            Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

        End If

    End Sub

    ''' <summary>
    ''' Brings the owner back to the front, then disposes this form.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Eq_Movimento_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If Not Me.Owner Is Nothing Then

            Me.Owner.BringToFront()

        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Before closing, calls the owner's method named in istr_Method_Exclude_Form_List late-bound,
    ''' passing this form. The owner must have a public method by that name that accepts one
    ''' argument.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Eq_Movimento_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        'Variavel de formulario aberto na tela principal
        If Not Me.Owner Is Nothing Then

            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then

                Call CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key, with no Alt or Shift, clicks the matching navigation button, and
    ''' Ctrl+F3 opens the search. These are handled on KeyUp because the Ctrl branch of KeyDown has
    ''' no arrow or F3 cases.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Eq_Movimento_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.Control = True Then

            If e.Alt = False AndAlso e.Shift = False Then

                Select Case e.KeyCode

                    Case Keys.Up

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then

                            Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                        End If

                    Case Keys.Left

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then

                            Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                        End If

                    Case Keys.Right

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then

                            Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                        End If

                    Case Keys.Down

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then

                            Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                        End If

                    Case Keys.F3

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then

                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                        End If

                End Select

            End If

        End If


    End Sub

    ''' <summary>
    ''' Ctrl combinations are handled first, whatever the state of Alt and Shift. Plain keys are
    ''' handled next, only when Alt and Shift are both up. During the clicks, ibln_control_search is
    ''' false, so focus changes caused by PerformClick do not start id lookups.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Eq_Movimento_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control = True Then

            ibln_control_search = False

            Select Case e.KeyCode

                Case Keys.A

                    e.SuppressKeyPress = True

                    ''OPTION SELECT ALL

                Case Keys.B

                    e.SuppressKeyPress = True

                    ''OPTION

                Case Keys.C

                    ''OPTION

                Case Keys.D

                    ''OPTION

                Case Keys.E

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then

                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    End If

                ' While Fechar is disabled, Ctrl+F acts like Novo; otherwise it closes the form.
                ' Escape follows the same rule.
                Case Keys.F

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then

                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then

                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        End If

                    Else

                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                Case Keys.G

                    ''OPTION

                Case Keys.H

                    ''OPTION

                Case Keys.I

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then

                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    End If

                Case Keys.L

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then

                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    End If

                Case Keys.M

                    ''OPTION

                Case Keys.N

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then

                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    End If

                Case Keys.O

                    ''OPTION

                Case Keys.P

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then

                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    End If

                Case Keys.S

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then

                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    End If

            End Select

            ' The Exit Sub is needed: without it, a Ctrl combination with no Alt or Shift would
            ' also enter the plain-key block, and Ctrl+F2, for example, would click Novo as well.
            ibln_control_search = True
            Exit Sub

        End If

        If e.Alt = False AndAlso e.Shift = False Then

            ibln_control_search = False

            Select Case e.KeyCode

                Case Keys.Escape

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then

                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then

                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        End If

                    Else

                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                Case Keys.F2

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then

                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    End If

                Case Keys.F3

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then

                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    End If

                Case Keys.F4


                Case Keys.F5

                    e.SuppressKeyPress = True

                    'FIND NEXT

                Case Keys.F6

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then

                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    End If

                Case Keys.F7

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then

                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    End If

                Case Keys.F8

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then

                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    End If

                Case Keys.F9

                Case Keys.F10

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then

                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    End If

                Case Keys.F11

                    '***Open or closed the options tab

                    e.SuppressKeyPress = True

                Case Keys.F12

                    '***Open or closed the fields tab

                    e.SuppressKeyPress = True

                ' The flag is set back to true before moving focus, so that leaving Txt_Id does
                ' start a lookup. Typing an id and pressing Enter therefore loads that record.
                Case Keys.Return

                    ibln_control_search = True

                    e.SuppressKeyPress = True

                    Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)


            End Select

            ibln_control_search = True

        End If

    End Sub

    '** Toolbar

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' After the toolbar rule runs, the button's caption is lowercased and stripped of its "&amp;"
    ''' mnemonic, then compared with CO_Rule_New. For example, "&amp;Novo" becomes "novo". On a
    ''' match, focus goes to Txt_Id; otherwise it goes to Txt_Sigla.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then

            If Me.Txt_Id.Enabled = True Then

                Me.Txt_Id.Focus()

            End If

        Else

            If Me.Txt_Sigla.Enabled = True Then

                Me.Txt_Sigla.Focus()

            End If


        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim lint_Result_Save As Integer = -1

        ' A non-numeric id is saved as 0.
        Dim id As Double = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)


        lint_Result_Save = Save(Me, istr_Table_Name, id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)


        ' Result 1 resets the toolbar. Result 2 means the record is deactivated, and the user is
        ' asked whether to reactivate it, with No as the default button. Any other result leaves
        ' the toolbar unchanged.
        If lint_Result_Save = 1 Then

            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf lint_Result_Save = 2 Then

            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                If Save_Reactivate(New String() {istr_Table_Name}, id, "", "") Then

                    Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                End If

            End If

        End If


    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar is reset only when Exclude returns True.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), "", "", True) = True Then

            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons and chooses the action from the lowercased button name; the
    ''' first constant found in the name wins. With a non-numeric id, Next starts from 0 and
    ''' Previous from 1, while First and Last always pass 0.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim Name_Btn As String = sender.Name.ToString.ToLower

        If Name_Btn.Contains(CO_Btn_Manager_Search) Then

            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf Name_Btn.Contains(CO_Btn_Manager_Next) Then

            Call Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), CO_Navigate_Next)

        ElseIf Name_Btn.Contains(CO_Btn_Manager_Previous) Then

            Call Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1), CO_Navigate_Previous)

        ElseIf Name_Btn.Contains(CO_Btn_Manager_First) Then

            Call Localizar(0, CO_Navigate_First)

        ElseIf Name_Btn.Contains(CO_Btn_Manager_Last) Then

            Call Localizar(0, CO_Navigate_Last)

        End If

        Name_Btn = Nothing


    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' AndAlso keeps CDbl from running on non-numeric text, so only a positive id is marked as
        ' the default.
        If IsNumeric(Me.Txt_Id.Text) = True AndAlso CDbl(Me.Txt_Id.Text) > 0 Then

            Call Set_Default_Registry(istr_Table_Name, Me.Txt_Id.Text, "", "")

        End If

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' A non-numeric id is passed as 0.
        Call Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))

    End Sub

    '** Controls

    '** Id

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        ' Loads a record only when the flag allows it and the id is positive and different from
        ' idbl_Ctrl_Ids. For example, with record 5 shown, leaving the box with 7 calls
        ' Localizar(7), while leaving it with 5 does nothing. An empty box is reset to "0".
        If ibln_control_search = True Then

            'Close Find Duplicity and anything else, if you have an ID on a form in which we just want to change the values, you have to put an IF down

            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                If idbl_Ctrl_Ids <> CDbl(sender.text) Then

                    Call Localizar(sender.Text)

                End If

            ElseIf sender.Text.ToString.Trim.Length = 0 Then

                sender.Text = "0"

            End If

        End If

    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus

        ' Stores the id shown on entry, which LostFocus uses to tell whether the user changed it.
        If ibln_control_search = True Then

            'Active Find Duplicity and anything else

            sender.SelectAll()

            'Load the variable with the value of control ID

            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)

        End If

    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress

        ' Each typed character is passed to Integer_Only before the box accepts it.
        Integer_Only(e.KeyChar)

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        'Calling the PESQUISA in the form

        If e.KeyCode = Keys.F3 Then

            ' Unlike the form-level F3 handler, this clicks Localizar without checking whether the
            ' button is enabled or visible.
            e.SuppressKeyPress = True

            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus

        ' Only Descricao and Sigla select their text on entry, and only while lookups are allowed.
        If ibln_control_search = True Then

            sender.SelectAll()

        End If

    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search = True Then

            ' Only Descricao is reformatted with Get_First_ToUpper on leave; Sigla is left as
            ' typed.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)

        End If

    End Sub


    '** Support procedures

    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        ' Loads a record by id, or by a navigation type, from the view or the table into the
        ' controls in ICtrl_Fields_Control_Search. The flag is false for the whole call, so values
        ' written by Search do not start further lookups.
        Dim lint_Result_Search As Integer = -1

        ibln_control_search = False

        lint_Result_Search = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' -1 leaves the toolbar as it is. 1 stores the loaded id. 0 resets the id box to 0 and
        ' focuses it if it is enabled. Both 0 and 1 then reset the toolbar for the Localizar
        ' caption.
        If lint_Result_Search > -1 Then

            If lint_Result_Search = 1 Then

                idbl_Ctrl_Ids = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)

            ElseIf lint_Result_Search = 0 Then

                If Me.Txt_Id.Enabled = True Then

                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()

                End If

            End If

            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Runs after the toolbar reset, so the id box stays locked whenever an owner criterion is
        ' set.
        If istr_Criterion_Owner.Trim.Length > 0 Then

            Me.Txt_Id.Enabled = False

        End If

        ' Turns focus-driven lookups back on only after every field has been filled.
        ibln_control_search = True

    End Sub

End Class
