' Shows a data-entry form for a single table whose name comes from the form's own name, reading
' through a "vw_" view when one exists and writing to the table itself. The constructor fixes the
' table and view names, takes the caller's settings and builds the array of bound controls; Load
' then applies owner-driven layout and may open a record straight away. Toolbar buttons, their
' keyboard shortcuts and focus changes on Txt_Id all lead into Localizar, Save, Exclude and the
' other shared helpers. The ibln_control_search flag is shared by every handler and stops focus
' events from starting searches while a search or shortcut is already running.
Imports System.Threading

Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Sup

Partial Public Class Frm_Cadastro_Tipo_Posicao_Normal_Operacao
#Region "Parameters Variables"
    ''' <summary>
    ''' Owner criterion from the caller. An empty string means the form is unrestricted; any text
    ''' locks Txt_Id and is passed to every search.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Baseline Id used to detect an edited Txt_Id. It is set from the caller's Id, when Txt_Id
    ''' gains focus, and after each search that finds a record; Txt_Id_LostFocus searches only when
    ''' the typed value differs from it.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0

    ''' <summary>
    ''' When False, the focus handlers on Txt_Id and the text fields do nothing. KeyDown and
    ''' Localizar clear it while they move focus or refill fields, then set it back to True.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form, called by late binding when this form closes. Empty
    ''' means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Both names are stored wrapped in backticks. The view name is emptied when the view does not
    ''' exist, and every read then falls back to the table.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Controls that Search fills with the located record. It is built once from whichever source
    ''' Initialize_Controls picks.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing
#End Region

#Region "Form Functions"
    ''' <summary>
    ''' Parameters_Forms may be Nothing. In that case the form opens unrestricted, with no preloaded
    ''' record and no close callback.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()

        ' The view name reuses the table name without backticks. For example, a normalized name
        ' tipo_x gives `tipo_x` and `vw_tipo_x`.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            ' IIf evaluates both branches, which is harmless here. A Nothing value becomes an
            ' empty string, so later Trim calls never see Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is kept. The toolbar is set up for the owner criterion in that
            ' case only, while Load handles the criterion either way.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id

                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Fills ICtrl_Fields_Control_Search on the UI thread, so it is complete before Load runs.
        ' Localizar passes this array to Search.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Passes the view name when it exists, otherwise the table name, in both cases with the
        ' backticks stripped. This must match the source that Localizar queries so the field list
        ' fits the returned columns.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Posicao_Normal_Operacao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not IsNothing(Me.Owner) Then
            Me.Icon = Me.Owner.Icon

            ' When the owner is a list form, this form is centred over it and then moved 30 pixels
            ' down, so the list stays partly visible.
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)

                Me.Top = Me.Top + 30
            End If
        End If

        ' Without an owner criterion, the toolbar starts in the state used after a delete. With a
        ' criterion, only Txt_Id is locked here, because the Id is fixed by the caller.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Opens the caller's record with broad navigation once the controls exist. This runs only
        ' when the constructor received a positive Id.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Posicao_Normal_Operacao_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not IsNothing(Me.Owner) Then
            Me.Owner.BringToFront()
        End If

        ' The form disposes itself after closing, so a closed instance must not be shown again.
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Posicao_Normal_Operacao_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' CallByName resolves the method at run time. The owner must expose a method with that
        ' name that accepts this form as its single argument.
        If Not IsNothing(Me.Owner) AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Posicao_Normal_Operacao_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Handles Ctrl with no Alt or Shift. The arrow keys map to the first, previous, next and
        ' last buttons, and each button is clicked only while it is enabled.
        If e.Control Then
            If Not e.Alt Then
                If Not e.Shift Then
                    Select Case e.KeyCode
                        Case Windows.Forms.Keys.Up
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        Case Windows.Forms.Keys.Left
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        Case Windows.Forms.Keys.Right
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        Case Windows.Forms.Keys.Down
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        Case Windows.Forms.Keys.F3
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End Select
                End If
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Posicao_Normal_Operacao_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ' Turning the flag off keeps focus changes caused by the clicked button from starting
            ' an Id search or reformatting text. It is set back on after the Select.
            ibln_control_search = False

            Select Case e.KeyCode
                Case System.Windows.Forms.Keys.A
                    ' Ctrl+A is swallowed and does nothing else.
                    e.SuppressKeyPress = True
                Case System.Windows.Forms.Keys.N
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case System.Windows.Forms.Keys.S
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case System.Windows.Forms.Keys.E
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case System.Windows.Forms.Keys.L
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case System.Windows.Forms.Keys.I
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case System.Windows.Forms.Keys.B
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                Case System.Windows.Forms.Keys.P
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case System.Windows.Forms.Keys.F
                    e.SuppressKeyPress = True

                    ' Ctrl+F closes the form while Fechar is enabled. Otherwise it clicks Novo,
                    ' provided Novo is enabled and visible.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These Ctrl keys are neither suppressed nor acted on, so they reach the focused
                ' control unchanged.
                Case System.Windows.Forms.Keys.C

                Case System.Windows.Forms.Keys.D

                Case System.Windows.Forms.Keys.G

                Case System.Windows.Forms.Keys.H

                Case System.Windows.Forms.Keys.M

                Case System.Windows.Forms.Keys.O

            End Select

            ibln_control_search = True
        Else
            ' Plain function keys are handled only with no modifier at all. Alt or Shift
            ' combinations pass through untouched.
            If Not e.Alt Then
                If Not e.Shift Then
                    ibln_control_search = False

                    Select Case e.KeyCode
                        Case System.Windows.Forms.Keys.F2
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Case System.Windows.Forms.Keys.F3
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        ' F5, F11 and F12 are suppressed with no action. F4 and F9 are matched but
                        ' not suppressed, so they still reach the control.
                        Case System.Windows.Forms.Keys.F5
                            e.SuppressKeyPress = True

                        Case System.Windows.Forms.Keys.F6
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        Case System.Windows.Forms.Keys.F7
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        Case System.Windows.Forms.Keys.F8
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        Case System.Windows.Forms.Keys.F10
                            e.SuppressKeyPress = True

                            If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        Case System.Windows.Forms.Keys.F11
                            e.SuppressKeyPress = True
                        Case System.Windows.Forms.Keys.F12
                            e.SuppressKeyPress = True

                        ' Escape follows the same rule as Ctrl+F: close when Fechar is enabled,
                        ' otherwise click Novo.
                        Case System.Windows.Forms.Keys.Escape
                            e.SuppressKeyPress = True

                            If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            Else
                                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                            End If
                        Case System.Windows.Forms.Keys.Enter
                            ' The flag is restored before moving focus. Leaving Txt_Id with Enter
                            ' can therefore trigger its search, and the next field gets its
                            ' select-all.
                            ibln_control_search = True

                            e.SuppressKeyPress = True

                            Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                        Case System.Windows.Forms.Keys.F4
                        Case System.Windows.Forms.Keys.F9
                    End Select

                    ibln_control_search = True
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The caption is read after Rule_Button_Registration_Default has run, so the comparison
        ' sees the caption that call leaves behind. On a match, focus goes to Txt_Id; otherwise it
        ' goes to Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_Operation_Type As Integer = -1
        ' A non-numeric Txt_Id is sent as 0.
        Dim dbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ' A result of 1 means the save succeeded. A result of 2 is treated as a record that exists
        ' but is deactivated, and the user is offered reactivation. Any other result leaves the
        ' toolbar unchanged.
        int_Operation_Type = Save(Me, istr_Table_Name, dbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If int_Operation_Type = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf int_Operation_Type = 2 Then 'Repeated
            ' The default button is No, so pressing Enter does not reactivate the record.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & _
                               "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = _
               Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate({istr_Table_Name}, dbl_Id, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click
        ' One handler serves five buttons. The lower-cased control name is matched against manager
        ' constants in order, and the first constant it contains wins.
        Dim str_sender_name As String = sender.Name.ToString.ToLower

        If str_sender_name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_sender_name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' The fallback Ids differ. Non-numeric text starts Next from 0 and Previous from 1, so
            ' with Txt_Id "abc", Next searches from 0 and Previous from 1.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf str_sender_name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf str_sender_name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current Id. Search picks the end record from the
            ' navigation type.
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf str_sender_name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If

        str_sender_name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            ' Txt_Id.Text is converted implicitly for the comparison. An Id of 0 is never marked
            ' as the default record.
            If Txt_Id.Text > 0 Then
                Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        Dim cl_frm_bdgd As Frm_Cadastro_Cnf_DDA_Dados = Nothing
        ' The dialog is shown modally with this form as its owner.
        cl_frm_bdgd = New Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        cl_frm_bdgd.ShowDialog(Me)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit for the current Id, or for 0 when the
        ' text is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' A positive Id starts a search only if it differs from the baseline recorded on
            ' focus. For example, entering with 5, typing 7 and leaving searches 7, while leaving
            ' with 5 does nothing.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CType(sender.text, Double) Then Localizar(CType(sender.Text, Double), "")
            Else
                ' An empty box becomes "0". Non-numeric text other than blank is left as typed.
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()

            ' Records the Id present on entry, which Txt_Id_LostFocus compares against.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' The typed character is filtered through Integer_Only, so Txt_Id accepts only integer
        ' input.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside Txt_Id opens the search directly, without the Enabled and Visible checks the
        ' form-level shortcuts use.
        If e.KeyCode = Windows.Forms.Keys.F3 Then
            e.SuppressKeyPress = True

            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Txt_Descricao is reformatted through Get_First_ToUpper when it loses focus.
        ' Txt_Sigla is kept as typed.
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub
#End Region

#Region "Method Functions"
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim int_Operation_Status As Integer = -1

        ' The flag stays off for the whole call. This stops Search, or the Txt_Id.Focus call
        ' below, from re-entering through the focus handlers; as a result, the Focus call here
        ' does not update the baseline.
        ibln_control_search = False

        ' Queries the view when it exists and the table otherwise. The query is limited by the
        ' owner criterion and moves according to Navigate_Type, where an empty value looks up the
        ' given Id.
        int_Operation_Status = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 leaves the toolbar and the baseline untouched. A result of 1 means a
        ' record was found and loaded, so the baseline becomes the Id that Search wrote into
        ' Txt_Id. A result of 0 means nothing was found, so the Id is reset to 0 and focused for a
        ' new entry.
        If int_Operation_Status > -1 Then
            If int_Operation_Status = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf int_Operation_Status = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Txt_Id is disabled again under an owner criterion, so the toolbar reset just above
        ' cannot unlock it.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True
    End Sub
#End Region
End Class
