' Implements the data-entry form for one table, whose name comes from the form's own name, with a
' `vw_` view preferred for reads when one exists. The constructor resolves the table and view
' names, reads the optional caller parameters and builds the field-to-control list. Toolbar
' buttons and keyboard shortcuts feed the save, exclude, print, default, audit and navigation
' helpers. Localizar is the one path that loads a record into the controls. It and the shortcut
' handlers lower the ibln_control_search flag while they work, so that focus moves they cause do
' not fire the Txt_Id lookup or field formatting.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Mod_Query
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports System.Windows.Forms
Imports Falcon_Sup

Partial Public Class Frm_Cadastro_Tipo_Local_Eq_Seccionador

    ''' <summary>
    ''' Get_Fields_Control gets the view name when a view exists, else the table name, with
    ''' backticks stripped. It must run after istr_View_Name is settled in the constructor, or a
    ''' missing view would be looked up.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))
    End Sub

    ''' <summary>
    ''' Non-empty when the caller passed a Criterion_Owner. It is then forwarded to Search and
    ''' Search_Table_Dinamic, and Txt_Id stays disabled.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last shown, or the one captured when Txt_Id got focus. Txt_Id_LostFocus
    ''' compares against it to avoid searching again for the same id.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the Txt_Id and text-field focus handlers. It is False while a shortcut or Localizar
    ''' runs, so programmatic focus changes do not start searches or select-all.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner that FormClosing invokes by late binding, passing this form. Empty
    ''' means nothing is called.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Kept wrapped in backticks, and passed in that form to Save, Exclude, Search and the other
    ''' helpers.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Empty when no matching view exists. Reads then go against istr_Table_Name.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    Private ICtrl_Fields_Control_Search() As Control = Nothing


    ''' <summary>
    ''' Parameters_Forms may be Nothing, in which case the form opens with no owner criterion, no
    ''' close callback and no initial record.
    ''' </summary>
    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Builds the view name from the bare table name, e.g. a table name of `abc` gives
        ' `vw_abc`. It is cleared below if Valid_Table_Exists reports no such object.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Not Valid_Table_Exists(istr_View_Name) Then
            istr_View_Name = String.Empty
        End If
        If Not IsNothing(Parameters_Forms) Then
            ' Null members of Parameters_Forms become empty strings, so the later Trim.Length
            ' checks never run on Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' The record id and the owner-criterion toolbar setup are applied only when a positive
            ' Id was passed. A zero or negative Id leaves the form on a blank record.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Field-to-control lookup runs on the UI thread before the constructor returns; Localizar
        ' passes its result to Search.
        Initialize_Controls()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Local_Eq_Seccionador_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' When the owner's name contains CO_Form_List_Prefix, the form is centered on it and then
        ' shifted down 30 pixels.
        If Not Owner Is Nothing Then
            Icon = Owner.Icon
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)
                Top += 30
            End If
        End If

        ' With no owner criterion the toolbar is reset to the state keyed by the Excluir caption.
        ' With one, Txt_Id is locked so the user cannot move to another id.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If

        ' The id from the constructor is loaded only once the form is loaded, using the broad
        ' navigation mode.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Local_Eq_Seccionador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If
        ' The form disposes itself once closed, so a closed instance cannot be shown again.
        Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Local_Eq_Seccionador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Owner Is Nothing Then
            ' CallByName raises a run-time error if Owner has no public method with this name.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Local_Eq_Seccionador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Ctrl plus an arrow key maps to first, previous, next or last record, and Ctrl+F3 to
        ' search. Each fires only if the matching button is enabled (and for search, visible).
        If e.Control = True Then
            If e.Alt = False And e.Shift = False Then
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
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                        End If
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Local_Eq_Seccionador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' The flag is dropped before any button is clicked and raised again afterwards, so the
        ' focus moves caused by PerformClick skip the Txt_Id lookup.
        If e.Control = True Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action. The C, D, G, H, M and O cases
                ' below do nothing and do not suppress the key.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    End If
                ' Ctrl+F behaves like Escape: it closes the form when Fechar is enabled, otherwise
                ' it falls back to clicking Novo.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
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
        Else
            If e.Alt = False And e.Shift = False Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                        End If
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                            End If
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                            End If
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                            End If
                        End If
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                            End If
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                                If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                    Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                End If
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' Enter raises the flag before moving focus, so leaving Txt_Id with Enter does
                    ' run the id lookup, unlike the other keys here.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        SelectNextControl(Me.ActiveControl, True, True, True, False)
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

        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)

        ' The button's caption, lowercased and stripped of its & accelerator, picks the focus
        ' target. Captions other than CO_Rule_New send focus to Txt_Sigla, and CO_Rule_New sends
        ' it to Txt_Id.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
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
        Dim int_Result_Save As Integer = -1
        ' A non-numeric Txt_Id is passed to Save as 0.
        Dim Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ' Save reports 1 for saved, and 2 when the record exists but is deactivated. Any other
        ' result leaves the toolbar unchanged.
        int_Result_Save = Save(Me, istr_Table_Name, Id)
        If int_Result_Save = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf int_Result_Save = 2 Then
            ' Asks whether the deactivated record should be reactivated, with No as the default
            ' button. The toolbar is reset only if Save_Reactivate succeeds.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate({istr_Table_Name}, Id) Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric id is sent as 0. The toolbar is reset only when Exclude returns True.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all five navigation buttons and dispatches on the lowercased button name.
    ''' The search constant is tested first, so a name containing several constants takes the first
    ''' match.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                                                                Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click
        Dim str_Button_Name As String = sender.Name.ToString.ToLower
        If str_Button_Name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Next) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Previous) Then
            ' Unlike Next, which falls back to 0, Previous falls back to id 1 when Txt_Id is not
            ' numeric.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        str_Button_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' AndAlso keeps the numeric comparison from running on non-numeric text. Ids of 0 or less
        ' are never marked as default.
        If IsNumeric(Txt_Id.Text) AndAlso Txt_Id.Text > 0 Then
            Set_Default_Registry(istr_Table_Name, Txt_Id.Text)
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

    ''' <summary>
    ''' Searches only when the text is a positive number that differs from the id captured on focus.
    ''' For example, entering with 5, typing 7 and leaving loads 7, while leaving 5 unchanged does
    ''' nothing. Blank text becomes "0", and other non-numeric text is left as typed.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Localizar(sender.Text)
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the id present on entry, for the comparison in Txt_Id_LostFocus.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        Select Case e.KeyCode
            Case Is = Keys.F3
                e.SuppressKeyPress = True
                ' Unlike the form-level F3, this clicks Localizar without checking that the button
                ' is enabled or visible.
                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End Select
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is reformatted through Get_First_ToUpper on leaving. Txt_Sigla keeps its
    ''' text as typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Also called from outside the form. Navigate_Type selects the navigation mode, and empty
    ''' means a direct lookup by Id.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim int_Result As Integer = -1

        ' Lowered so that focus set during or after Search (such as Txt_Id.Focus below) does not
        ' re-enter this method through Txt_Id_LostFocus.
        ibln_control_search = False

        ' Search fills the controls from the view when one exists, else from the table. A result
        ' of -1 leaves the toolbar and stored id untouched.
        int_Result = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)
        If int_Result > -1 Then
            ' On 1 the loaded id becomes the stored id. On 0, with nothing found, an enabled
            ' Txt_Id is reset to 0 and refocused. Both cases then reset the toolbar.
            If int_Result = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf int_Result = 0 Then
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If

        ' Re-locks Txt_Id after every search, since the toolbar reset may have enabled it.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True

    End Sub

End Class
