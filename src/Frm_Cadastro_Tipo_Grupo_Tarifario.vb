' Edits one record at a time in a table whose name comes from the form's own name. Records are
' read through a "vw_" view when one exists and are always written to the table. The constructor
' fixes the table and view names, takes the optional caller parameters and builds the field list;
' Load then fetches the caller's start record through Localizar. Toolbar buttons and keyboard
' shortcuts all lead into the same click handlers, which call the shared Save, Exclude, Search and
' navigation helpers and then reset the toolbar through Rule_Button_Registration_Default. The flag
' ibln_control_search is cleared while a shortcut or a lookup runs, so the field focus handlers
' neither start a second lookup nor reformat text in the middle of it.
Imports Falcon_Dic.Clas_Forms.Call_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Pesquisa

Partial Public Class Frm_Cadastro_Tipo_Grupo_Tarifario
    ''' <summary>
    ''' Owner criterion from the caller. When it is not empty it is passed to every search, and it
    ''' keeps Txt_Id disabled after Load and after each Localizar.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the last loaded record, or of the Id text when Txt_Id gained focus. Txt_Id_LostFocus
    ''' compares against it so the same id is not searched twice.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True except while a shortcut is being dispatched or Localizar is running. The focus handlers
    ''' only act when it is true.
    ''' </summary>
    Dim ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that is called on closing, with this form as its
    ''' argument. Empty means no call is made.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    Dim istr_Table_Name As String = String.Empty
    Dim istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls that Search fills, listed from the view's columns when the view exists and from the
    ''' table's otherwise.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search As Control() = Nothing

    Public Sub New(Optional Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()



        ' Backticks are stripped from the table name before the "vw_" prefix is added and put back
        ' around the result. A table `x` therefore gives the view candidate `vw_x`.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' An empty view name makes Initialize_Controls and Localizar fall back to the table.
        If Not Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            ' Missing parameter strings become "", so the later .Trim() calls never run on
            ' Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive id sets a start record and restricts the toolbar to the owner
            ' criterion. With 0 or a negative id, Load searches for nothing.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The searchable field list is built before the constructor returns, so
        ' ICtrl_Fields_Control_Search is set when Load calls Localizar.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()
        ' This call takes the bare name, so the backticks are removed from whichever of view or
        ' table is chosen.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Grupo_Tarifario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Owner Is Nothing Then
            Me.Icon = Owner.Icon
            ' Forms opened from a list form are centred on it and then moved 30 pixels lower.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without an owner criterion the toolbar starts in its default state. With one, the Id
        ' field is locked so no other id can be typed.
        If istr_Criterion_Owner.Trim().Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        If idbl_Ctrl_Ids > 0 Then
            ' Loads the start record handed over by the caller, using broad navigation.
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Grupo_Tarifario_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If
        ' The form is disposed as soon as it has closed, after its owner has been brought to the
        ' front.
        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Grupo_Tarifario_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim().Length > 0 Then
            ' Late-bound call of the owner method named at construction, with this form as its
            ' only argument.
            CallByName(Owner, istr_Method_Exclude_Form_List, vbMethod, Me)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Grupo_Tarifario_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        ' Navigation works only with Ctrl alone held down: Ctrl+Up, Left, Right and Down click
        ' First, Previous, Next and Last. Ctrl+F3 clicks Localizar. Each click happens only if
        ' that button is enabled.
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
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Grupo_Tarifario_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' While a shortcut runs the flag is cleared, so focus moves caused by the clicked button
        ' do not make Txt_Id start a lookup. The flag is set back to true after the Select.
        If e.Control Then '// Se as teclas Ctrl estiverem apertadas
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A is swallowed and does nothing. Ctrl+C, D, G, H, M and O match but are not
                ' suppressed, so the focused control still receives them.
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
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                    End If
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F works like Escape: when Fechar is disabled it clicks Novo, if Novo is
                    ' enabled and visible; otherwise it closes the form.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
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
        Else '// Controles gerais teclas F1, F2, F3...
            ' Function keys act only when neither Alt nor Shift is held.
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
                        ' F5, F11 and F12 are swallowed without any action. F4 and F9 match but
                        ' reach the control unchanged.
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
                        ' The flag is set before focus moves, so Enter out of Txt_Id runs its
                        ' LostFocus lookup. Enter works like Tab through the tab order, wrapping
                        ' at the end.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        SelectNextControl(ActiveControl, True, True, True, False)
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
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The clicked button's text is lower-cased and its "&" mnemonic removed before it is
        ' compared with CO_Rule_New. When the texts differ, focus goes to Txt_Sigla; when they
        ' match, it goes to Txt_Id.
        If sender.Text.ToString().ToLower().Replace("&", "") <> CO_Rule_New Then
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_return As Integer = -1
        ' A numeric Id is used as is; empty or non-numeric text becomes 0. For example, "12" gives
        ' 12 and "" gives 0.
        Dim dbl_Ctrl_Ids As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        int_return = Save(Me, istr_Table_Name, dbl_Ctrl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' A result of 1 resets the toolbar. A result of 2 leads to the deactivated-record
        ' question, whose default answer is No. Any other result leaves the form as it is.
        If int_return = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf int_return = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The toolbar is reset only if the reactivation succeeds.
                If Save_Reactivate(New String() {istr_Table_Name}, dbl_Ctrl_Ids, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True.
        If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons. It picks the action by testing the lower-cased button
        ' name for each manager constant in turn.
        Dim var As String = sender.Name.ToString().ToLower()
        If var.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf var.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from the current id, or 0 if the Id is not numeric. Previous falls back
            ' to 1, so it starts from id 1 when the Id is empty.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf var.Contains(CO_Btn_Manager_Previous) Then
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf var.Contains(CO_Btn_Manager_First) Then
            ' First and Last pass 0, because the navigation type alone decides which record is
            ' returned.
            Localizar(0, CO_Navigate_First)
        ElseIf var.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        var = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the current table through the shared report routine, passing the fixed argument
        ' 1.
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Marks the record as the default only when the Id is numeric and positive. "0", "" and
        ' non-numeric text do nothing.
        If IsNumeric(Txt_Id.Text) AndAlso Convert.ToDouble(Txt_Id.Text) > 0 Then
            Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' Opens the data configuration form modally, with empty and zero arguments. Control
        ' returns here once it closes.
        Dim FRM As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        FRM.ShowDialog(Me)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar shows the audit trail for the current id, or for 0 when
        ' the Id is not numeric.
        Call Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        ' A lookup runs only when the typed id is positive and differs from the id noted at
        ' GotFocus. For example, focus on 5 and leave with 5 means no search; leave with 7 and
        ' Localizar(7) runs. An empty field is set to "0".
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then Localizar(Convert.ToDouble(sender.Text), "")
            ElseIf sender.Text.ToString().Trim().Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Notes the id shown when focus arrives, so LostFocus can tell whether the user
            ' changed it.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Call Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the Id field clicks Localizar directly, without the Enabled and Visible checks
        ' the form-level handler makes.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Both text fields select their whole content on focus, but only Txt_Descricao gets the case
    ''' conversion of Get_First_ToUpper when it loses focus.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, _
                                                                                Txt_Sigla.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString(), False)
        End If
    End Sub

    ''' <summary>
    ''' Loads a record by id and navigation type, reading from the view when it exists. The flag
    ''' stays cleared while Search fills the fields, so their focus handlers stay idle. With a
    ''' result of -1 the toolbar is left alone. With 1, the loaded Id becomes the tracked id. With
    ''' 0, Txt_Id is reset to 0 and focused when enabled. Every result from 0 up resets the toolbar.
    ''' </summary>
    Public Overloads Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim int_return As Integer = -1

        ibln_control_search = False
        int_return = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If int_return > -1 Then
            If int_return = 1 Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf int_return = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' The owner criterion locks Txt_Id after every search, whatever its result.
        If istr_Criterion_Owner.Trim().Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True
    End Sub
End Class
