' Drives a registration form for one table: it reads, saves, deletes, prints and navigates rows
' through shared helpers, using a backtick-quoted table name built from the form's own name and,
' when one exists, a matching vw_ view for reads. The constructor stores caller parameters and
' collects the bound controls; Load fills the signal-image combo and, if a positive Id was passed,
' loads that row through Localizar. Toolbar clicks and keyboard shortcuts both end in the same
' helpers, and shortcuts work by clicking the toolbar buttons. The flag ibln_control_search is
' cleared while lookups or shortcuts run, so the focus and draw handlers skip their work until it
' is set again.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sys
Imports Falcon_Sys.Mod_Connection


Partial Public Class Frm_Cadastro_Posicao_Eq_Compensador_Reativo
    ''' <summary>
    ''' Holds the caller's criterion owner, or empty; when set, Txt_Id stays disabled and the
    ''' toolbar starts from the owner-specific setup instead of the default reset.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the row last loaded or last seen when Txt_Id got focus; Txt_Id_LostFocus compares
    ''' against it to skip reloading the same row.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True when focus, draw and lost-focus handlers may act; lookups and key handling set it False
    ''' for their duration and back to True afterwards.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls by name, passing this form; empty
    ''' means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to table columns, filled once in Initialize_Controls and handed to every
    ''' Search call in Localizar.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        InitializeComponent()
        ' If Normalize_Table_Name returned abc, this gives `abc` and the next line gives `vw_abc`;
        ' the view name is cleared when that view does not exist, so reads fall back to the table.
        istr_Table_Name = "`" & Normalize_Table_Name(MyBase.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Not (Valid_Table_Exists(istr_View_Name, "")) Then istr_View_Name = String.Empty
        If Not IsNothing(Parameters_Forms) Then
            ' IIf evaluates both branches, so the property is read even when it is Nothing; the
            ' result maps Nothing to an empty string.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' The owner-specific toolbar setup runs only when a positive Id comes with the
            ' parameters; the Id is kept for Load to look up.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        'labels de informações
        ' Localizar hands ICtrl_Fields_Control_Search to Search, so this fill must
        ' finish before the first lookup. Load may call Localizar right away when an Id was passed
        ' in.
        Call Initialize_Controls()
    End Sub

    ''' <summary>
    ''' Uses the view's column set when a view was found, otherwise the table's, with the backticks
    ''' removed in both cases.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    ''' <summary>
    ''' When opened from a list form, the window is centred over that owner and then moved 30 pixels
    ''' down.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Compensador_Reativo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not (Owner Is Nothing) Then
            Icon = Owner.Icon
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Call Center_Form_By_Owner(Me, Owner)
                Top += 30
            End If
        End If
        ' Without a criterion owner the toolbar is reset to its default state; with one, the Id
        ' field is locked so the user cannot switch rows by typing.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        'carrega os simbolos da sinaleira
        Call Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")
        ' The initial lookup uses the broad navigation mode and runs only for a positive Id from
        ' the constructor, after the image combo has been filled.
        If idbl_Ctrl_Ids > 0 Then
            Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    ''' <summary>
    ''' Brings the owner forward before disposing this form.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Compensador_Reativo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not (Owner Is Nothing) Then Owner.BringToFront()
        Dispose()
    End Sub

    Private Sub Frm_Cadastro_Posicao_Eq_Compensador_Reativo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not (Owner Is Nothing) Then
            ' CallByName resolves the method at run time, so the name must match a public method
            ' on the owner that takes this form as its single argument.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    ''' <summary>
    ''' Ctrl with the arrow keys maps to first, previous, next and last on key release; Ctrl+Alt or
    ''' Ctrl+Shift combinations are ignored, and each button is clicked only if enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Compensador_Reativo_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp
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

    ''' <summary>
    ''' Ctrl shortcuts and unmodified function keys click toolbar buttons only when those are
    ''' enabled and visible; the search flag is off while the click runs, so focus changes it causes
    ''' do not trigger lookups.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Compensador_Reativo_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are suppressed and do nothing else; the empty cases further
                ' down let those keys pass through unchanged.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And _
                       Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F and Escape close the form when Close is enabled; otherwise they click
                ' New, if it is available.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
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
        Else
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    ' F5, F11 and F12 are swallowed with no action.
                    Case Keys.F5

                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is set back to True before focus moves, so the Txt_Id LostFocus
                    ' lookup and the next field's select-all still run when Enter moves the
                    ' cursor.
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
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub

    ''' <summary>
    ''' After the default reset, focus goes to Txt_Id when the button caption, lowercased and
    ''' without &amp;, equals CO_Rule_New, otherwise to Txt_Sigla; the image combo is then filled
    ''' again.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If
        'carrega os simbolos da sinaleira
        Call Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim iInt_Result As Integer = -1
        ' A non-numeric Id becomes 0 before saving.
        Dim dbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        ' The signal image list is passed with the CO_ImageList_Image_Position key so the combo's
        ' chosen image is saved along with the text fields.
        iInt_Result = Save(Me, istr_Table_Name, dbl_Id, False, _
                           New ImageList() {Igl_Sinaleira}, _
                           New String() {CO_ImageList_Image_Position}, _
                           Nothing, Nothing, "", "", True)

        ' A result of 1 resets the toolbar; 2 asks whether to reactivate a disabled row, with No
        ' as the default button; any other result leaves the form unchanged.
        If iInt_Result = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iInt_Result = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", _
                               Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate(New String() {istr_Table_Name}, dbl_Id, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude reports success; a non-numeric Id is passed as 0.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons and picks the action from the lowercased button Name; tests
    ''' run in order and the first constant contained in the name wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
        Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim Str_Button_Capture As String = sender.Name.ToString.ToLower
        If Str_Button_Capture.Contains(CO_Btn_Manager_Search) Then
            Clas_Pesquisa.Search_Table_Dinamic(Me, _
                                               CO_Method_Search_Default, _
                                               istr_Table_Name, _
                                               istr_Criterion_Owner, _
                                               "", Nothing, "", SS_All, False, False, False, "")
        ElseIf Str_Button_Capture.Contains(CO_Btn_Manager_Next) Then
            ' A non-numeric Id is sent as 0 when moving to the next row but as 1 when moving to
            ' the previous one.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf Str_Button_Capture.Contains(CO_Btn_Manager_Previous) Then
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf Str_Button_Capture.Contains(CO_Btn_Manager_First) Then
            Call Localizar(0, CO_Navigate_First)
        ElseIf Str_Button_Capture.Contains(CO_Btn_Manager_Last) Then
            Call Localizar(0, CO_Navigate_Last)
        End If
        Str_Button_Capture = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric, positive Id is marked as default; Txt_Id.Text > 0 is compared through
        ' late-bound conversion of the text.
        If IsNumeric(Txt_Id.Text) Then
            If Txt_Id.Text > 0 Then
                Call Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit trail for the current Id, or for 0 when
        ' the text is not numeric.
        Call Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

    ''' <summary>
    ''' Looks up the typed Id only when it differs from the one captured on GotFocus. Example: focus
    ''' arrives on 5, the user types 7 and leaves, so Localizar(7) runs. An empty box becomes "0",
    ''' and non-numeric text is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                'carrega as informações no banco de dados apenas se o Id for diferente do já carregado 
                If idbl_Ctrl_Ids = sender.text Then
                Else
                    Call Localizar(sender.Text)
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Saves the Id present on entry so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Integer_Only filters the pressed key so the Id box takes integer input only.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 inside the Id box clicks the search button without checking whether it is enabled
            ' or visible.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is recased on leaving; Txt_Sigla selects all on entry but keeps its case.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    ''' <summary>
    ''' Owner-drawn combo items come from Igl_Sinaleira; drawing is skipped while a lookup has the
    ''' flag cleared.
    ''' </summary>
    Private Sub Cbx_Imagem_Key_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        If ibln_control_search Then
            ComboBox_DrawItem(sender, e, Igl_Sinaleira)
        End If
    End Sub

    ''' <summary>
    ''' Loads a row by Id and navigation mode, reading from the view when one exists. A result of 1
    ''' stores the loaded Id, 0 clears an editable Id box to 0 and focuses it, and any result of 0
    ''' or more resets the toolbar; -1 changes neither.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim iInt_Result As Integer = -1
        ' Clearing the flag keeps focus and draw handlers idle while Search fills the bound
        ' controls.
        ibln_control_search = False
        iInt_Result = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If iInt_Result > -1 Then
            If iInt_Result = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf iInt_Result = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Re-locks the Id field whenever a criterion owner is set, whatever state the toolbar
        ' reset left it in, before handlers are re-enabled.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
    End Sub
End Class
