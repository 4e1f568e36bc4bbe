' A data-entry form for one table, whose table name comes from the form's own name; it also reads
' from a `vw_` view of that table when the view exists. The constructor resolves both names and
' the optional caller parameters, then caches the field controls that every `Localizar` call
' passes to `Search`. Toolbar buttons and keyboard shortcuts route to shared helpers for save,
' delete, search, navigation, print, default record and audit. The `ibln_control_search` flag is
' shared by the key handlers, `Localizar` and the focus handlers: it mutes the focus handlers
' while keys are processed or a search fills the fields. The description field is rebuilt from the
' two value fields by `Self_Description`.
#Region " Option's "

Option Explicit On
Option Infer Off

#End Region

#Region " Imports's "

Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Controles
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Function
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

#End Region

#Region " Falcon Namespace "

#End Region

Partial Public Class Frm_Cadastro_Relacao_Potencia

#Region " Properties's "

#Region " Global's "

    ''' <summary>
    ''' Owner criterion supplied by the caller. When it is non-empty, `Txt_Id` is disabled on load
    ''' and after every search, and the value is forwarded to `Search` and `Search_Table_Dinamic`.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the last record loaded, or the Id shown when `Txt_Id` gained focus. `Txt_Id_LostFocus`
    ''' compares against it so the same record is not reloaded; the constructor seeds it so that
    ''' Load opens the requested record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0

    ''' <summary>
    ''' Gate for the focus handlers. Key handlers and `Localizar` set it False while they work, so
    ''' focus changes caused by `PerformClick` or by fields being filled do not start lookups,
    ''' formatting or description rebuilds. Each of them sets it back to True when done.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form that is invoked by late binding while this form closes,
    ''' with this form as the argument. An empty value means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Table name kept wrapped in backquotes, the form in which every helper call receives it.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backquoted view name, or empty when no such view exists. Searches prefer it over the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty

#End Region

#Region " Control's "

    ''' <summary>
    ''' Controls returned by `Get_Fields_Control`. They are built once in `Initialize_Controls` and
    ''' reused by every `Search` call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#End Region

#Region " Method's "

#Region " Method for Run Form "

#Region " Method for Build from "

    ''' <summary>
    ''' `Parameters_Forms` is optional. Without it, no owner criterion or close callback is set and
    ''' no record is opened on load.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        InitializeComponent()

        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"

        ' The backquotes are stripped before the prefix is added, so a table name `abc` yields the
        ' view name `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' Clearing the view name makes every later lookup fall back to the table name.
        If Not Valid_Table_Exists(istr_View_Name, "") Then

            istr_View_Name = String.Empty

        End If

        If Not IsNothing(Parameters_Forms) Then

            ' A Nothing value from the caller is turned into an empty string, so later `.Trim`
            ' calls on these fields cannot hit a null.
            istr_Method_Exclude_Form_List = CStr(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List))

            istr_Criterion_Owner = CStr(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))

            ' Only a positive Id is kept, and the toolbar is prepared for the owner criterion only
            ' in that case. With Id 0 or less, the form opens empty.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id

                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' Field lookup runs on the UI thread, so the field list is ready before Load opens a
        ' record.
        Call Me.Initialize_Controls()

    End Sub

