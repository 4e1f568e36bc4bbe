' Maintains the records of one table and drives them through a toolbar, keyboard shortcuts and the
' Txt_Id box. The table name comes from the form's own name, and reads use a matching vw_ view
' when one exists. Writes go through Falcon_Dic.Mod_Query against the table. The constructor fixes
' the table and view names, takes the caller's options (an owner criterion, a starting Id and an
' owner method to call on closing), and builds the field list that Localizar hands to Search. Load
' can then jump to the starting Id, and the navigation buttons and Txt_Id focus changes all lead
' into Localizar. The ibln_control_search flag is cleared around programmatic focus changes so the
' focus handlers do not start a second search while one is running.
Option Explicit On
Imports System.Windows.Forms

Partial Public Class Frm_Cadastro_Tipo_Isolacao_Barramento

    ''' <summary>
    ''' Criterion given by the calling form. When it is non-empty it is forwarded to every search
    ''' and keeps Txt_Id disabled, so the user cannot type an Id outside it; when it is empty, no
    ''' restriction is passed.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty

    ''' <summary>
    ''' Last Id known to be on screen. It is set from the caller's Id, from Txt_Id on focus entry,
    ''' and after a search returns 1. Txt_Id_LostFocus compares against it, so leaving the box with
    ''' an unchanged Id does not search again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the Txt_Id and text-field focus handlers. It is False while Localizar or a shortcut
    ''' runs, so focus moves they cause do not select text, record an Id or trigger another search.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner that FormClosing invokes late-bound, passing this form as its
    ''' argument. When it is empty, nothing is called.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Backtick-quoted table name. Save, delete, reactivate, set default, print, audit and
    ''' Search_Table_Dinamic always use it, never the view.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted view name, or empty when no such view exists. Only Localizar and
    ''' Initialize_Controls prefer it over the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Filled by Initialize_Controls from the constructor.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        InitializeComponent()
        ' Example: if Normalize_Table_Name returns x, the table becomes `x`. The next line strips
        ' those backticks before adding the prefix and builds `vw_x`, so the quotes are not
        ' nested.
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"


        ' The view name is kept only when the view exists, so reads fall back to the table instead
        ' of querying a missing object.
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        If Not (IsNothing(Parameters_Forms)) Then
            ' IIf evaluates both branches, which is harmless here because each is a plain value.
            ' Nothing becomes an empty string, so the later .Trim calls do not fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List) = True,
                                            "",
                                            Parameters_Forms.Method_Exclude_Form_List)


            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner) = True,
                                        "",
                                        Parameters_Forms.Criterion_Owner)

            ' A zero or negative Id means there is no starting record. Only a positive Id is
            ' stored for Load to look up, and only then is the toolbar prepared for the owner
            ' criterion.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        ' The field list is built here, on the UI thread, so ICtrl_Fields_Control_Search is set
        ' before Load or any navigation can search.
        Call Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()

        ' Fields are read from the view when one was found, otherwise from the table, always
        ' without backticks. This keeps the field list in step with the source Localizar searches.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

    Private Sub Frm_Cadastro_Tipo_Isolacao_Barramento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The icon is inherited from the owner. For owners whose name contains the list prefix,
        ' the form is also centred on the owner and then moved 30 pixels down.
        If Not Owner Is Nothing Then
            Icon = Owner.Icon
            If Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) = True Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                Top = Top + 30
            End If
        End If

        ' Without an owner criterion, the toolbar is put into its default state. With one, Txt_Id
        ' is locked instead, and Localizar locks it again after every search.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' The first lookup runs here rather than in the constructor, once controls and Owner are
        ' in place. It uses the broad navigate type.
        If idbl_Ctrl_Ids > 0 Then
            Call Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Isolacao_Barramento_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Focus returns to the calling window before this instance is disposed.
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If

        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Isolacao_Barramento_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not Owner Is Nothing Then
            ' CallByName binds at run time, so the name must match a method on the owner that
            ' takes this form as its one argument. A name with no matching method raises an error
            ' during closing.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                Call CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Isolacao_Barramento_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Ctrl with an arrow key walks the records (Up first, Left previous, Right next, Down
        ' last), and Ctrl+F3 opens search. Any combination that also holds Alt or Shift is
        ' ignored. Each listed key is suppressed even when its button is disabled.
        If (e.Control = True) Then
            If (e.Alt = False) And (e.Shift = False) Then

                Select Case e.KeyCode

                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then
                            Call Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If

                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then
                            Call Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If

                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then
                            Call Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If

                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then
                            Call Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If

                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True Then
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                                Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                        End If

                End Select
            End If
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Isolacao_Barramento_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Ctrl shortcuts here are handled whether or not Alt or Shift is also held. The flag is
        ' cleared around them so buttons that move focus do not make Txt_Id search.
        If (e.Control = True) Then

            ibln_control_search = False
            Select Case e.KeyCode

                ' Ctrl+A, and Ctrl+B below, are swallowed with no action.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    End If

                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True Then
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                            Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    End If

                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True Then
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                            Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    End If

                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True Then
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                            Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    End If

                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True Then
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                            Call Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    End If

                ' Ctrl+F closes the form when Fechar is enabled. Otherwise it falls back to Novo,
                ' so the key still acts in states where closing is unavailable.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        End If
                    Else
                        Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These keys match but do nothing, and their key press is not suppressed.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O

            End Select

            ibln_control_search = True

        Else
            ' Unmodified function keys mirror the toolbar: F2 new, F3 search, F6 save, F7 print,
            ' F8 delete and F10 default. F5, F11 and F12 are swallowed.
            If e.Alt = False Then
                If e.Shift = False Then

                    ibln_control_search = False
                    Select Case e.KeyCode

                        Case Keys.F2
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True Then
                                If Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                    Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                End If
                            End If

                        Case Keys.F3
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True Then
                                If Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                                    Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                                End If
                            End If

                        Case Keys.F5
                            e.SuppressKeyPress = True

                        Case Keys.F6
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True Then
                                If Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                                    Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                                End If
                            End If

                        Case Keys.F7
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True Then
                                If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                                    Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                                End If
                            End If

                        Case Keys.F8
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True Then
                                If Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                                    Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                                End If
                            End If

                        Case Keys.F10
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True Then
                                If Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                                    Call Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                                End If
                            End If

                        Case Keys.F11
                            e.SuppressKeyPress = True
                        Case Keys.F12
                            e.SuppressKeyPress = True

                        ' Escape follows the same close-or-new rule as Ctrl+F.
                        Case Keys.Escape
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True Then
                                    If Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                        Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                    End If
                                End If
                            Else
                                Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                            End If

                        ' Enter moves to the next control like Tab. The flag is set back to True
                        ' first, so leaving Txt_Id this way does run the Id lookup in
                        ' Txt_Id_LostFocus.
                        Case Keys.Enter
                            ibln_control_search = True
                            e.SuppressKeyPress = True
                            Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                        ' F4 and F9 match but do nothing and pass through unsuppressed.
                        Case Keys.F4
                        Case Keys.F9

                    End Select

                    ' The flag is restored after the Select for every key, including keys not
                    ' listed.
                    ibln_control_search = True

                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' The button rule runs first and the button's text is read afterwards, so the branch sees
        ' whatever text the rule left. When that text matches the new-record label, focus goes to
        ' Txt_Id; otherwise it goes to Txt_Sigla.
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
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

        Dim Return_Value As Integer = -1
        ' Non-numeric Txt_Id text gives 0. The variable is a Double despite its prefix.
        Dim lng_Id As Double = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)

        Return_Value = Falcon_Dic.Mod_Query.Save(Me,
                                                 istr_Table_Name,
                                                 lng_Id,
                                                 False,
                                                 Nothing,
                                                 Nothing,
                                                 Nothing,
                                                 Nothing,
                                                 "",
                                                 "",
                                                 True)
        ' Save's result decides the follow-up. A result of 1 resets the toolbar, and 2 is answered
        ' with the deactivated-record prompt. Any other value leaves the form unchanged.
        If Return_Value = 1 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf Return_Value = 2 Then
            ' The prompt says the record is deactivated and asks whether to reactivate it. No is
            ' the default button, so pressing Enter does not reactivate.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?",
                               Falcon_Sup.Clas_Main.Default_MessageBox_System,
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate({istr_Table_Name}, lng_Id, "", "") = True Then
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar is reset only when Exclude returns True; otherwise the form is left as it
        ' was.
        If Falcon_Dic.Mod_Query.Exclude(Me,
                                        istr_Table_Name,
                                        IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0),
                                        "",
                                        "",
                                        True) Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                                                                                      Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                                                                                      Tsp_Barra_Opcoes_Tsb_Anterior.Click,
                                                                                                                      Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                                                                                      Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' One handler serves five buttons and tells them apart by lowercased control name. The
        ' checks run in order, and the first constant contained in the name wins.
        Dim str_Type As String = sender.Name.ToString.ToLower
        If str_Type.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            ' The search goes to Search_Table_Dinamic over the table, not the view, with the owner
            ' criterion. It is passed this form and the default search method name.
            Call Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me,
                                                               Falcon_Dic.Clas_Objetos.CO_Method_Search_Default,
                                                               istr_Table_Name,
                                                               istr_Criterion_Owner,
                                                               "",
                                                               Nothing,
                                                               "",
                                                               SS_All,
                                                               False,
                                                               False,
                                                               False,
                                                               "")
        ElseIf str_Type.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' When Txt_Id is not numeric, Next falls back to 0 and Previous to 1. For example, an
            ' empty box steps forward from 0 or back from 1.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf str_Type.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            Call Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf str_Type.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current Id, so 0 is passed and only the navigate type
            ' matters.
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf str_Type.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If

        str_Type = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        ' Printing uses the table name with a fixed 1 as the last argument.
        Call Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Only a numeric Id above zero is marked as default, so 0 or an empty box does nothing.
        ' The IsNumeric check keeps the CType conversions from failing.
        If IsNumeric(Txt_Id.Text) = True Then
            If CType(Txt_Id.Text, Double) > 0 Then
                Call Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CType(Txt_Id.Text, Double), "", "")
            End If
        End If

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Shows the audit for the current Id, or for 0 when the box is not numeric.
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), "")

    End Sub

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        ' Runs only when the user leaves the box, not during a search or shortcut. Example: focus
        ' entered with 12 and the user typed 15, so 15 <> 12 and Localizar(15) runs, while leaving
        ' with 12 unchanged does nothing. An empty box is set to 0 with no search, and a 0 already
        ' there does nothing.
        If (ibln_control_search = True) Then
            If (IIf(IsNumeric(sender.Text), sender.Text, 0) > 0) Then
                If (idbl_Ctrl_Ids <> CType(sender.text, Double)) Then
                    Call Localizar(sender.Text, "")
                End If
            ElseIf (sender.Text.ToString.Trim.Length = 0) Then
                sender.Text = "0"
            End If
        End If

    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        ' Records the Id on entry so LostFocus can tell whether it changed. Non-numeric text
        ' records 0.
        If (ibln_control_search = True) Then
            sender.SelectAll()
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress

        ' LostFocus still checks IsNumeric, so it does not rely on this key filter alone.
        Call Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)

    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        ' F3 here clicks Localizar directly, without the Enabled and Visible checks that the
        ' form-level handlers make.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus,
                                                                                                    Txt_Sigla.GotFocus
        ' Text is selected on entry only for user focus moves, not while a search is filling the
        ' fields.
        If (ibln_control_search = True) Then
            sender.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is wired here, so Txt_Sigla keeps its text as typed. The rewrite is
    ''' skipped while a search or shortcut is filling the fields.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus

        If (ibln_control_search = True) Then
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If

    End Sub

    ''' <summary>
    ''' Public entry point that loads a record by Id and navigate type, where an empty type means a
    ''' direct lookup of that Id. Load, the navigation buttons and Txt_Id_LostFocus all call it.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim Return_Value As Integer = -1

        ' The flag is cleared before Search so the field updates and the Txt_Id.Focus call below
        ' do not re-enter the focus handlers.
        ibln_control_search = False

        ' Searches the view when one exists, otherwise the table, and fills the controls collected
        ' by Initialize_Controls.
        Return_Value = Falcon_Dic.Mod_Query.Search(Me,
                                                   ICtrl_Fields_Control_Search,
                                                   IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name),
                                                   Id,
                                                   istr_Criterion_Owner,
                                                   Navigate_Type,
                                                   "",
                                                   False)
        ' Negative results leave the toolbar alone. On 1, the Id now in Txt_Id becomes the
        ' baseline for LostFocus. On 0, the box is reset to 0 and focused when editable so a new
        ' Id can be typed. Any non-negative result resets the toolbar.
        If Return_Value > -1 Then
            If Return_Value = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)
            ElseIf Return_Value = 0 Then
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = "0"
                    Txt_Id.Focus()
                End If
            End If
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' The lock is re-applied after each search so the one set in Load holds even if the
        ' toolbar rule above re-enabled the box.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' The flag is set back only at the end, so the focus handlers resume for later user
        ' actions.
        ibln_control_search = True

    End Sub

End Class
