' Runs a record-maintenance screen for one table whose name comes from the form's own name. Users
' can create, save, delete, reactivate, print, mark as default and browse records through the
' toolbar and keyboard shortcuts. The constructor resolves the table and optional view, reads the
' caller's parameters and collects the field controls. Load then positions the form, applies the
' toolbar rules and, when an Id was passed in, loads that record. Localizar is the one lookup path
' used by startup, the navigation buttons and the Id box. The ibln_control_search flag is cleared
' while shortcuts or searches run, so the focus and draw handlers ignore changes made by code.
Option Explicit On

Imports Microsoft.VisualBasic.ApplicationServices
Imports Falcon_Dic
Imports Falcon_Sup

Partial Public Class Frm_Cadastro_Situacao_Eq_Transformador

    ''' <summary>
    ''' Owner criterion supplied by the caller. When it is not empty, the Id box is kept disabled,
    ''' and the value is passed to both Mod_Query.Search and Search_Table_Dinamic.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty

    ''' <summary>
    ''' Id of the record last loaded, or the Id shown when the Id box gained focus. Txt_Id_LostFocus
    ''' compares against it to skip a search when the Id has not changed.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True by default. It is set False while KeyDown runs a shortcut and while Localizar fills the
    ''' fields, so the GotFocus, LostFocus and DrawItem handlers do nothing during focus changes
    ''' caused by code.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form that is called by name when this form is closing, with
    ''' this form as its argument.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Both names are wrapped in backticks. The view name is "vw_" followed by the bare table name.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty, istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Field controls returned by Get_Fields_Control; Localizar passes them to Mod_Query.Search to
    ''' be filled.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        MyBase.New()
        InitializeComponent()

        ' If Normalize_Table_Name returns abc, the table becomes `abc` and the view `vw_abc`.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        'Se existir a visão utilizaremos esta visão para pesquisa
        If Valid_Table_Exists(istr_View_Name, "") = False Then
            ' An empty view name tells Initialize_Controls and Localizar to work against the table
            ' instead.
            istr_View_Name = String.Empty
        End If

        If IsNothing(Parameters_Forms) = False Then

            ' A Nothing parameter becomes an empty string, so the later .Trim calls on these
            ' fields always have a string to work on.
            istr_Method_Exclude_Form_List = CStr(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List))
            istr_Criterion_Owner = CStr(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))

            ' Only a positive Id is stored for preloading, and only in that case is the
            ' owner-criterion toolbar rule applied.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id

                'Condição para desabilitar para a localização não interferir na manutenção do registro.
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' Runs on the UI thread before the constructor returns, so ICtrl_Fields_Control_Search
        ' is set before Load can search.
        Call Initialize_Controls()


    End Sub

    Private Sub Initialize_Controls()

        ' Uses the view when it exists and the table otherwise, with the backticks stripped.
        ' Localizar makes the same choice, so the collected controls match the source it searches.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", ""))), SS_All, "", False)

    End Sub


    ''' <summary>
    ''' Runs after the constructor, so the names, parameters and field controls are already set.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Eq_Transformador_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If IsNothing(Me.Owner) = False Then

            Me.Icon = Me.Owner.Icon

            ' When the owner's name contains the list-form prefix, the form is centered over it
            ' and then moved 30 pixels down.
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Call Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If

        End If

        ' With no owner criterion, the default toolbar rule is applied. With one, the Id box is
        ' disabled so no other Id can be typed.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'Condição para desabilitar para a localização não interferir na manutenção do registro.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        Else
            Txt_Id.Enabled = False
        End If

        ' Fills the image combo from resources whose names start with "sinal_", using the
        ' Igl_Sinaleira image list. The New button reloads it the same way.
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

        ' Loads the record the caller asked for, using the broad navigation mode.
        If idbl_Ctrl_Ids > 0 Then
            Call Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    ''' <summary>
    ''' Brings the owner back to the front before disposing this form.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Eq_Transformador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If IsNothing(Me.Owner) = False Then
            Me.Owner.BringToFront()
        End If
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' The owner must expose a public method with the stored name that takes one argument, because
    ''' CallByName resolves it at run time. Nothing is called when there is no owner or no name.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Eq_Transformador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If IsNothing(Me.Owner) = False Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+arrow keys without Alt or Shift click First, Previous, Next or Last, and Ctrl+F3 clicks
    ''' Search. Each shortcut clicks only an enabled button, so a disabled toolbar state cannot be
    ''' bypassed from the keyboard.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Eq_Transformador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.Control = True Then

            If e.Alt = False AndAlso e.Shift = False Then

                Select Case e.KeyCode

                    Case Keys.Up

                        ' Suppressing the key keeps Ctrl+Up from also moving the caret or
                        ' selection in the focused control.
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

    End Sub

    ''' <summary>
    ''' Handles Ctrl shortcuts on one branch and plain function keys without Alt or Shift on the
    ''' other. Each branch clears the search flag for its duration, so focus moves caused by a
    ''' clicked button do not start an Id lookup.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Eq_Transformador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control = True Then

            ibln_control_search = False

            Select Case e.KeyCode

                ' Ctrl+A and Ctrl+B are only swallowed, so the focused control never receives
                ' them.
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

                    ' Uses And rather than AndAlso, so both properties are read. The result
                    ' matches the other cases.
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

                    ' If Close is disabled, Ctrl+F clicks New when it is available; otherwise it
                    ' closes the form. Escape below follows the same rule.
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then

                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If

                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These keys match a case but do nothing and are not suppressed, so they still
                ' reach the focused control.
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select

            ' Restores the flag after any Ctrl shortcut, including the keys that matched no case.
            ibln_control_search = True

        Else

            If e.Alt = False AndAlso e.Shift = False Then

                ibln_control_search = False

                Select Case e.KeyCode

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

                    ' F5, F11 and F12 are swallowed without any action.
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

                    ' Same logic as Ctrl+F: Escape clicks New while Close is disabled and closes
                    ' the form otherwise.
                    Case Keys.Escape

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then

                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If

                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' The flag is switched back on before focus moves, so the LostFocus of the
                    ' field being left does its normal work. For example, leaving Txt_Id runs the
                    ' Id lookup. SelectNextControl moves forward through tab stops, including
                    ' nested ones, without wrapping.
                    Case Keys.Return

                        ibln_control_search = True

                        e.SuppressKeyPress = True

                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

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

    ''' <summary>
    ''' After the toolbar rule, the clicked button's text is compared with CO_Rule_New after
    ''' lowercasing and removing the ampersand. A match focuses the Id box; any other text focuses
    ''' the abbreviation box. Each focus happens only if that box is enabled.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        'Condição para desabilitar para a manutenção do registro.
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

        ' The image combo is refilled so a new record starts from the full resource list.
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_Result As Integer = -1

        ' A non-numeric Id is saved as 0.
        Dim ldbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        ' Save returns 1 for a completed save and 2 when the record exists but is deactivated. Any
        ' other value leaves the toolbar as it is.
        lint_Result = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, ldbl_Id, False, {Igl_Sinaleira}, {Falcon_Dic.Clas_Objetos.CO_ImageList_Image_Situation}, Nothing, Nothing, "", "", True)

        If lint_Result = 1 Then
            'Condição para desabilitar para a manutenção do registro.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf lint_Result = 2 Then

            ' No is the default button, so pressing Enter does not reactivate the record.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate({istr_Table_Name}, ldbl_Id, "", "") Then
                    'Condição para desabilitar para a manutenção do registro.
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' A non-numeric Id is sent as 0. The toolbar rule is applied only when Exclude returns
        ' True.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) = True Then
            'Condição para desabilitar para a manutenção do registro.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons and picks the action by a constant found in the lowercased
    ''' button name. The checks run in order and the first match wins. Previous falls back to Id 1
    ''' for a non-numeric Id, while Next falls back to 0. First and Last ignore the current Id.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim lstr_Button_Name As String = sender.Name.ToString.ToLower

        If lstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) = True Then
            Call Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) = True Then
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf lstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) = True Then
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf lstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) = True Then
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf lstr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) = True Then
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If
        lstr_Button_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric Id greater than zero is marked as the default record.
        If IsNumeric(Txt_Id.Text) = True Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Call Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub


    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit view for the current Id, or for 0 when
        ' the Id is not numeric.
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub


    ''' <summary>
    ''' When the flag is on and the Id is positive and differs from idbl_Ctrl_Ids, the record is
    ''' searched without a navigation mode. For example, if the box showed 5 on focus and the user
    ''' types 7, leaving runs Localizar(7), while leaving with 5 unchanged does nothing. A blank box
    ''' becomes "0".
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then
                    Call Localizar(Convert.ToDouble(sender.Text), "")
                End If

            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If


    End Sub

    ''' <summary>
    ''' Selects all the text and remembers the Id shown, which LostFocus compares against.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar, "")
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 in the Id box clicks Search without checking whether the button is enabled, unlike
        ' the form-level shortcuts.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Selects all the text in the description and abbreviation boxes when a user moves into them.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Only the description box gets this capitalization; the abbreviation box is left as typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    ''' <summary>
    ''' Items are drawn with their signal images only while the flag is on, so nothing is drawn
    ''' while a search fills the combo.
    ''' </summary>
    Private Sub Cbx_Imagem_Key_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        If ibln_control_search = True Then
            ComboBox_DrawItem(sender, e, Igl_Sinaleira)
        End If
    End Sub


    ''' <summary>
    ''' Shared lookup used by Load, the navigation buttons and the Id box. It fills the fields,
    ''' updates idbl_Ctrl_Ids and applies the toolbar rule.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim lint_result As Integer = -1

        ' Cleared so that Search filling the fields and Txt_Id.Focus below do not fire handlers
        ' that would start another lookup.
        ibln_control_search = False

        ' Searches the view when it exists and the table otherwise, keeping the backticks.
        lint_result = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name)), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' A result of -1 leaves the form untouched. A result of 1 stores the loaded Id, and 0
        ' resets an enabled Id box to "0" and focuses it. The toolbar rule runs for both 0 and 1.
        If lint_result > -1 Then

            If lint_result = 1 Then

                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf lint_result = 0 Then
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = "0"
                    Txt_Id.Focus()
                End If

            End If

            'Condição para desabilitar para a manutenção do registro.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Whenever an owner criterion exists, the Id box is disabled again after the toolbar rule,
        ' matching Load.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' Restored only at the end, so the Focus call above cannot start a lookup.
        ibln_control_search = True

    End Sub

End Class
