' Maintains a single registration table through a form that loads, saves, deletes, navigates,
' prints and audits records by calling shared helper routines keyed by table name. The constructor
' derives a backtick-quoted table name from the form's Name and switches to a "vw_" view when one
' exists; that choice feeds both the search field list and every Localizar lookup. Toolbar buttons
' and keyboard shortcuts lead into the same click handlers, and Localizar is the common read path
' for loading, navigation and the Id field. The flag ibln_control_search is cleared while
' shortcuts or searches run, so focus events on the fields do not start nested lookups. Optional
' caller parameters can preload a record, restrict the form to an owner criterion and name a
' method on the owner to call on closing.
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Data_Base
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.mod_head
Imports Falcon_Sys.Mod_Active_Directory
Imports Falcon_Rel.mod_Impressao
Partial Public Class Frm_Cadastro_Tipo_Seccionador

    ''' <summary>
    ''' Owner criterion from the caller. When it is non-empty, the Id field is locked and every
    ''' search and dynamic lookup is filtered by it.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded or focused. Txt_Id_LostFocus compares against it to avoid
    ''' reloading the same record, and a value above zero set in the constructor makes Load open
    ''' that record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Guard flag that is False while a shortcut or Localizar is running. The GotFocus and
    ''' LostFocus handlers do nothing while it is False, which stops focus changes caused by
    ''' PerformClick or Focus from running their own searches.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form. FormClosing calls it by late binding and passes this
    ''' form.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks. For example, if Normalize_Table_Name returns
    ''' tipo_seccionador, this holds `tipo_seccionador`.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Holds "`vw_&lt;table&gt;`", or an empty string when no such view exists. Lookups fall back
    ''' to the table whenever this is empty.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls matched to columns of the view or table. Search fills these controls.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        MyBase.New()
        InitializeComponent()
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The backticks from the table name are stripped before the prefix is added, so the result
        ' is `vw_tipo_seccionador` and not a doubly quoted name.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Valid_Table_Exists(istr_View_Name, "") = False Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            ' Missing parameters become empty strings, so later .Trim calls on these fields never
            ' run against Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' A record is preloaded only for a positive Id. The toolbar is prepared for the owner
            ' criterion only in that case.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        ' The search field list is built before the constructor returns, so Localizar passes a
        ' filled ICtrl_Fields_Control_Search.
        Initialize_Controls()
    End Sub
    Private Sub Initialize_Controls()
        ' Get_Fields_Control receives the name without backticks and prefers the view when one was
        ' found.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
#Region "System"
#Region "From Form"
    Private Sub Frm_Cadastro_Tipo_Seccionador_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Owner IsNot Nothing Then
            Me.Icon = Owner.Icon
            ' When the owner's name contains the list-form prefix, this form is centred over it
            ' and then moved down 30 pixels.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Call Center_Form_By_Owner(Me, Owner)
                Me.Top += 30
            End If
        End If

        ' With no owner criterion, the toolbar starts from the default state, with the Excluir
        ' button's text passed as the action.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else 'Case In Depedent Criterio
            ' Under an owner criterion the Id stays fixed, so the user cannot type another
            ' record's Id.
            Txt_Id.Enabled = False
        End If
        ' The preloaded Id is searched with broad navigation once the form is visible.
        If idbl_Ctrl_Ids > 0 Then
            Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub
    Private Sub Frm_Cadastro_Tipo_Seccionador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Owner IsNot Nothing Then Owner.BringToFront()
        ' The form is disposed as soon as it closes, so a closed instance cannot be shown again.
        Me.Dispose()
    End Sub
    Private Sub Frm_Cadastro_Tipo_Seccionador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The callback runs only when there is both an owner and a method name. CallByName raises
        ' an error if the owner has no member with that name.
        If Owner IsNot Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub
#End Region
#Region "KeyUP"
    ''' <summary>
    ''' Ctrl+arrow keys move through records and Ctrl+F3 opens the search, but only with Ctrl alone
    ''' (no Alt or Shift). Each button is clicked only if it is enabled, so shortcuts follow the
    ''' toolbar's current state.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Seccionador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control = True Then
            If e.Alt = False Then
                If e.Shift = False Then
                    Select Case (e.KeyCode)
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
        End If
    End Sub
