' A data-entry form for a single table, which reads and writes one record at a time through the
' shared Save, Exclude, Search and Localizar helpers. The constructor derives the table name from
' the form's Name, plus a "vw_" view name that is used only if that view is valid. It also stores
' the optional caller parameters and collects the field controls that Search fills. Load applies
' the toolbar rules and, when the caller passed an id, loads that record. Toolbar buttons and
' keyboard shortcuts all lead to those helpers. The ibln_control_search flag is turned off during
' programmatic loads and key handling so that the focus handlers stay idle.
Imports System.Windows.Forms
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Rel
Imports Falcon_Sys

Partial Public Class Frm_Cadastro_Tipo_Projeto
    ''' <summary>
    ''' Owner criterion from the caller, empty by default. When it is set, Txt_Id is disabled in
    ''' Load and after every Localizar, and it is passed to Search and Search_Table_Dinamic to
    ''' restrict the records.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the caller's starting id, the id of the last record loaded, or the value Txt_Id had
    ''' when it gained focus. Txt_Id_LostFocus compares against it so that leaving the box unchanged
    ''' does not reload the record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the focus handlers: while False, GotFocus skips select-all and id capture, and
    ''' LostFocus skips searching and capitalisation. It must be set back to True after every
    ''' programmatic change.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner that FormClosing calls late-bound, passing this form. An empty
    ''' value means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Quoted with backticks, for example "`tipo_projeto`" if Normalize_Table_Name returns
    ''' "tipo_projeto".
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Either "`vw_&lt;table&gt;`" or empty when no valid view exists. Localizar and
    ''' Initialize_Controls read from the view when it is non-empty and from the table otherwise.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to the source's columns, filled once in the constructor and handed to Search
    ''' on every Localizar.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#Region " Codigo gerado pelo Windows Form Designer "

    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        MyBase.New()

        'Chamada requerida pelo Windows Form Designer.
        InitializeComponent()

        istr_Table_Name = "`" & Normalize_Table_Name(Name.ToString()) & "`"
        ' Backticks are stripped first so the prefix lands inside a single pair: "`tipo_projeto`"
        ' becomes "`vw_tipo_projeto`".
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        'Remove a view caso ela nao seja valida
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            'Parametros necessarios para utilizacao da tela quando cadastro auxiliar
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            ' A Nothing property becomes an empty string, so later .Trim calls on these fields
            ' never see Nothing.
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id is kept; zero or a negative id leaves idbl_Ctrl_Ids at 0, so Load
            ' loads no record and the criterion toolbar rule is not applied.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Initialize_Controls runs on the UI thread, so ICtrl_Fields_Control_Search is filled
        ' before Load. Localizar passes whatever the field holds at call time.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Get_Fields_Control receives the bare name without backticks, taken from the view when
        ' one exists so that fields match the columns Search will return.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