#End Region

    Private Sub Initialize_Controls()

        ' Backquotes are removed here, unlike in the other helper calls. The view supplies the
        ' field list when it exists; the decimal formatting always uses the table.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", ""))), SS_All, "", False)

        Call Set_Format_Field_Decimal(Me, istr_Table_Name)

    End Sub

    Private Sub Frm_Cadastro_Relacao_Potencia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The icon is copied from the owner. When the owner's name contains the list-form prefix,
        ' this form is centred over it and then moved 30 pixels down.
        If Not IsNothing(Me.Owner) Then

            Me.Icon = Me.Owner.Icon

            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then

                Call Center_Form_By_Owner(Me, Me.Owner)

                Me.Top += 30

            End If

        End If

        ' Without an owner criterion, the toolbar is set to its default state using the Delete
        ' button's text as the rule. With a criterion, the Id cannot be typed.
        If istr_Criterion_Owner.Trim.Length = 0 Then

            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        Else

            Me.Txt_Id.Enabled = False

        End If

        ' Opens the record passed to the constructor, with broad navigation.
        If idbl_Ctrl_Ids > 0 Then

            Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

        End If

    End Sub

    Private Sub Frm_Cadastro_Relacao_Potencia_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not IsNothing(Me.Owner) Then

            Me.Owner.BringToFront()

        End If

        ' The form disposes itself once closed, so it cannot be shown again after closing.
        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Relacao_Potencia_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not IsNothing(Me.Owner) Then

            ' The callback runs during FormClosing, before the form is disposed in FormClosed, so
            ' the owner still receives a live form instance.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then

                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)

            End If

        End If

    End Sub

    Private Sub Frm_Cadastro_Relacao_Potencia_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Ctrl with the arrow keys (no Alt or Shift) clicks First, Previous, Next or Last, and
        ' Ctrl+F3 clicks Search. A button is clicked only when it is enabled; the key is
        ' suppressed either way.
        If e.Control Then

            If Not e.Alt AndAlso Not e.Shift Then

                Select Case e.KeyCode

                    Case Windows.Forms.Keys.Up

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then

                            Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                        End If

                    Case Windows.Forms.Keys.Left

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then

                            Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                        End If

                    Case Windows.Forms.Keys.Right

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then

                            Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                        End If

                    Case Windows.Forms.Keys.Down

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then

                            Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                        End If

                    Case Windows.Forms.Keys.F3

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then

                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                        End If

                End Select

            End If

        End If

    End Sub

    Private Sub Frm_Cadastro_Relacao_Potencia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Unlike the plain-key branch, this branch does not check Alt or Shift, so Ctrl+Shift+S
        ' also saves. Ctrl+A is suppressed with no action.
        If e.Control Then

            ibln_control_search = False

            Select Case e.KeyCode

                Case Windows.Forms.Keys.A

                    e.SuppressKeyPress = True

                Case Windows.Forms.Keys.N

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then

                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    End If

                Case Windows.Forms.Keys.S

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then

                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    End If

                Case Windows.Forms.Keys.E

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then

                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    End If

                Case Windows.Forms.Keys.L

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then

                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    End If

                Case Windows.Forms.Keys.I

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then

                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    End If

                Case Windows.Forms.Keys.B

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then

                        Me.Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()

                    End If

                Case Windows.Forms.Keys.P

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then

                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    End If

                Case Windows.Forms.Keys.F

                    e.SuppressKeyPress = True

                    ' When the Close button is disabled, the key clicks New instead, if New is
                    ' available. Otherwise the form closes. Escape below follows the same rule.
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then

                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        End If

                    Else

                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                ' These Ctrl keys have no action and are not suppressed, so the focused control
                ' still receives them.
                Case Windows.Forms.Keys.C

                Case Windows.Forms.Keys.D

                Case Windows.Forms.Keys.G

                Case Windows.Forms.Keys.H

                Case Windows.Forms.Keys.M

                Case Windows.Forms.Keys.O

            End Select

            ' Reopens the gate once the shortcut, including any click it triggered, has finished.
            ibln_control_search = True

        Else

            If Not e.Alt AndAlso Not e.Shift Then

                ibln_control_search = False

                Select Case e.KeyCode

                    Case Windows.Forms.Keys.F2

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then

                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        End If


                    Case Windows.Forms.Keys.F3

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then

                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                        End If

                    Case Windows.Forms.Keys.F5

                        e.SuppressKeyPress = True

                    Case Windows.Forms.Keys.F6

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then

                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                        End If

                    Case Windows.Forms.Keys.F7

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then

                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                        End If

                    Case Windows.Forms.Keys.F8

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then

                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                        End If

                    Case Windows.Forms.Keys.F11

                        e.SuppressKeyPress = True

                    Case Windows.Forms.Keys.F12

                        e.SuppressKeyPress = True

                    Case Windows.Forms.Keys.Escape

                        e.SuppressKeyPress = True

                        If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then

                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                            End If

                        Else

                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                        End If

                    ' The gate is reopened before focus moves, so the LostFocus handler of the
                    ' field being left still runs its lookup or formatting. `SelectNextControl`
                    ' then moves forward in tab order and wraps at the end.
                    Case Windows.Forms.Keys.Enter

                        ibln_control_search = True

                        e.SuppressKeyPress = True

                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    ' F4, F9 and F10 do nothing and are not suppressed.
                    Case Windows.Forms.Keys.F4

                    Case Windows.Forms.Keys.F9

                    Case Windows.Forms.Keys.F10

                End Select

                ibln_control_search = True

            End If

        End If

    End Sub

