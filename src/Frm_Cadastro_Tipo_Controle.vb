' A Windows Forms screen that edits one table's records. It builds a backtick-quoted table name
' from the form's Name and, when a matching "vw_" view exists, reads through that view. Toolbar
' buttons and keyboard shortcuts lead to shared save, delete, search, print and audit helpers. The
' constructor sets the table and view names, the optional owner criterion and a starting Id, then
' collects the searchable field controls; Load applies the button rules and, if an Id was given,
' shows that record through Localizar. The ibln_control_search flag is shared by the key, focus
' and lookup code so that focus changes made by code don't start lookups.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sys
Imports Falcon_Sys.Clas_Main
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup


Partial Public Class Frm_Cadastro_Tipo_Controle
#Region "Constructor"
    ''' <summary>
    ''' Criterion passed in by the caller. When it is not empty, Load skips the default button rule,
    ''' the Id box is disabled on Load and after every lookup, and the criterion is passed to Search
    ''' and Search_Table_Dinamic.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last found by Localizar, or the Id in Txt_Id when it last got focus.
    ''' Txt_Id_LostFocus compares against it so that leaving the box with the same Id does not
    ''' repeat the lookup. It starts as the constructor's Id, which Load then shows.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the focus handlers, True at rest. The key handlers and Localizar set it False while
    ''' they run and True afterwards, so focus moves they cause don't trigger Id lookups or text
    ''' changes.
    ''' </summary>
    Dim ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls late-bound, passing this form;
    ''' when it is empty, nothing is called.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    Dim istr_Table_Name As String = String.Empty
    Dim istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Field controls returned by Get_Fields_Control and handed to Search on every lookup.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search() As Control = Nothing
    Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        ' This call is required by the designer.

        InitializeComponent()
        ' For example, if Normalize_Table_Name returns abc, the table name becomes `abc` and the
        ' next line builds `vw_abc`.
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Name.ToString) & "`"
        ' The backticks are stripped before adding the prefix, so the view name ends up with a
        ' single pair of quotes.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' If the view is missing, the name is set to empty; every later choice between view and
        ' table tests for empty, so lookups fall back to the table. Save, delete, print and audit
        ' always use the table.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If


        'MULTI-THREAD
        If Not IsNothing(Parameters_Forms) Then
            ' A missing value becomes an empty string, so later .Trim calls don't run on Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            'Criterio Principal.
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            'Identificador opcional para o formulario não inserir exibir o ultimo registro por padrão.
            If Parameters_Forms.Id > 0 Then
                ' Only a positive Id is kept and triggers the toolbar adaptation; with 0 or a
                ' negative Id, Load does no lookup, even when a criterion was given.
                idbl_Ctrl_Ids = Parameters_Forms.Id

                'Rotina que adapta a aplicação para a opçãod e criterio principal. Desabilita rotinas e carrega valores de forma Default
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If


        ' Field discovery runs here on the form's own thread. Localizar passes
        ' ICtrl_Fields_Control_Search to Search, so the field list is assigned before any lookup.
        Initialize_Controls()
    End Sub

#End Region