#End Region
#Region "KeyDown"
    ''' <summary>
    ''' Handles Ctrl combinations and unmodified function keys. The guard flag is cleared around
    ''' each case so that focus moves caused by PerformClick do not fire Id lookups. Ctrl+A and
    ''' Ctrl+B are suppressed with no action, and the empty cases let the key pass through
    ''' unchanged.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Seccionador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then
            ibln_control_search = False
            Select Case (e.KeyCode)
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
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F acts as Novo while Fechar is disabled and closes the form otherwise.
                    ' Escape below follows the same rule.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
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
            If e.Alt = False Then
                If e.Shift = False Then
                    ibln_control_search = False
                    Select Case (e.KeyCode)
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
                            If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            Else
                                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                            End If
                        ' The flag is set back to True before focus moves on. This way, leaving
                        ' Txt_Id with Enter fires its LostFocus lookup: typing 12 and pressing
                        ' Enter loads record 12.
                        Case Keys.Enter
                            ibln_control_search = True
                            e.SuppressKeyPress = True
                            Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                        Case Keys.F4
                        Case Keys.F9
                    End Select
                    ibln_control_search = True
                End If
            End If
        End If
    End Sub
#End Region
#End Region
#Region "Toor Bar"
#Region "ToolTip KeyDown Buttons"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The decision is made on the button's text after the rule has run, lower-cased and
        ' without the "&" mnemonic. When it equals CO_Rule_New, focus goes to the Id field;
        ' otherwise it goes to Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled = True Then
                Txt_Id.Focus()
            End If
        Else
            If Txt_Sigla.Enabled = True Then
                Txt_Sigla.Focus()
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_acao_banco As Integer = -1
        ' A non-numeric Id is saved as 0.
        Dim ldbl_Id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        lint_acao_banco = Save(Me, istr_Table_Name, ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' A Save result of 1 resets the toolbar. A result of 2 leads to the reactivation prompt,
        ' and any other value leaves the form as it is.
        If lint_acao_banco = 1 Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_acao_banco = 2 Then
            ' No is the default button, so pressing Enter does not reactivate the record.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate(New String() {istr_Table_Name}, ldbl_Id, "", "") = True Then
                    Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True. A non-numeric Id is passed as 0.
        If Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) = True Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons and tells them apart by a lower-cased substring of the
        ' sender's Name. Tests run in order and the first match wins.
        Dim lstr_Name As String = sender.Name.ToString.ToLower
        If lstr_Name.Contains(CO_Btn_Manager_Search) = True Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_Name.Contains(CO_Btn_Manager_Next) = True Then
            ' Next starts from the current Id, or from 0 when the text is not numeric.
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_Previous) = True Then
            ' Previous falls back to 1 rather than 0 when the Id text is not numeric.
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_First) = True Then
            ' First and Last ignore the current Id and pass 0.
            Call Localizar(0, CO_Navigate_First)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_Last) = True Then
            Call Localizar(0, CO_Navigate_Last)
        End If
        lstr_Name = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' The default registry is set only for a numeric Id greater than zero. Blank, text, 0 or
        ' negative values do nothing.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                Call Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub
#End Region
#End Region
#Region "Status Strip"
#Region "DoubleClick"
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status strip opens the audit view for the current Id, or for 0 when
        ' the text is not numeric.
        Call Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub
#End Region
#End Region
#Region "Actions Controls"
#Region "ID"
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            ' A positive numeric Id that differs from the one held on entry triggers Localizar.
            ' For example, typing 12 over record 5 loads record 12, while leaving 5 unchanged does
            ' nothing. A blank field is filled with "0"; other non-positive text is left as typed.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Call Localizar(CDbl(sender.Text))
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.selectall()
            ' The Id on entry is remembered so that LostFocus can tell whether the user changed
            ' it.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Integer_Only filters the typed character before the TextBox accepts it.
        Call Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Unlike the form-level F3, this clicks Localizar without checking whether the button
            ' is enabled or visible.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
#End Region
#Region "Other Fields"
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search = True Then
            ' Text is selected on entry, but only when the focus change comes from the user and
            ' not from a search or shortcut.
            sender.SelectAll()
        End If
    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then
            ' Only Txt_Descricao is reformatted with Get_First_ToUpper on leaving; Txt_Sigla keeps
            ' what was typed.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
#End Region
#End Region
#Region "Functions Form"
    ''' <summary>
    ''' Searches the view, or the table when there is no view, for Id and Navigate_Type with the
    ''' owner filter applied. The guard flag is False for the whole call, so Txt_Id.Focus inside it
    ''' does not start another search.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim lint_Resultado As Integer = -1
        ibln_control_search = False
        lint_Resultado = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' A negative result leaves the toolbar untouched. A result of 1 means a record was loaded
        ' and its Id is remembered. A result of 0 resets an editable Id to 0 and puts the cursor
        ' there for a new entry.
        If lint_Resultado > -1 Then
            If lint_Resultado = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf lint_Resultado = 0 Then
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Txt_Id is disabled again after the toolbar rule runs whenever an owner criterion
        ' applies.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ibln_control_search = True
    End Sub
#End Region
End Class
