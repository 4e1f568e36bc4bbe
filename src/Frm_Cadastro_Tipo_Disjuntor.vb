' A record-maintenance form for one table. The constructor derives a backtick-quoted table name
' from the form's name and a matching view name, keeping the view only if it exists, then collects
' the controls bound to that source's fields. Toolbar buttons, keyboard shortcuts and edits to the
' Id box all call shared routines (Search, Save, Exclude, print, audit) with that table name;
' record reads go through Localizar, which prefers the view. The flag ibln_control_search is
' turned off while a shortcut or search runs, so focus changes it causes do not start another
' lookup from Txt_Id. An owner criterion, when supplied, locks the Id box and is passed to every
' search.
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Pesquisa

Partial Public Class Frm_Cadastro_Tipo_Disjuntor

    ''' <summary>
    ''' Owner filter passed to the toolbar setup and to both search routines; when it is not blank,
    ''' Txt_Id is kept disabled after load and after every Localizar.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded, or the Id held when Txt_Id got focus; Txt_Id_LostFocus
    ''' compares against it so that leaving the box without changing the Id does not search again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the Txt_Id and text-field focus handlers: while False, they do nothing, which stops
    ''' focus moves made by shortcuts or by Localizar itself from starting a nested search.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner that is called by name, with this form as its argument, when the
    ''' form closes; blank means no callback.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Holds the name with backticks, e.g. if Normalize_Table_Name returns abc, this is `abc`.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Field controls found for the table or view; Search fills these when it loads a record.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        InitializeComponent()

        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The backticks are stripped before the prefix is added, so `abc` becomes `vw_abc` and not
        ' vw_`abc`.
        istr_View_Name = "`" & "vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' An empty view name later means reads go straight to the table.
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            ' Nothing becomes an empty string here, so the later .Trim calls on these fields
            ' cannot fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is kept for preloading in Load, and only then is the toolbar set
            ' up with the owner criterion.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id

                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' The field list is built here on the UI thread, so it is ready before the Load handler
        ' searches.
        Call Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()

        ' Uses the same source that Localizar reads from (view if present, else table), without
        ' backticks, so the collected controls match the columns Search returns.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

    Private Sub Frm_Cadastro_Tipo_Disjuntor_Load(sender As Object, e As EventArgs) Handles Me.Load

        If Not Owner Is Nothing Then

            Icon = Owner.Icon

            ' Only when the owner is a list form (its name contains the list prefix) is this form
            ' centred on it and then shifted 30 pixels down.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then

                Call Center_Form_By_Owner(Me, Owner)

                Top = Top + 30

            End If

        End If

        ' Without an owner criterion, the toolbar starts in its default state keyed by the Excluir
        ' caption; with one, the Id cannot be typed.
        If istr_Criterion_Owner.Trim.Length = 0 Then

            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        Else

            Txt_Id.Enabled = False

        End If

        ' Loads the Id handed in by the caller, using the broad navigation mode.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Disjuntor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If

        MyBase.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Disjuntor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If Not Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Late-bound call: the owner must expose a public method of that name that takes
                ' this form, or the call fails at run time.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Disjuntor_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        ' Ctrl alone with arrows moves first/previous/next/last, and Ctrl+F3 searches; each action
        ' runs only if its button is enabled.
        If e.Control AndAlso Not e.Alt AndAlso Not e.Shift Then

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

    End Sub

    Private Sub Frm_Cadastro_Tipo_Disjuntor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control Then

            ' Kept False while the shortcut's button runs, so focus changes it causes don't make
            ' Txt_Id_LostFocus search; set back to True after the Select.
            ibln_control_search = False

            Select Case e.KeyCode

                ' Ctrl+A and Ctrl+B are swallowed without any action.
                Case Keys.A
                    e.SuppressKeyPress = True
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
                Case Keys.B

                    e.SuppressKeyPress = True
                Case Keys.P

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                Case Keys.F

                    e.SuppressKeyPress = True

                    ' When Fechar is disabled, Ctrl+F triggers Novo (if usable) instead of
                    ' closing; Escape below works the same way.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These Ctrl keys do nothing and are not suppressed.
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select

            ibln_control_search = True

        Else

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

                        ' F5, F11 and F12 are only swallowed.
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

                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter

                        ' Set back to True before moving focus, so that when Txt_Id loses focus it
                        ' does run its lookup; Enter thus acts like Tab and can load a record.
                        ibln_control_search = True

                        e.SuppressKeyPress = True

                        SelectNextControl(ActiveControl, True, True, True, False)
                    ' F4 and F9 are recognised but take no action.
                    Case Keys.F4

                    Case Keys.F9

                End Select

                ibln_control_search = True

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The sender's caption, lowercased and without the & accelerator, is compared with
        ' CO_Rule_New: a match puts focus on Txt_Id, anything else on Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then

            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()

        Else

            If Txt_Id.Enabled Then Txt_Id.Focus()

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim vis_Ret As Integer = -1
        ' A blank or non-numeric Id is saved as 0.
        Dim Cod As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        vis_Ret = Save(Me, istr_Table_Name, Cod, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' A result of 1 resets the toolbar; 2 means the record exists but is deactivated, so the
        ' user is asked whether to reactivate it, with No as the default button.
        If vis_Ret = 1 Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf vis_Ret = 2 Then

            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The toolbar is reset only if reactivation succeeds; declining leaves the form as
                ' it is.
                If Save_Reactivate({istr_Table_Name}, Cod, "", "") Then
                    Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True; a non-numeric Id is passed as 0.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' One handler serves five buttons; it tells them apart by whether the lowercased button
        ' name contains each manager constant, checked in this order.
        Dim strBtn_Click As String = sender.Name.ToString.ToLower

        If strBtn_Click.Contains(CO_Btn_Manager_Search) Then

            ' The search dialog is given the table, not the view, and is limited by the owner
            ' criterion.
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf strBtn_Click.Contains(CO_Btn_Manager_Next) Then

            ' Next starts from the current Id, or 0 when the box is not numeric.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)

        ElseIf strBtn_Click.Contains(CO_Btn_Manager_Previous) Then

            ' Previous falls back to 1 rather than 0 when the box is not numeric.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)

        ElseIf strBtn_Click.Contains(CO_Btn_Manager_First) Then

            ' First and Last don't depend on the current record, so they pass 0.
            Localizar(0, CO_Navigate_First)

        ElseIf strBtn_Click.Contains(CO_Btn_Manager_Last) Then

            Localizar(0, CO_Navigate_Last)

        End If

        strBtn_Click = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric, positive Id can be marked as the default record.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                Call Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for the current Id, with 0 for a non-numeric box.
        Call Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search Then

            ' A positive Id that differs from the one recorded on focus is loaded: with 5
            ' recorded, typing 7 searches 7, while typing 5 again does nothing.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then
                    Localizar(sender.Text)
                End If

            Else

                ' A blank box is reset to "0"; other non-numeric or non-positive text is left
                ' unchanged.
                If sender.Text.ToString.Trim.Length = 0 Then

                    sender.Text = "0"

                End If

            End If

        End If

    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search Then
            sender.SelectAll()
            ' Records the Id on entry so LostFocus can tell whether it changed.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If

    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress

        Integer_Only(e.KeyChar, Nothing)

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        ' F3 inside the Id box opens the search directly, without the enabled/visible checks used
        ' by the form-level shortcut.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus, Txt_Ajuda.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search Then

            ' Only Txt_Descricao is passed through Get_First_ToUpper on leaving; Sigla and Ajuda
            ' are left as typed.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)

        End If

    End Sub

    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "Geral")

        Dim vis_Ret As Integer = -1

        ' Off during the search, so the Txt_Id.Focus call below and any focus changes from loading
        ' don't start another Localizar.
        ibln_control_search = False

        ' Reads through the view when one exists, otherwise the table, limited by the owner
        ' criterion and moving as Navigate_Type asks.
        vis_Ret = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A negative result skips the toolbar update entirely; both 1 and 0 reset the toolbar
        ' after the steps below.
        If vis_Ret > -1 Then

            If vis_Ret = 1 Then 'Achou e vai carregar
                ' The loaded Id becomes the reference for the next Txt_Id_LostFocus check.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf vis_Ret = 0 Then 'Não achou
                If Txt_Id.Enabled Then
                    ' Not found: the box is reset to 0 and focused, but only when the user may
                    ' edit it.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' The Id box is locked again with an owner criterion, whatever the search result.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True

    End Sub

End Class