#End Region

    Private Sub Frm_Cadastro_Tipo_Projeto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Owner Is Nothing Then
            Icon = Owner.Icon
            ' Centred on list-type owners only, then moved 30 pixels down from that centred
            ' position.
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Owner)
                Top = Top + 30
            End If
        End If

        ' With an owner criterion the id is fixed by the caller, so Txt_Id is locked instead of
        ' applying the default toolbar rule.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'Rotina Padrão desabilita a exclusão da tela.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        If idbl_Ctrl_Ids > 0 Then
            ' The starting record is loaded with broad navigation, after the toolbar has been set
            ' up above.
            Call Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Projeto_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If
        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Projeto_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The callback runs only when there is an owner and a method name; forms opened without
        ' parameters never call back.
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim().Length > 0 Then
            CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Projeto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If (e.Control = True) Then
            ' Ctrl with arrows maps to first, previous, next and last, and Ctrl+F3 to search; with
            ' Alt or Shift also held nothing happens.
            If (e.Alt = False AndAlso e.Shift = False) Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso _
                            Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then _
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Projeto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' This Ctrl branch does not check Alt or Shift, so Ctrl+Shift+S, for example, still saves.
        If (e.Control = True) Then
            'KeyPress  Tecla Pressionada
            ibln_control_search = False
            Select Case e.KeyCode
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
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled, Ctrl+F presses Novo if it is usable; otherwise it
                    ' closes the form, the same as Escape below.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys are listed but do nothing, and their key press is not suppressed.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
                Case Else
            End Select
            ibln_control_search = True
            ' Returning here keeps a Ctrl combination from also being handled as a plain function
            ' key below.
            Exit Sub
        End If

        If (e.Alt = False AndAlso e.Shift = False) Then
            'KeyPress  Tecla Pressionada
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.F2
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.F3
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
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
                Case Keys.Enter
                    ' Set back before moving focus so that the Txt_Id LostFocus raised by
                    ' SelectNextControl runs its search, and the next field's GotFocus selects its
                    ' text.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.F4
                Case Keys.F9
                Case Else
            End Select
            ibln_control_search = True
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' The caption is read after the rule runs, with the mnemonic removed ("&Novo" becomes
        ' "novo"). If it still matches CO_Rule_New, focus goes to Txt_Id; otherwise it goes to
        ' Txt_Sigla.
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim ids As Integer = -1
        ' A non-numeric id such as "abc" becomes 0, while "12" becomes 12.
        Dim lngIdRec As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ids = Save(Me, istr_Table_Name, lngIdRec, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' A result of 1 means saved and 2 means the record exists but is deactivated. Any other
        ' result leaves the toolbar as it is.
        If ids = 1 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf ids = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Reactivation uses the same id; the toolbar is reset only if it succeeds.
                If Save_Reactivate(New String() {istr_Table_Name}, lngIdRec, "", "") Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click
        ' One handler serves five buttons and dispatches on the lowercased button name. The first
        ' branch whose constant appears in the name wins.
        Dim strCtrlName As String = sender.Name.ToString.ToLower

        If strCtrlName.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then

            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf strCtrlName.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the current id, or 0 when the box is non-numeric. Previous falls
            ' back to 1, and first and last ignore the id.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf strCtrlName.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf strCtrlName.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf strCtrlName.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        strCtrlName = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            ' Only a positive numeric id is marked as the default; an empty or zero id does
            ' nothing.
            If Txt_Id.Text > 0 Then
                Call Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' The audit is shown for the current id, or 0 when the box is non-numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

#Region " --> Controle dos Txt_Id "

    Private Sub Txt_Id_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            ' Example: the box holds "5" on focus and "8" on leaving, so Localizar(8) runs.
            ' Leaving with "5" still in the box does nothing, and leaving it blank writes "0".
            ' Non-numeric text is left as typed.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    ' No navigation type is given, so this is a direct lookup of the typed id.
                    Call Localizar(sender.Text)
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            ' Records the id shown on entry so that LostFocus can tell whether the user changed
            ' it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Integer_Only filters the typed characters before they reach the box.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        Select Case e.KeyCode
            Case Keys.F3
                e.SuppressKeyPress = True
                Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End Select
    End Sub

#End Region

#Region " --> Controle dos Txt_..., Cbx_... "

    Private Sub Other_Fields_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is recased on leaving; Txt_Sigla keeps its text as typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Loads a record through Search, either by id or by navigation type, into the controls in
    ''' ICtrl_Fields_Control_Search. A result of 1 stores the loaded id. A result of 0 resets and
    ''' focuses Txt_Id when it is enabled. Both of these reset the toolbar, while -1 leaves it
    ''' unchanged.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim idsFoundRow As Integer = -1

        ' Cleared while Search writes into the fields, so that Txt_Id.Focus below does not
        ' overwrite idbl_Ctrl_Ids in GotFocus and no LostFocus search runs again.
        ibln_control_search = False
        idsFoundRow = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If idsFoundRow > -1 Then
            If idsFoundRow = 1 Then
                'Carregou o dados com Sucesso
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf idsFoundRow = 0 Then
                'Nao carregou nenhun Valor
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Reapplied after every search because the toolbar rule above may re-enable Txt_Id.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' Set back even when Search returns -1, so the focus handlers work again.
        ibln_control_search = True
    End Sub

End Class
