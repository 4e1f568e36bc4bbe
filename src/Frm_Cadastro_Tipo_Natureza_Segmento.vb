' A record-editing form for one table, whose name comes from the form's own name, with a matching
' view used for reading when one exists. The constructor fixes the table and view names, takes
' optional caller parameters and builds the field list. Toolbar buttons and keyboard shortcuts
' then drive new, save, delete, search, navigation, print, set-default and audit actions.
' Localizar loads a record into the controls through Search. The shared flag ibln_control_search
' is cleared during shortcuts and searches, so focus handlers don't select text, reformat text or
' start a second search while the code itself is moving focus or filling fields.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Tipo_Natureza_Segmento
    ''' <summary>
    ''' When non-empty, this is passed to the toolbar rule and to both searches, and it keeps Txt_Id
    ''' disabled after Load and after every Localizar.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded, or the Txt_Id value captured on GotFocus. Txt_Id_LostFocus
    ''' compares against it so that an unchanged id is not loaded again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True means focus events act normally. It is set False while a shortcut or Localizar runs and
    ''' restored to True afterwards.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner that FormClosing calls by name. Empty means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to the table or view columns. Localizar hands them to Search to be filled.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    Public Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        MyBase.New()
        InitializeComponent()
        ' Names are wrapped in backticks. If Normalize_Table_Name returned abc, the table would be
        ' `abc` and the view candidate `vw_abc`.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' The view is kept only if it exists. Otherwise the name is cleared, and both
        ' Initialize_Controls and Localizar fall back to the table.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' IIf evaluates both branches, so a Nothing value becomes "" here. That lets later
            ' .Trim calls on these fields run without a null check.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' A positive Id is stored so that Load opens that record, and the toolbar gets the
            ' criterion-owner rule. A zero or negative Id leaves idbl_Ctrl_Ids at 0, so Load
            ' performs no lookup.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Call Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        ' The field list is built on the UI thread before the constructor returns, so
        ' ICtrl_Fields_Control_Search is set when Localizar passes it on.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Backticks are stripped before the field lookup. The view name is used when present,
        ' otherwise the table name.
        Me.ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length() = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Natureza_Segmento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Owner Is Nothing Then Icon = Owner.Icon
        If Not Owner Is Nothing Then
            ' The form is centred on its owner and shifted 30 pixels down only when the owner's
            ' name contains the list prefix. Other owners leave the designer position unchanged.
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Owner)
                Top = Top + 30
            End If
        End If
        ' Without a criterion owner, the default button rule runs with the delete button's
        ' caption. With one, Txt_Id is disabled so the id can't be edited.
        If istr_Criterion_Owner.Trim.Length() = 0 Then Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text()) Else Txt_Id.Enabled = False
        ' A record preset by the constructor is loaded with broad navigation.
        If idbl_Ctrl_Ids > 0 Then Call Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Natureza_Segmento_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing here releases the form as soon as it closes, after the owner is brought to the
        ' front.
        If Not Owner Is Nothing Then Owner.BringToFront()
        Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Natureza_Segmento_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Runs before FormClosed. The owner's named method receives this form as its only
        ' argument. Both a present owner and a non-empty method name are required.
        If Not Owner Is Nothing Then If istr_Method_Exclude_Form_List.Trim.Length() > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub

    ''' <summary>
    ''' Ctrl with arrow keys runs first/previous/next/last, and Ctrl+F3 runs search. Each acts only
    ''' when its button is enabled, so the toolbar state decides what the keys may do. Alt or Shift
    ''' held together with Ctrl cancels all of these.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Natureza_Segmento_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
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
                    Case Else
                        'Do Nothing
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Natureza_Segmento_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then
            ' Cleared while the shortcut runs so that focus changes caused by PerformClick don't
            ' trigger the Txt_Id lookup. It is restored to True once the key has been handled.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed without any action.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N 'Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S 'Save
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L 'Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I 'Imprimir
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
                    ' Ctrl+F and Escape share this logic. When Close is disabled the key acts as
                    ' New, provided New is enabled and visible; otherwise the form is closed.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' C, D, G, H, M and O do nothing and are not suppressed, so the key still reaches
                ' the focused control.
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select
            ibln_control_search = True
        Else
            ' Plain function keys count only without Alt and Shift. F5, F11 and F12 are swallowed
            ' with no action.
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
                        ' The flag is set back to True before focus moves. That way, leaving
                        ' Txt_Id with Enter runs the lookup in Txt_Id_LostFocus, unlike focus
                        ' changes caused by the other keys.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    ' F4 and F9 do nothing and are not suppressed.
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
        Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text(), True)
        ' The caption is lowercased and stripped of "&" before it is compared with CO_Rule_New, so
        ' "&Xyz" is compared as "xyz". A matching caption focuses Txt_Id; any other caption
        ' focuses Txt_Sigla. Either control is focused only if enabled.
        If sender.Text().ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' A non-numeric Txt_Id text becomes 0.
        Dim d As Integer = -1, DblId As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        d = Save(Me, istr_Table_Name, DblId, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' Save returns 1 for a normal save and 2 for a record that exists but is deactivated. Any
        ' other value leaves the toolbar unchanged.
        If d = 1 Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text(), True)
        ElseIf d = 2 Then
            ' The default button is No, so pressing Enter does not reactivate the record. The
            ' toolbar rule runs only if Save_Reactivate reports success.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate({istr_Table_Name}, DblId, "", "") Then
                    Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text(), True)
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric id is sent as 0. The toolbar is reset only when Exclude returns True.
        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text(), True)
    End Sub

    ''' <summary>
    ''' One handler serves five buttons and tells them apart by whether the lowercased button Name
    ''' contains each constant. The first match wins, so the order of these checks matters if one
    ''' constant is contained in another.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        With sender.Name().ToString.ToLower()
            If .Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
                Call Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
            ElseIf .Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
                ' A non-numeric id falls back to 0 for Next but to 1 for Previous. First and Last
                ' ignore the id and pass 0.
                Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
            ElseIf .Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
                Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
            ElseIf .Contains(Clas_Objetos.CO_Btn_Manager_First) Then
                Call Localizar(0, Clas_Objetos.CO_Navigate_First)
            ElseIf .Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
                Call Localizar(0, Clas_Objetos.CO_Navigate_Last)
            End If
        End With
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' The current table name is the only context passed to the print routine besides the form.
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Marks the record as default only for a numeric id above zero. Text such as "0" or "abc"
        ' does nothing.
        If IsNumeric(Txt_Id.Text) Then If CDbl(Txt_Id.Text) > 0 Then Call Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar shows the audit for the current id, or for 0 when the
        ' text isn't numeric.
        Call Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' Example: GotFocus stored 5. If the user types 7, Localizar(7) runs; if the user
            ' leaves 5, nothing happens. Empty text becomes "0". Non-numeric, non-empty text and
            ' values of 0 or less are left as they are.
            If IIf(IsNumeric(sender.Text()), sender.Text(), 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text()) Then Call Localizar(CDbl(sender.Text()), "")
            ElseIf sender.Text().ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            ' Selecting all lets a typed id replace the old one. The value stored next becomes the
            ' baseline that LostFocus compares against.
            sender.selectall()
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text()), sender.Text(), 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Integer_Only receives the typed character, which keeps Txt_Id limited to integer input.
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 inside the id field clicks the search button directly, without checking Enabled
            ' or Visible as the form-level shortcut does.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        ' Descricao and Sigla select their text on entry unless code is moving focus.
        If ibln_control_search Then sender.selectall()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Descricao is reformatted with Get_First_ToUpper on leaving, and only while the flag
        ' is True.
        If ibln_control_search Then sender.Text() = Get_First_ToUpper(sender.Text.ToString(), False)
    End Sub

    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim HasRecord As Integer = -1
        ' Cleared so that filling fields and focusing Txt_Id below don't fire the focus handlers,
        ' which could start a nested search.
        ibln_control_search = False
        ' The view is preferred when present. The name keeps its backticks here, unlike in
        ' Initialize_Controls.
        HasRecord = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length() = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' A negative result skips all state changes and the toolbar update. Only the
        ' criterion-owner lock and the flag reset below still run.
        If HasRecord > -1 Then
            If HasRecord = 1 Then
                ' After a hit, the loaded id becomes the baseline, so leaving Txt_Id without a
                ' change won't search again.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf HasRecord = 0 Then
                If Txt_Id.Enabled Then
                    ' With no record, the id is reset to 0 and focused for new input. This happens
                    ' while the flag is False, so GotFocus neither selects the text nor updates
                    ' the baseline.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text(), True)
        End If
        ' Reapplied after every search so that the id stays locked when a criterion owner is set,
        ' whatever the toolbar rule changed.
        If istr_Criterion_Owner.Trim.Length() > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
    End Sub
End Class
