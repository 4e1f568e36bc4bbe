' A data-entry form for one table, whose name comes from passing the form's own name through
' Normalize_Table_Name; if a view with the same name and a "vw_" prefix exists, reads go through
' that view instead. The constructor works out the table and view names, reads optional caller
' parameters (an owner criterion, a record Id, and the name of a method to call back on the owner
' at closing), and collects the field-bound controls. Load then loads the given record through
' Localizar. Toolbar buttons drive save, delete, navigation, search, print, set-default and audit,
' and the keyboard handlers mostly just click those buttons. The ibln_control_search flag is
' cleared while Localizar or a shortcut runs, so the focus handlers skip their lookups and text
' rewriting during those programmatic changes.
#Region "Imports"
Imports System.Windows.Forms
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Clas_Forms
#End Region

Partial Public Class Frm_Cadastro_Tipo_Pnt_Causas

#Region "Variables"

    ''' <summary>
    ''' Owner criterion from the caller. When it is non-empty, Txt_Id stays disabled, and the
    ''' criterion is passed to Search and Search_Table_Dinamic.
    ''' </summary>
    Private istr_Criterion_Owner As String = ""
    ''' <summary>
    ''' Id of the record loaded or to be loaded. Txt_Id_LostFocus compares against it so the same
    ''' record is not fetched twice.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True in normal use; set to False while Localizar or a keyboard shortcut runs, so the
    ''' GotFocus and LostFocus handlers do nothing during programmatic focus and text changes.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls late-bound, passing this form;
    ''' empty means no callback.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = ""
    ''' <summary>
    ''' Table name wrapped in backticks; it is used for writes and as the read source when no view
    ''' exists.
    ''' </summary>
    Private istr_Table_Name As String = ""
    ''' <summary>
    ''' View name wrapped in backticks, or empty when the view does not exist.
    ''' </summary>
    Private istr_View_Name As String = ""
    ''' <summary>
    ''' Controls bound to the read source's fields; it is filled once by Initialize_Controls and
    ''' handed to every Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing
#End Region

#Region "Load"
    ''' <summary>
    ''' Parameters_Forms may be Nothing; the form then opens with no criterion, no record to load
    ''' and no close callback.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        Me.InitializeComponent()
        ' For example, if Normalize_Table_Name yields abc, the table becomes `abc` and the view
        ' `vw_abc`, because the backticks are stripped before the prefix is added.
        Me.istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        Me.istr_View_Name = "`vw_" & Me.istr_Table_Name.Replace("`", "") & "`"

        ' Clearing the view name is the signal, tested by Trim.Length = 0 in Initialize_Controls
        ' and Localizar, to read from the table instead.
        If Not Valid_Table_Exists(Me.istr_View_Name, "") Then
            Me.istr_View_Name = ""
        End If

        If Not IsNothing(Parameters_Forms) Then

            ' Null parameter strings become "" so the later Trim calls cannot fail on Nothing.
            Me.istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            Me.istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Zero or negative Ids are ignored, so Load does not try to fetch a record, and the
            ' criterion toolbar setup is skipped.
            If Parameters_Forms.Id > 0 Then
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If

        ' Fills ICtrl_Fields_Control_Search on the UI thread before the constructor returns, so it
        ' is ready when Load calls Localizar.
        Me.Initialize_Controls()

    End Sub
    Private Sub Initialize_Controls()
        ' The source name is passed without backticks, and it is the same view-or-table choice
        ' that Localizar searches, so the controls match the columns returned.
        Me.ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Pnt_Causas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon

            ' Only when the owner's name contains CO_Form_List_Prefix is the form centred on its
            ' owner and then moved 30 pixels down.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If

        ' Without a criterion, the default toolbar state is applied. With one, Txt_Id is locked so
        ' the user cannot key in another Id.
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default((Me), Me.Tsp_Barra_Opcoes)
        Else
            Me.Txt_Id.Enabled = False
        End If

        ' The Id from the constructor is loaded with the CO_Navigate_Broad navigation type.
        If Me.idbl_Ctrl_Ids > 0 Then
            Localizar(Me.idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub
#End Region

#Region "Closed"

    ''' <summary>
    ''' After closing, the owner is raised and this form is disposed explicitly.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Pnt_Causas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The callback runs in FormClosing, before FormClosed disposes the form, so the owner still
    ''' receives a live instance.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Pnt_Causas_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not Me.Owner Is Nothing AndAlso Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

#End Region

#Region "Key Events"
    ''' <summary>
    ''' Ctrl plus an arrow key navigates: Up goes to the first record, Left to the previous, Right
    ''' to the next and Down to the last. Ctrl+F3 searches. Nothing happens if Alt or Shift is also
    ''' held, and each button is clicked only if enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Pnt_Causas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ctrl shortcuts click toolbar buttons only when they are enabled and visible. Ctrl+A and
    ''' Ctrl+B are swallowed with no action, and the empty cases let their keys through unchanged.
    ''' The search flag is cleared for the whole Select, so focus changes caused by the clicks do
    ''' not trigger lookups.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Pnt_Causas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Me.ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                ' When Fechar is disabled, Ctrl+F (like Escape below) clicks Novo instead of
                ' closing the form; when Fechar is enabled, it is clicked without a visibility
                ' check.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select
            Me.ibln_control_search = True
        Else
            ' Function keys work only without Alt or Shift: F2 is new, F3 search, F6 save, F7
            ' print, F8 delete and F10 set default. F5, F11 and F12 are swallowed.
            If Not e.Alt AndAlso Not e.Shift Then
                Me.ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Keys.F4

                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6

                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F9

                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' The flag is set back to True before focus moves, so the Txt_Id LostFocus
                        ' lookup and the field GotFocus and LostFocus formatting do run when Enter
                        ' advances to the next control.
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                End Select
                Me.ibln_control_search = True
            End If
        End If
    End Sub
#End Region

#Region "Buttons Manager AND Txt Id Sigla"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The Novo caption is passed to the toolbar rule. Afterwards the sender's caption,
        ' lowercased and with the "&" mnemonic removed, is compared with CO_Rule_New to decide
        ' whether focus goes to Txt_Id or to Txt_Sigla.
        Rule_Button_Registration_Default((Me), Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Me.Txt_Id.Enabled Then Me.Txt_Id.Focus()
        Else
            If Me.Txt_Sigla.Enabled Then Me.Txt_Sigla.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Non-numeric Id text is treated as 0.
        Dim idbl_id As Double = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))

        Dim iint_value_save As Int32 = -1
        iint_value_save = Save(Me, Me.istr_Table_Name, idbl_id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' A result of 1 refreshes the toolbar. A result of 2 means the record is deactivated: the
        ' user is asked, with No as the default button, whether to reactivate it, and the toolbar
        ' is refreshed only if Save_Reactivate succeeds. Other results leave the form as it is.
        If iint_value_save = 1 Then
            Rule_Button_Registration_Default((Me), Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_value_save = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & _
                                "Deseja reativar este registro?", Default_MessageBox_System, _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate({Me.istr_Table_Name}, idbl_id, "", "") Then
                    Rule_Button_Registration_Default((Me), Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is refreshed only when Exclude reports success; non-numeric Id text is sent
        ' as 0.
        If Exclude(Me, Me.istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "", "", True) Then
            Rule_Button_Registration_Default((Me), Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click
        ' One handler serves all five buttons; it tells them apart by checking whether the
        ' lowercased control name contains each CO_Btn_Manager constant, in the order written.
        Dim istr_name As String = sender.Name.ToString.ToLower

        If istr_name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf istr_name.Contains(CO_Btn_Manager_Next) Then
            ' Next falls back to Id 0 and Previous to Id 1 when the text is not numeric; First and
            ' Last ignore the Id and pass 0.
            Me.Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf istr_name.Contains(CO_Btn_Manager_Previous) Then
            Me.Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf istr_name.Contains(CO_Btn_Manager_First) Then
            Me.Localizar(0, CO_Navigate_First)
        ElseIf istr_name.Contains(CO_Btn_Manager_Last) Then
            Me.Localizar(0, CO_Navigate_Last)
        End If
        istr_name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Printing uses the table, not the view.
        Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Set_Default_Registry is called only for a numeric Id greater than zero.
        If IsNumeric(Me.Txt_Id.Text) Then
            If Convert.ToDouble(Me.Txt_Id.Text) > 0 Then
                Set_Default_Registry(Me.istr_Table_Name, Convert.ToDouble(Me.Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit view for the current Id, or for 0 when
        ' the text is not numeric.
        Visualize_Audit(Me, Me.istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)))
    End Sub

    ''' <summary>
    ''' When the user leaves the Id box, a positive Id that differs from the one stored at GotFocus
    ''' is loaded. For example, if the box held 5 on entry and the user leaves it at 5, nothing
    ''' happens, while typing 7 calls Localizar(7). Blank text becomes "0", and other non-positive
    ''' text is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If Me.ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Me.idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then
                    Me.Localizar(Convert.ToDouble(sender.Text))
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Selects the text and stores the current Id as the baseline that LostFocus compares against.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If Me.ibln_control_search Then
            sender.SelectAll()
            Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 in the Id box clicks Localizar with no Enabled or Visible check, unlike the
        ' form-level shortcuts.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

#End Region

#Region "Focus Event"
    ''' <summary>
    ''' Entering Descricao or Sigla selects their text, except during programmatic focus changes.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If Me.ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub


    ''' <summary>
    ''' Only Descricao is rewritten with Get_First_ToUpper on leaving; Sigla is not.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If Me.ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

#End Region


#Region "Search"
    ''' <summary>
    ''' Loads a record by Id, or relative to it as Navigate_Type says, from the view when one exists
    ''' and otherwise from the table. The flag is cleared for the whole call so focus changes and
    ''' text writes made here do not re-enter Localizar through Txt_Id_LostFocus.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim iint_value_Search As Int32 = -1
        Me.ibln_control_search = False
        iint_value_Search = Search(Me, Me.ICtrl_Fields_Control_Search, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name), Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 leaves the toolbar unchanged. A result of 1 stores the loaded Id. A
        ' result of 0 resets Txt_Id to 0 and focuses it when it is enabled. Both 0 and 1 refresh
        ' the toolbar.
        If iint_value_Search > -1 Then
            If iint_value_Search = 1 Then
                Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))
            ElseIf iint_value_Search = 0 Then
                If Me.Txt_Id.Enabled Then
                    Me.Txt_Id.Text = 0
                    ' Txt_Id_GotFocus skips its baseline update here because the flag is still
                    ' False, so idbl_Ctrl_Ids keeps its previous value.
                    Me.Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default((Me), Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Txt_Id is locked again under a criterion, whatever the search and toolbar steps did to
        ' it.
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then
            Me.Txt_Id.Enabled = False
        End If
        Me.ibln_control_search = True
    End Sub
#End Region

End Class
