' Drives a record form for one table: it finds, shows, creates, saves, deletes and prints records
' through shared helper modules. The constructor fixes the table name and a view name, reads any
' caller options, and builds the search field list. Load then fills the image combo and, if an Id
' was passed, runs Localizar. Keyboard shortcuts, the Id text box and the toolbar all end in
' Localizar or the Save and Exclude calls. Localizar clears ibln_control_search while it fills
' fields, so focus, text and draw handlers do nothing during that window.
Imports Falcon_Sys
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Posicao_Eq_Seccionador

    ''' <summary>
    ''' Owner criterion passed by the calling form. When it is not blank, the Id box stays disabled,
    ''' and the value goes to Search and Search_Table_Dinamic to limit which records are reachable.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id last loaded or focused. Txt_Id_LostFocus compares against it so that leaving the box with
    ''' an unchanged Id does not search again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the focus, lost-focus and DrawItem handlers. It is False while Localizar fills the
    ''' fields and while a shortcut key is handled, so toolbar clicks and focus moves raised there
    ''' do not start a nested search or reformat text.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form that is called late-bound in FormClosing, with this form
    ''' as its only argument. It stays blank when no parameters are given.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted table name used by Save, Exclude, Print, audit and default-record calls.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted view name, or empty when the view does not exist. When set, it replaces the
    ''' table for the field list and for Search.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls that Search fills. The array is built once in the constructor from the view if
    ''' present, otherwise from the table.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        MyBase.New()
        InitializeComponent()


        ' If Normalize_Table_Name returns "posicao", this yields "`posicao`", and the next line
        ' strips the backticks and yields "`vw_posicao`".
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"


        ' Blanking the name here is the only switch between view and table. Initialize_Controls
        ' and Localizar both test its trimmed length.
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        If IsNothing(Parameters_Forms) = False Then

            ' IIf evaluates both branches, which is harmless here because each branch only reads a
            ' property. Nothing becomes an empty string so later Trim calls cannot fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' An Id of zero or less opens the form empty. A positive Id is kept so that Load can
            ' search for it once the combo is filled.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The field list that Localizar passes to Search is built here on the UI thread, so it
        ' is ready before Load searches.
        Call Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()
        ' Get_Fields_Control gets the object name without backticks, for example "vw_posicao", or
        ' "posicao" when the view is missing.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Posicao_Eq_Seccionador_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Forms opened without an owner keep their own icon and position.
        If Not IsNothing(Me.Owner) Then
            Me.Icon = Me.Owner.Icon
            ' Only owners whose name holds the list-form prefix cause centering, and the form is
            ' then shifted 30 pixels down from the centred position.
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Call Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without an owner criterion, the toolbar starts in the state the helper sets for the
        ' Excluir button text. With a criterion, the Id cannot be typed and the record comes only
        ' from the constructor Id or from navigation.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If

        ' Loads the images whose resource names start with "sinal_" into Igl_Sinaleira and the
        ' combo. Save later passes the same image list.
        Call Falcon_Sup.Mod_Head.Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.Resources.ResourceManager, "sinal_")

        ' The search runs after the symbol combo is filled just above.
        If idbl_Ctrl_Ids > 0 Then
            ' CO_Navigate_Broad is used only here, for the Id handed in by the caller.
            Call Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Posicao_Eq_Seccionador_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not IsNothing(Me.Owner) Then
            ' Brings the owner back to the front, since this form may have been shown over it.
            Me.Owner.BringToFront()
        End If

        ' Disposes the form right after it closes, so a closed instance cannot be shown again.
        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Posicao_Eq_Seccionador_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not IsNothing(Me.Owner) Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' CallByName fails at run time if the owner has no public method with this name
                ' that accepts one argument. The owner can use the form reference it receives to
                ' drop this form from its own list.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Posicao_Eq_Seccionador_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Only plain Ctrl with no Alt or Shift is handled on key-up. The arrow keys map to first,
        ' previous, next and last, and each click happens only if that button is enabled.
        If e.Control = True Then
            If e.Alt = False Then
                If e.Shift = False Then
                    Select Case e.KeyCode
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
                            ' The search button must be both enabled and visible, the same test
                            ' KeyDown uses for F3.
                            If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                    End Select
                End If
            End If
        End If

    End Sub

    Private Sub Frm_Cadastro_Posicao_Eq_Seccionador_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' With Ctrl held, Alt and Shift are not checked, so Ctrl+Shift+S also saves. The flag is
        ' lowered for the whole Select so that focus shifts caused by PerformClick do not trigger
        ' an Id search.
        If e.Control = True Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    ' Ctrl+A and Ctrl+B are swallowed without any action.
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True And Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True And Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True And Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F, like Escape below, closes the form when Fechar is enabled. When
                    ' Fechar is disabled it acts as Novo instead.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True And Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C
                ' Ctrl with C, D, G, H, M or O matches a case but neither suppresses the key nor
                ' acts, so the key still reaches the focused control.
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else

            If e.Alt = False Then

                If e.Shift = False Then

                    ' Bare function keys mirror the Ctrl shortcuts: F2 for new, F3 to search, F6
                    ' to save, F7 to print, F8 to delete and F10 to set the default.
                    ibln_control_search = False

                    Select Case e.KeyCode

                        Case Keys.F2
                            e.SuppressKeyPress = True
                            If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True And Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Case Keys.F3
                            e.SuppressKeyPress = True
                            If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                        Case Keys.F5
                            e.SuppressKeyPress = True
                        Case Keys.F6
                            e.SuppressKeyPress = True
                            If (Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True) Then
                                Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                            End If
                        Case Keys.F7
                            e.SuppressKeyPress = True
                            If (Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True) Then
                                Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                            End If
                        Case Keys.F8
                            e.SuppressKeyPress = True
                            If (Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True And Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True) Then
                                Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                            End If
                        Case Keys.F10
                            e.SuppressKeyPress = True
                            If (Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True And Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True) Then
                                Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                            End If
                        Case Keys.F11
                            e.SuppressKeyPress = True
                        Case Keys.F12
                            e.SuppressKeyPress = True
                        Case Keys.Escape
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                                If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True And Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then
                                    Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                End If
                            Else
                                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                            End If
                        Case Keys.Enter
                            ' The flag is raised before the focus moves, so the Txt_Id LostFocus
                            ' fired by SelectNextControl does run its search. Enter is the
                            ' keyboard path that loads a typed Id.
                            ibln_control_search = True
                            e.SuppressKeyPress = True
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                        Case Keys.F4
                        Case Keys.F9
                    End Select

                    ibln_control_search = True
                End If
            End If
        End If

    End Sub

#Region "Botões da Tool Strip"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' The rule runs before sender.Text is read, so the Select below sees the button text the
        ' rule leaves behind.
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        Select Case sender.Text.ToString.ToLower.Replace("&", "")

            ' When the button text, lower-cased with the "&" removed, equals CO_Rule_New, focus
            ' goes to the Id box. Otherwise it goes to Txt_Sigla.
            Case Falcon_Dic.Clas_Objetos.CO_Rule_New

                If Txt_Id.Enabled = True Then
                    Txt_Id.Focus()
                End If

            Case Else

                If Txt_Sigla.Enabled = True Then
                    Txt_Sigla.Focus()
                End If

        End Select

        ' The image combo is reloaded after each Novo click, so it is refilled whenever the form
        ' enters that state.
        Call Falcon_Sup.Mod_Head.Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.Resources.ResourceManager, "sinal_")

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim lng_status As Integer = -1
        ' Text that is not numeric, including an empty box, saves with Id 0.
        Dim dbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        lng_status = Falcon_Dic.Mod_Query.Save(Me,
                                               istr_Table_Name,
                                               dbl_Id,
                                               False,
                                               New ImageList() {Igl_Sinaleira},
                                               New String() {Falcon_Dic.Clas_Objetos.CO_ImageList_Image_Position},
                                               Nothing,
                                               Nothing,
                                               "",
                                               "",
                                               True)

        ' Only statuses 1 and 2 change the form. Any other value leaves the toolbar state
        ' unchanged.
        Select Case lng_status

            Case 1
                'Salvo com sucesso
                Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            Case 2
                'O Registro é de um Inativo. Perguntar se deseja reativar
                If MessageBox.Show("Este registro está desativado." & vbNewLine &
                                    "Deseja reativar este registro?",
                                    Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                    MessageBoxButtons.YesNo,
                                    MessageBoxIcon.Question,
                                    MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    ' Reactivation runs only after an explicit Yes, since No is the default
                    ' button. It reuses the same Id, and the toolbar is reset only if the
                    ' reactivation returns True.
                    If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, dbl_Id, "", "") = True Then
                        'Reativado com Sucesso
                        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                    End If
                End If

        End Select

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True, so a delete that is cancelled or
        ' fails keeps the current record on screen.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons. It dispatches on the lower-cased button name, and the first
    ''' constant found in that name wins, so the order of the tests matters.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim str_Button_Name As String = sender.Name.ToString.ToLower

        If str_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then

            ' Opens the dynamic search on the table, not the view, under the owner criterion.
            ' CO_Method_Search_Default is passed as the method name.
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf str_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then

            ' Next falls back to Id 0 and Previous falls back to 1 when the box is not numeric.
            ' First and Last ignore the Id and pass 0.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)

        ElseIf str_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then

            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)

        ElseIf str_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then

            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)

        ElseIf str_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then

            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)

        End If

        str_Button_Name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints through the table name with a fixed argument of 1.
        Call Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Default marking needs a positive numeric Id, so a blank or "0" box does nothing.
        If IsNumeric(Txt_Id.Text) = True Then
            If CDbl(Txt_Id.Text) > 0 Then
                Call Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

