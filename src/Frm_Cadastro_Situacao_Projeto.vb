' Edits one record at a time in a database table whose name is derived from the form's own name,
' and reads through a matching vw_ view when that view exists. The constructor fixes the table and
' view names, takes the optional owner criterion, starting Id and owner callback from Call_Forms,
' and builds the list of bound field controls that Localizar later hands to Search. Toolbar
' buttons, keyboard shortcuts and focus changes in the Id box all lead into Localizar, Save,
' Exclude and the shared Rule_Button_Registration_Default toolbar rule. The ibln_control_search
' flag is cleared around programmatic work so that the focus and draw handlers do nothing while
' fields are being filled.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel.mod_Impressao

''' <summary>
''' Form for project status records. The table name comes from the form name, and the
''' view name is "vw_" plus the table name.
''' </summary>
Partial Public Class Frm_Cadastro_Situacao_Projeto
    ''' <summary>
    ''' Owner criterion given by the caller. When it is not empty it is passed to every search, and
    ''' the Id box is disabled in Load and again after each Localizar.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id last seen in the Id box. It is set from the caller's Id, refreshed on GotFocus and after
    ''' a search that returns 1, and compared on LostFocus so that a search runs only when the typed
    ''' Id differs.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While False, the GotFocus, LostFocus and DrawItem handlers do nothing. It is cleared during
    ''' shortcut handling and during Localizar, and set back to True at the end of each.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    '************************************************************************************************************
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backquotes; for example, `abc` when Normalize_Table_Name returns abc.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backquoted vw_ view name, such as `vw_abc`. It is emptied when that view does not exist, and
    ''' reads then use the table instead.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Field controls matched to the columns of the view or table. They are built once in
    ''' Initialize_Controls and passed to Search on every lookup.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    '***********************************************************************************************************
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        ' Esta chamada é exigida pelo designer
        InitializeComponent()

        '*****************************************************************************************
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        '*****************************************************************************************

        '*****************************************************************************************
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' The view name is built first and cleared if the view is missing. After that,
        ' Initialize_Controls and Localizar only test for an empty string to choose between view
        ' and table.
        If Not Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty
        '*****************************************************************************************

        ' Add qualquer inicialização depois da chamada InitializeComponent().

        '********************************************************************************************
        If Not IsNothing(Parameters_Forms) Then

            ' A Nothing value from the caller becomes an empty string here, because FormClosing
            ' and Load call Trim on these fields.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), String.Empty, Parameters_Forms.Method_Exclude_Form_List)

            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), String.Empty, Parameters_Forms.Criterion_Owner)

            ' Only a positive Id opens the form on a record: the Id is kept for Load to pass to
            ' Localizar, and the toolbar is set up for the owner criterion. A zero or negative Id
            ' leaves the form without a record loaded.
            If Parameters_Forms.Id > 0 Then
                '******************************************************************************************
                idbl_Ctrl_Ids = Parameters_Forms.Id
                '******************************************************************************************

                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        '********************************************************************************************


        ' The field list is built before the constructor returns, so Load finds it ready.
        Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Calls Get_Fields_Control with the view's name, or with the table's name when no view was
    ''' found. The backquotes are stripped for this call, while Search later receives the quoted
    ''' name.
    ''' </summary>
    Private Sub Initialize_Controls()

        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub
    '************************************************************************************************************
    Private Sub Frm_Cadastro_Situacao_Projeto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '*********************************************************************************************************
        If Not IsNothing(Me.Owner) Then

            ' The form takes the owner's icon.
            Me.Icon = Me.Owner.Icon

            ' When the owner's name contains CO_Form_List_Prefix, the window is centred on the
            ' owner and then moved 30 pixels down.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If

        End If
        '*********************************************************************************************************
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'Inserido esta valida para que exista registro padrão no cadastro.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            ' With an owner criterion set, the Id cannot be typed in.
            Txt_Id.Enabled = False
        End If

        ' Fills the image combo from the project resources and the Igl_Sinaleira image list with
        ' the prefix sinal_. The New button repeats this same call.
        Load_Image_In_ComboBox(Me.Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

        ' A caller's Id, stored by the constructor, is opened here with broad navigation. By this
        ' point the field list from Initialize_Controls already exists.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub

    ''' <summary>
    ''' Brings the owner back to the front once this form has closed.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Projeto_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        If Not IsNothing(Me.Owner) Then Me.Owner.BringToFront()

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' CallByName resolves the method named by the caller at run time and calls it on the owner,
    ''' with this form as its only argument. The name must match a public method of the owner that
    ''' takes one argument, or a runtime error is raised. The call is skipped when there is no owner
    ''' or no name.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Projeto_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        '*********************************************************************************************************
        If Not IsNothing(Me.Owner) Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, vbMethod, Me)
            End If
        End If
        '*********************************************************************************************************

    End Sub

    ''' <summary>
    ''' Ctrl with an arrow key steps through records: Up goes to the first, Left to the previous,
    ''' Right to the next and Down to the last. Ctrl+F3 searches. The key is always suppressed, but
    ''' a button is clicked only if it is enabled. These keys do nothing when Alt or Shift is also
    ''' held.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Projeto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        If e.Control Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case (Keys.Up)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    Case (Keys.Left)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                    Case (Keys.Right)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    Case (Keys.Down)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    Case (Keys.F3)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                End Select
            End If
        End If

    End Sub

    Private Sub Frm_Cadastro_Situacao_Projeto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        '********************************************************************************************************************************
        If e.Control Then
            ' The flag is cleared so that handlers set off by the clicks below, such as focus
            ' moving into the Id box, do not start their own search. It is restored before this
            ' branch returns.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed without any action. Ctrl+C, D, G, H, M and O are
                ' not suppressed, so they still reach the focused control.
                Case (Keys.A) 'aprovar
                    e.SuppressKeyPress = True

                Case (Keys.N) 'novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case (Keys.S) 'salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case (Keys.E) 'excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case (Keys.L) 'localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case (Keys.I) 'imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case (Keys.B) 'reservado
                    e.SuppressKeyPress = True

                Case (Keys.P) 'padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If


                ' Ctrl+F closes the form when Close is enabled. Otherwise it clicks New if
                ' possible, the same rule Escape follows below.
                Case (Keys.F) 'fechar
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                Case (Keys.C) 'reservado
                Case (Keys.D) 'reservado

                Case (Keys.G) 'reservado
                Case (Keys.H) 'reservado

                Case (Keys.M) 'reservado
                Case (Keys.O) 'reservado

            End Select

            ibln_control_search = True
            ' Returning here keeps Ctrl combinations out of the plain function-key handling below.
            Exit Sub
            '********************************************************************************************************************************

        End If
        '************************************************************************************************************************************


        '********************************************************************************************************************************
        If e.Alt Or e.Shift Then Exit Sub
        ' Only reached without Ctrl, Alt or Shift. The flag is cleared for the same reason as in
        ' the Ctrl branch.
        ibln_control_search = False

        Select Case e.KeyCode
            Case (Keys.F2) 'novo
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                    Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                End If

            Case (Keys.F3) 'procurar
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                    Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End If

            Case (Keys.F5) 'reservado
                e.SuppressKeyPress = True

            Case (Keys.F6) 'salvar
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                    Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                End If

            Case (Keys.F7) 'imprimir
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                    Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                End If

            Case (Keys.F8) 'delete
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                    Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                End If

            ' F10 clicks the Padrao button, and F11 and F12 are swallowed with no action.
            Case (Keys.F10)
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                    Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                End If

            Case (Keys.F11)
                e.SuppressKeyPress = True

            Case (Keys.F12)
                e.SuppressKeyPress = True

            ' Escape closes the form, or clicks New when Close is disabled.
            Case (Keys.Escape)
                e.SuppressKeyPress = True
                If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Else
                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                End If

            ' Enter moves focus to the next control. The flag is set back to True first, so the
            ' fields' focus handlers run as they would on Tab; for example, leaving the Id box
            ' with a new Id starts a search.
            Case Keys.Enter, Keys.Return
                ibln_control_search = True
                e.SuppressKeyPress = True

                Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

            Case (Keys.F4) 'reservado
            Case (Keys.F9) 'reservado

        End Select

        ' The flag is restored for every key that reached the Select.
        ibln_control_search = True

    End Sub

    ''' <summary>
    ''' Closing goes through FormClosing, which runs the owner callback.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The shared toolbar rule runs first. The sender's text is then read with the ampersand
    ''' removed and in lower case, so an accelerator text such as &amp;Xyz is compared as xyz. A
    ''' match with CO_Rule_New puts focus in the Id box; any other text puts it in Sigla.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        '***********************************************************************************************
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        '***********************************************************************************************
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Me.Txt_Id.Enabled Then Me.Txt_Id.Focus()
        Else
            If Me.Txt_Sigla.Enabled Then Me.Txt_Sigla.Focus()
        End If

        ' The image combo is reloaded after the toolbar rule has run.
        Load_Image_In_ComboBox(Me.Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

    End Sub

    ''' <summary>
    ''' Save returns a status code. A result of 1 applies the toolbar rule for Save. A result of 2
    ''' asks whether to reactivate, with No as the default button. Any other result leaves the form
    ''' as it is.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        '************************************************************************************************
        Dim iint_Rec_Ret As Integer = -1
        ' A blank or non-numeric Id is saved as 0.
        Dim dbl_IdsOld As Double = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)
        '************************************************************************************************
        iint_Rec_Ret = Save(Me, istr_Table_Name, dbl_IdsOld, False, {Igl_Sinaleira}, {CO_ImageList_Image_Situation}, Nothing, Nothing, "", "", True)
        '************************************************************************************************
        If iint_Rec_Ret = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_Rec_Ret = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", _
                               Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                               MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Save_Reactivate takes an array of table names, and only this table is passed.
                ' The toolbar rule is applied only if reactivation succeeds.
                If Save_Reactivate({istr_Table_Name}, dbl_IdsOld, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletes the shown Id, or 0 when the box is not numeric. The toolbar changes only if Exclude
    ''' returns True.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    ''' <summary>
    ''' One handler serves Search and the four navigation buttons. It picks the action by checking
    ''' whether the lower-case button name contains each constant, in the order written, so the
    ''' first match wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        '******************************************************************************************************************************************
        Dim istr_Button_Name As String = sender.Name.ToString.ToLower
        '******************************************************************************************************************************************
        If istr_Button_Name.Contains(CO_Btn_Manager_Search) Then
            ' The search dialog receives the table name, never the view, together with the owner
            ' criterion.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf istr_Button_Name.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from the current Id, or from 0 when the box is not numeric. Previous
            ' falls back to 1 instead. So with a blank box, Next searches from 0 and Previous from
            ' 1.
            Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf istr_Button_Name.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf istr_Button_Name.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the Id box and pass 0.
            Localizar(0, CO_Navigate_First)
        ElseIf istr_Button_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        istr_Button_Name = Nothing

    End Sub

    ''' <summary>
    ''' Prints using the table name and a fixed 1.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    ''' <summary>
    ''' Acts only on a numeric Id greater than zero. A blank box, "0" or non-numeric text does
    ''' nothing.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        If IsNumeric(Me.Txt_Id.Text) Then
            If Me.Txt_Id.Text > 0 Then
                Set_Default_Registry(istr_Table_Name, Me.Txt_Id.Text, "", "")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Double-clicking the status bar opens the audit view for the shown Id, or for 0 when the box
    ''' is not numeric.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), "")
    End Sub

    ''' <summary>
    ''' A positive Id that differs from the one seen on GotFocus starts a plain lookup. For example,
    ''' if GotFocus saw 5 and the user types 8, leaving the box calls Localizar(8); leaving 5
    ''' unchanged runs no search.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then Localizar(sender.Text, "")
            Else
                ' A blank box is reset to "0". Zero, negative or non-numeric text is left as
                ' typed.
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the Id at entry for the LostFocus comparison. When Localizar moves focus here with
    ''' the flag cleared, nothing is recorded.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If

    End Sub

    ''' <summary>
    ''' Each typed character is passed to Integer_Only along with NullChar.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    ''' <summary>
    ''' F3 in the Id box clicks Localizar directly, without checking Enabled or Visible as the form
    ''' shortcuts do.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Selects the whole text when Sigla or Descricao gains focus, unless the flag is cleared.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus

        If ibln_control_search Then
            sender.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Only Descricao is bound here, so Sigla is never passed through Get_First_ToUpper. This is
    ''' skipped while the flag is cleared.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
    '******************************************************************************************************************************************************************
    Private Sub Cbx_Imagem_Key_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        ' Owner-drawn combo items are painted with Igl_Sinaleira images only while the flag is
        ' set. Draw requests during Localizar or shortcut handling are ignored.
        If ibln_control_search Then ComboBox_DrawItem(sender, e, Igl_Sinaleira)
    End Sub

    '******************************************************************************************************************************************************************
    '******************************************************************************************************************************************************************
    '******************************************************************************************************************************************************************
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        '******************************************************************************************************************************************************************
        Dim irec_retun As Integer = -1
        ' The flag stays cleared for the whole lookup, so filling the fields and the Focus call
        ' below do not trigger the focus handlers.
        ibln_control_search = False
        '******************************************************************************************************************************************************************
        irec_retun = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        '******************************************************************************************************************************************************************
        If irec_retun > -1 Then
            ' A result of 1 stores the Id now shown, so a later LostFocus on the same Id does not
            ' search again. A result of 0 with an enabled Id box sets the box to 0 and focuses it.
            If irec_retun = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf irec_retun = 0 Then
                '******************************************************************************************************************************************
                If Txt_Id.Enabled Then
                    ' Caso o cadastrado esteja vazio na edição ou consulta
                    Txt_Id.Text = 0
                    ' Focus is given with the flag cleared, so GotFocus leaves idbl_Ctrl_Ids
                    ' unchanged.
                    Txt_Id.Focus()
                End If

            End If

            ' Any non-negative result applies the toolbar rule for Localizar. Negative results
            ' skip it.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        '******************************************************************************************************************************************************************
        If istr_Criterion_Owner.Trim.Length > 0 Then
            ' This runs after the toolbar rule, so the Id box ends disabled whenever an owner
            ' criterion is set, whatever the search returned.
            Txt_Id.Enabled = False
        End If
        '******************************************************************************************************************************************************************
        ibln_control_search = True

    End Sub



End Class