#End Region

#Region " Tools bars's Events "

#Region " Event's of Button's "

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The caption is read after the rule call, lowercased and stripped of the mnemonic `&`.
        ' When it differs from `CO_Rule_New`, focus goes to the first value field; otherwise it
        ' goes to the Id.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then

            If Me.Txt_Valor_A.Enabled Then

                Me.Txt_Valor_A.Focus()

            End If

        Else

            If Me.Txt_Id.Enabled Then

                Me.Txt_Id.Focus()

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim __int_save_return As Integer = -1

        ' A non-numeric Id is saved as 0.
        Dim __dbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))

        __int_save_return = Save(Me, istr_Table_Name, __dbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' 1 means the save succeeded and the toolbar is reset. 2 means the record is deactivated,
        ' and the user is asked whether to reactivate it, with No as the default. Any other result
        ' leaves the toolbar as it is.
        If __int_save_return = 1 Then

            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf __int_save_return = 2 Then

            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                If Save_Reactivate(New String() {istr_Table_Name}, __dbl_Id, "", "") Then

                    Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                End If

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar is reset only when `Exclude` returns True. A non-numeric Id is passed as 0.
        If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "", "", True) Then

            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons and dispatches on the sender's lowercased name. The first
    ''' matching constant wins, so the order of the tests matters if one name contains two of the
    ''' constants.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim __obj_Object_Owner As String = sender.Name.ToString.ToLower

        If __obj_Object_Owner.Contains(CO_Btn_Manager_Search) Then

            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf __obj_Object_Owner.Contains(CO_Btn_Manager_Next) Then

            ' Next falls back to Id 0 when the text is not numeric, while Previous below falls
            ' back to 1.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf __obj_Object_Owner.Contains(CO_Btn_Manager_Previous) Then

            Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf __obj_Object_Owner.Contains(CO_Btn_Manager_First) Then

            ' First and Last ignore the current Id and pass 0.
            Localizar(0, CO_Navigate_First)

        ElseIf __obj_Object_Owner.Contains(CO_Btn_Manager_Last) Then

            Localizar(0, CO_Navigate_Last)

        End If

        __obj_Object_Owner = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        ' Prints the record using the table name and the fixed argument 1.
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' The default record is set only for a numeric Id greater than 0, so an empty or new form
        ' does nothing.
        If IsNumeric(Me.Txt_Id.Text) Then

            If Convert.ToDouble(Me.Txt_Id.Text) > 0 Then

                Call Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Me.Txt_Id.Text), "", "")

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click

        Dim __Frm_Cadastro_Cnf_DDA_Dados As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")

        ' The dialog is modal and owned by this form.
        __Frm_Cadastro_Cnf_DDA_Dados.ShowDialog(Me)

    End Sub

#End Region

#End Region

#Region " Status Bar's Events "

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Shows the audit for the current Id, or for 0 when the text is not numeric.
        Call Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "")

    End Sub

#End Region

#Region " Text Box's Events "