#End Region

#Region "Barra de Status"

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' The audit view uses the current Id, or 0 when the box is not numeric.
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

#End Region

#Region "Campos de Identificação"

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search = True Then

            ' Searches only for a positive Id that differs from the value stored on GotFocus. For
            ' example, entering with 5 and leaving with 7 calls Localizar(7), while leaving with 5
            ' does nothing, and a blank box is set to "0".
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    ' The empty second argument leaves Navigate_Type at its default "", which is
                    ' an exact lookup by Id.
                    Call Localizar(sender.Text, )
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If

        End If

    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            ' Stores the Id present on entry as the baseline for the change test in LostFocus.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        With e
            ' Every key typed in the Id box passes through Integer_Only with its KeyChar.
            Call Falcon_Sup.Mod_Head.Integer_Only(.KeyChar, ControlChars.NullChar)
        End With
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 in the Id box clicks search directly, without the enabled and visible test the form
        ' handlers use.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then
            ' Only Txt_Descricao is reformatted on leave. Txt_Sigla shares the GotFocus handler
            ' but not this one.
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

#End Region

    Private Sub Cbx_Imagem_Key_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        ' Owner-draw of the image items is skipped while the flag is down, for example during
        ' Localizar.
        If ibln_control_search = True Then
            Call Falcon_Sup.Mod_Head.ComboBox_DrawItem(sender, e, Igl_Sinaleira)
        End If
    End Sub

    ''' <summary>
    ''' Public, so other code can load a record by Id or navigation type. The status from Search
    ''' drives the Id box and the toolbar.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim lng_Status As Integer = -1

        ibln_control_search = False

        ' Searches the view when one exists, otherwise the backtick-quoted table, and fills
        ' ICtrl_Fields_Control_Search under the owner criterion.
        lng_Status = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A status of -1 skips every state update below, so the toolbar keeps its previous state.
        If lng_Status > -1 Then

            ' Status 1 means found: the Id shown after filling becomes the new baseline for the
            ' LostFocus change test.
            If lng_Status = 1 Then
                'Existe
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf lng_Status = 0 Then
                ' Status 0 resets the Id box to 0 and puts focus there, but only when the box is
                ' enabled. With an owner criterion the box is disabled, so neither happens.
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Runs after every search, whatever its status, so the Id box stays disabled whenever an
        ' owner criterion is set.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' Raised again only at the end, after the fields are filled, so the focus, text and draw
        ' handlers resume.
        ibln_control_search = True

    End Sub

End Class