#Region "Procedures"

    Private Sub Initialize_Controls()
        ' Fields are read from the view when there is one, otherwise from the table, with the
        ' backticks removed in either case.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Controle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The owner's icon is copied. When the owner's name contains the list-form prefix, the
        ' form is centred on the owner and then moved 30 pixels down.
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top += 30
            End If
        End If

        'MULTI-THREAD:======================================================
        'Rotinas chamadas normalmente sem verificação de multithread. 
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' Without an owner criterion, the default button rule is applied; with one, the Id box
            ' is locked instead.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If

        'MULTI-THREAD: Correção do bug ao exibir o formulario com parametros durante a criação de itens do MDIParent
        If idbl_Ctrl_Ids > 0 Then
            ' CO_Navigate_Broad is passed as the navigation type for the Id supplied to the
            ' constructor.
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Controle_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Rotina que limpa o formulario que o fechou.
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        ' The owner is brought to the front first, then this instance is disposed, so it can't be
        ' shown again.
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Controle_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not Me.Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' CallByName resolves the method at run time, so the owner must have a public
                ' method of that name that takes this form as its one argument.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles Ctrl plus arrow keys on key release. Up goes to the first record, Left to the
    ''' previous, Right to the next and Down to the last; Ctrl+F3 opens search. Each button is
    ''' clicked only if it is enabled. Combinations that also hold Alt or Shift are ignored.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Un_Seccionador_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.Control Then
            If Not e.Alt And Not e.Shift Then
                Select Case e.KeyCode
                    '=====================[Navegação entre registro no Scroll Down.]     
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

    ' Controle de Teclado

    Private Sub Frm_Cadastro_Tipo_Controle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.Control Then
            ' The flag stays False while a shortcut clicks a button, so focus changes from that
            ' click do not run Txt_Id's lookup.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A is swallowed without any action; the empty cases G, C, D, H, M and O let
                ' those keys pass through unchanged.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F, like Escape below, closes the form when Fechar is enabled; otherwise
                    ' it starts a new record if Novo is available.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.G
                Case Keys.C
                Case Keys.D
                Case Keys.H
                Case Keys.M
                Case Keys.O

                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()

                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

            End Select
            ibln_control_search = True
        Else
            ' Plain function keys: F2 new, F3 search, F6 save, F7 print, F8 delete, F10 set
            ' default. F5, F11 and F12 are swallowed, and F4 and F9 pass through. Keys pressed
            ' with Alt or Shift skip this block and leave the flag as it was.
            If Not e.Alt And Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F4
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
                    Case Keys.F9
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
                    Case Keys.Enter
                        ' The flag is set True before focus moves, so leaving Txt_Id with Enter
                        ' runs its LostFocus lookup like leaving it with the mouse.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        SelectNextControl(ActiveControl, True, True, True, False)
                End Select
                ibln_control_search = True
            End If
        End If

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The button text is read after Rule_Button_Registration_Default has run, so the check
        ' sees whatever text that call leaves. A match with CO_Rule_New, ignoring case and the
        ' "&", focuses the Id box; any other text focuses Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim idbl_ResultID As Integer = -1
        Dim ldbl_Ctrl_Ids As Double
        ' Text that is not numeric becomes 0; for example, "" gives 0 and "12" gives 12.
        ldbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        idbl_ResultID = Save(Me, istr_Table_Name, ldbl_Ctrl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' Result 1 resets the buttons. Result 2 asks whether to reactivate a deactivated record,
        ' with No as the default button, and resets the buttons only if Save_Reactivate succeeds.
        ' Any other result changes nothing.
        If idbl_ResultID = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf idbl_ResultID = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate(New String() {istr_Table_Name}, ldbl_Ctrl_Ids, "", "") Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric Id is sent as 0; the buttons are reset only when Exclude returns True.
        If Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
    End Sub

    ''' <summary>
    ''' One handler serves five buttons. It picks the action by a substring of the lower-cased
    ''' button name, testing search, next, previous, first and last in that order, and the first
    ''' match wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click
        Dim lstr_Button_Name As String = sender.Name.ToString.ToLower
        If lstr_Button_Name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_Button_Name.Contains(CO_Btn_Manager_Next) Then
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf lstr_Button_Name.Contains(CO_Btn_Manager_Previous) Then
            ' For previous, text that is not numeric falls back to 1 instead of 0, unlike the next
            ' branch.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf lstr_Button_Name.Contains(CO_Btn_Manager_First) Then
            ' First and last pass Id 0 and let the navigation type pick the record.
            Localizar(0, CO_Navigate_First)
        ElseIf lstr_Button_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        lstr_Button_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' The default record is set only for a numeric Id above 0; "0" or "abc" does nothing.
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' Opened modal, owned by this form.
        Dim Frm As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        Frm.ShowDialog(Me)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Shows the audit trail for the current Id, or 0 when the box is not numeric.
        Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
    End Sub

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' A lookup runs only when the flag is set, the value is positive and differs from
            ' idbl_Ctrl_Ids. For example, if GotFocus stored 5, typing 7 calls Localizar(7), while
            ' leaving 5 does nothing. Empty text becomes "0"; other non-numeric text is left as it
            ' is.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then Localizar(Convert.ToDouble(sender.Text))
            Else
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Stores the Id on entry as the value to compare against on exit.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Each typed character is passed to Integer_Only before it reaches the box.
        Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Unlike the form-level shortcuts, this click does not check whether the search button
            ' is enabled or visible.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    '  Configurações Gerais

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then
            ' Selecting all the text means typing replaces the old value, but only when focus was
            ' not moved by code.
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Get_First_ToUpper is applied to the description only; Txt_Sigla is not wired to this
            ' handler.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    ''' <summary>
    ''' Fills the fields through Search using the view when there is one. Result -1 leaves the
    ''' buttons as they are. Result 1 stores the Id now in Txt_Id. Result 0 sets the Id box back to
    ''' 0 and focuses it if it is enabled. Results 0 and 1 both reapply the button rule. The flag is
    ''' False throughout, so the Focus call and the field fills don't start another lookup.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim ldr As Integer = -1
        'Inicializa Variaveis de Filtro.
        ibln_control_search = False

        ldr = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If ldr > -1 Then
            'Altera configutação dos botões da barra de ferramentas
            If ldr = 1 Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf ldr = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        'MULTI-THREAD: Neste formulario não pode inserir é um exibidor de informação de bdgd.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False


        ' Restored last, after any Focus call above, so the user's next focus change on Txt_Id is
        ' handled normally.
        ibln_control_search = True
    End Sub


#End Region

End Class
