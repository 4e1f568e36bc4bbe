' A maintenance form for one database table, whose name comes from the form's own name; reads use
' a matching "vw_" view when one exists. Loading, saving, deleting, searching, printing and
' auditing are handed to shared library routines. Constructor parameters may set an owner
' criterion, an Id to load on Load, and a method on the owner to call when closing. The control
' list built by Initialize_Controls is passed to every Search in Localizar, so it must exist
' before Load triggers a lookup. The flag ibln_control_search is cleared while shortcuts and
' lookups run, so focus handlers on Txt_Id and text fields don't start nested searches or reformat
' text.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Rel
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic
Imports Falcon_Sys.Mod_Strings.Code_Number
Imports Falcon_Dic.Clas_Objetos
Imports System.Windows.Forms
Imports Falcon_Dic.Clas_Objetos.Clas_Tool_Strip
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup.Clas_Main.Menssage_Form

Partial Public Class Frm_Cadastro_Tipo_Sistema_Atendimento

    ''' <summary>
    ''' Owner criterion passed to Search and Search_Table_Dinamic; when nonempty, Load skips the
    ''' default toolbar rule and Txt_Id is kept disabled after each lookup.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Set from the constructor Id, on entering Txt_Id, and after a successful Localizar;
    ''' Txt_Id_LostFocus searches only when the typed Id differs from it.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0 ' AUXILIAR - CONTROLA ALTERAÇÃO DO ID, ENTRE UM REGISTRO E OUTRO
    ''' <summary>
    ''' True by default; set False during keyboard dispatch and Localizar so that focus changes they
    ''' cause are ignored by the field focus handlers.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner, invoked by late binding in FormClosing with this form as its
    ''' argument; empty means nothing is called.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks, e.g. if Normalize_Table_Name yields tipo_x this holds
    ''' `tipo_x` and the view name becomes `vw_tipo_x`.
    ''' </summary>
    Dim istr_Table_Name As String = String.Empty
    Dim istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Field-bound controls handed to Search so it can fill them from the found row.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search As Control() = Nothing

    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        InitializeComponent()
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' A blank view name makes Initialize_Controls and Localizar fall back to the table.
        If Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            ' Null members become empty strings so later .Trim calls cannot fail on Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Zero or negative means no record is preloaded; a positive Id is stored so the Load
            ' handler calls Localizar with it.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        ' The search field list is built here, on the UI thread. ICtrl_Fields_Control_Search stays
        ' Nothing until Initialize_Controls finishes.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()
        ' The view name, without backticks, is preferred as the field source; with no view the
        ' table name is used.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Sistema_Atendimento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The owner's icon is inherited; when the owner's name contains the list prefix, the form
        ' is centred on it and moved 30 pixels down.
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without an owner criterion the toolbar gets the same rule applied after a successful
        ' delete; with one, the Id field is locked.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Runs only when the constructor received a positive Id.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

    End Sub

    Private Sub Frm_Cadastro_Tipo_Sistema_Atendimento_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Sistema_Atendimento_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Me.Owner Is Nothing Then
            ' CallByName resolves the method at run time, so the owner must expose a method with
            ' that name that accepts this form.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Sistema_Atendimento_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Ctrl with arrows navigates records and Ctrl+F3 searches; each action fires only if its
        ' button is enabled, so the keyboard cannot reach a disabled action.
        If e.Control = True Then
            If e.Alt = False AndAlso e.Shift = False Then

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
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select

            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Sistema_Atendimento_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then

            ' Cleared so focus moves caused by the clicked button don't trigger Txt_Id lookups;
            ' restored after the Select.
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A is swallowed with no action; the later C, D, G, H, M and O cases do
                ' nothing and don't suppress the key.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible = True Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F performs New when Close is disabled, and closes the form otherwise;
                    ' Escape below follows the same rule.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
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

        ElseIf e.Alt = False AndAlso e.Shift = False Then
            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.F2
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.F3
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.F5
                    e.SuppressKeyPress = True
                Case Keys.F6
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F7
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.F8
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.F10
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F11
                    e.SuppressKeyPress = True
                Case Keys.F12
                    e.SuppressKeyPress = True
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.Enter
                    ' The flag is restored before moving focus so that leaving Txt_Id with Enter
                    ' does start a lookup.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.F4
                Case Keys.F9
            End Select

            ibln_control_search = True
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The sender's text is lowercased with ampersands stripped and compared to CO_Rule_New; a
        ' match puts focus on Txt_Id, anything else on Txt_Sigla.
        If Not sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Sigla.Enabled = True Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled = True Then Txt_Id.Focus()
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim lint_Result_Save As Integer = -1
        ' A non-numeric Id becomes 0, e.g. "" gives 0 and "12" gives 12.
        Dim ldbl_Code_Search As Double = CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))

        ' Result 1 resets the toolbar; 2 offers reactivation of a deactivated record; any other
        ' value leaves the form as it is.
        lint_Result_Save = Save(Me, istr_Table_Name, ldbl_Code_Search, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If lint_Result_Save = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_Result_Save = 2 AndAlso MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?",
                                                           Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

            If Save_Reactivate({istr_Table_Name}, ldbl_Code_Search, "", "") = True Then
                Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar is reset only when Exclude returns True.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), "", "", True) = True Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    ''' <summary>
    ''' One handler for five buttons; it branches on which constant the lowercased button name
    ''' contains, and the first match wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim lstr_Button_Name As String = sender.Name.ToString.ToLower

        If lstr_Button_Name.Contains(CO_Btn_Manager_Search) Then

            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf lstr_Button_Name.Contains(CO_Btn_Manager_Next) Then

            ' Next starts from the current Id or 0, Previous from the current Id or 1, so an empty
            ' field moves relative to 0 or 1.
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf lstr_Button_Name.Contains(CO_Btn_Manager_Previous) Then

            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf lstr_Button_Name.Contains(CO_Btn_Manager_First) Then

            ' First and Last ignore the current Id and pass 0.
            Localizar(0, CO_Navigate_First)

        ElseIf lstr_Button_Name.Contains(CO_Btn_Manager_Last) Then

            Localizar(0, CO_Navigate_Last)
        End If

        lstr_Button_Name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Only a positive numeric Id is marked as default; 0 or text does nothing.
        If IsNumeric(Txt_Id.Text) = True AndAlso CDbl(Txt_Id.Text) > 0 Then Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click

        ' Opens a modal form owned by this one with empty and zero arguments.
        Dim lfrm_Call As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")

        lfrm_Call.ShowDialog(Me)

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Shows the audit for the current Id, or 0 when the field isn't numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")

    End Sub

#Region "======> Eventos dos controles do formulario"

    Private Sub Txt_Id_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search = True Then

            ' A positive Id that differs from the one recorded on entry is searched, e.g. entered
            ' with 5, leaving with 8 calls Localizar(8), leaving with 5 does nothing; a blank
            ' field is set to "0".
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = sender.text Then
                    Localizar(sender.Text, "")
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If

        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search = True Then
            sender.SelectAll()
            ' Snapshot of the Id on entry, compared when focus leaves.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 here clicks Localizar without checking Enabled or Visible, unlike the form-level
        ' shortcut.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Both Txt_Descricao and Txt_Sigla select their text on entry, but only Txt_Descricao is
    ''' reformatted on exit.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search = True Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search = True Then

            ' Get_First_ToUpper is applied to the text when focus leaves Txt_Descricao.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)

        End If

    End Sub

#End Region

#Region "Método de Localização"
    ''' <summary>
    ''' Loads a record by Id or moves per Navigate_Type, reading from the view when present; -1
    ''' changes nothing, 1 records the shown Id, and 0 resets Txt_Id to 0 and focuses it.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim lint_Result_Search As Integer = -1
        ' Cleared so the Focus call and Search's field updates don't make Txt_Id handlers snapshot
        ' or search again.
        ibln_control_search = False

        lint_Result_Search = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If lint_Result_Search > -1 Then

            If lint_Result_Search = 1 Then

                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

            ElseIf lint_Result_Search = 0 Then

                If Txt_Id.Enabled = True Then
                    ' With the flag off, GotFocus doesn't record this 0, so idbl_Ctrl_Ids keeps
                    ' the last loaded Id.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            ' Toolbar state is reapplied after every result except -1.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Applied after every lookup, whatever its result, so the Id stays locked whenever an
        ' owner criterion exists.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True

    End Sub
#End Region

End Class