#Region " Identifier's "

    ''' <summary>
    ''' Example: focus enters with `12`, so 12 is recorded. Leaving with `15` calls `Localizar(15,
    ''' "")`, while leaving with `12` does nothing. Empty text becomes `0`; zero or other text is
    ''' left as typed.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search Then

            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then

                    Call Localizar(Convert.ToDouble(sender.Text), "")

                End If

            ElseIf sender.Text.ToString.Trim.Length = 0 Then

                sender.Text = "0"

            End If

        End If

    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search Then

            sender.SelectAll()

            ' Records the Id shown on entry, which LostFocus uses to tell whether the user typed a
            ' different one.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))

        End If

    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress

        ' Keystrokes are filtered by `Integer_Only`, with the null character passed as the second
        ' argument.
        Call Integer_Only(e.KeyChar, ControlChars.NullChar)

    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        ' Unlike the form-level shortcuts, this handler clicks Search without checking whether the
        ' button is enabled or visible.
        If e.KeyCode = Windows.Forms.Keys.F3 Then

            e.SuppressKeyPress = True

            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub

#End Region

#Region " Others's Fields "

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus

        If ibln_control_search Then

            sender.SelectAll()

        End If

    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search Then

            ' On leaving, the description text is run through `Get_First_ToUpper`.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)

        End If

    End Sub

#Region " Decimal Format "

    Private Sub Other_Fields_Numeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Valor_A.KeyPress, Txt_Valor_B.KeyPress

        ' Keystrokes are limited by `Decimal_Only` with the arguments 19 and 2. This handler is
        ' not gated by the flag, and KeyPress fires before the text changes, so the description
        ' shows the previous text until LostFocus rebuilds it.
        Call Decimal_Only(sender, e, 19, 2)

        Call Self_Description()

    End Sub

    Private Sub Other_Fields_Numeric_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor_A.LostFocus, Txt_Valor_B.LostFocus

        If ibln_control_search Then

            ' Formats the field via `Format_Number_Tag`, then rebuilds the description from the
            ' formatted values.
            Format_Number_Tag(sender)

            Call Self_Description()

        End If

    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor_A.GotFocus, Txt_Valor_B.GotFocus

        If ibln_control_search Then

            ' On entry, the text is replaced by its plain numeric value, and non-numeric text
            ' becomes `0`, before it is selected for editing.
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))

            sender.SelectAll()

            Call Self_Description()

        End If

    End Sub

#End Region

#End Region

#End Region

#Region " Others Routine 's"

    ''' <summary>
    ''' The description is filled only when A is greater than 0 and B is non-zero; B may be
    ''' negative. Example: with A = 10 and B = 2.5, the text is `10`, then the `Lbl_Valor_B`
    ''' caption, then `2.5`, a space and the `Lbl_Simbolo` caption. Otherwise it shows `Não
    ''' informado`. `Refresh` repaints the field at once.
    ''' </summary>
    Private Sub Self_Description()

        If CDbl(IIf(IsNumeric(Me.Txt_Valor_A.Text), Me.Txt_Valor_A.Text, 0)) > 0 Then

            If Not CDbl(IIf(IsNumeric(Me.Txt_Valor_B.Text), Me.Txt_Valor_B.Text, 0)) = 0 Then

                Me.Txt_Descricao.Text = CStr(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Valor_A.Text), Me.Txt_Valor_A.Text, 0))) & Me.Lbl_Valor_B.Text & CStr(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Valor_B.Text), Me.Txt_Valor_B.Text, 0))) & " " & Me.Lbl_Simbolo.Text

            Else

                Me.Txt_Descricao.Text = "Não informado"

            End If

        Else

            Me.Txt_Descricao.Text = "Não informado"

        End If

        Me.Txt_Descricao.Refresh()

    End Sub

#End Region

#Region " Call's Forms "

    ''' <summary>
    ''' Public entry point for loading a record by Id or by navigation type. The gate stays closed
    ''' while `Search` fills the fields, so their focus handlers do not start nested lookups or
    ''' formatting.
    ''' </summary>
    Public Overloads Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim __int_search_return As Integer = -1

        ibln_control_search = False

        __int_search_return = Search(Me, ICtrl_Fields_Control_Search, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name)), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' -1 leaves everything untouched. 1 records the loaded Id. 0 resets the Id to `0` and
        ' focuses it when it is enabled. Every non-negative result then resets the toolbar.
        If __int_search_return > -1 Then

            If __int_search_return = 1 Then

                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))

            ElseIf __int_search_return = 0 Then

                If Me.Txt_Id.Enabled Then

                    Me.Txt_Id.Text = "0"

                    Me.Txt_Id.Focus()

                End If


            End If

            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Applied after every search, whatever the result, so the Id stays locked while an owner
        ' criterion is set.
        If istr_Criterion_Owner.Trim.Length > 0 Then

            Me.Txt_Id.Enabled = False

        End If

        ibln_control_search = True

    End Sub

#End Region

#End Region

End Class

#Region " Falcon Namespace "

#End Region
