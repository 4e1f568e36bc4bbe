' Implements a single-record entry form for one table, with toolbar buttons and keyboard shortcuts
' for new, save, delete, search, navigation, print, default and audit. The table name comes from
' the form's own name, and a "vw_" view of that table is used for reads when it exists. The
' constructor reads the caller's parameters and prepares the field list, and Load then opens a
' starting record when an id was passed in. Every read goes through Localizar, which lowers
' ibln_control_search while it runs so that focus events on the fields do not start another search
' or rewrite loaded text.
Imports System.ComponentModel
Imports Falcon_Sys.System

Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Cadastro_Tipo_Rele

    ''' <summary>
    ''' When not empty, Txt_Id stays disabled after Load and after each search, and the value is
    ''' passed into every search so results are limited to this owner.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the id of the record loaded last, or the Txt_Id value when it gained focus;
    ''' Txt_Id_LostFocus compares against it so it only searches when the id changed.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the focus handlers: while False, Txt_Id and the text fields ignore
    ''' GotFocus/LostFocus, so focus moves caused by shortcuts or by Localizar do not trigger
    ''' lookups.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called by name in FormClosing with this form as the
    ''' argument; empty means nothing is called.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Controls mapped to the table or view columns, built once in the constructor and passed to
    ''' every Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing

#Region " Subs "
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        ' The backticks are part of the stored name, so every place that needs the bare name
        ' strips them with Replace.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' For example, a table name of `tipo_rele` gives a view name of `vw_tipo_rele`.
        istr_View_Name = "`vw_" & (istr_Table_Name.Replace("`", "")) & "`"

        ' Clearing the view name makes Initialize_Controls and Localizar fall back to the table
        ' whenever the view is missing.
        If Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        If IsNothing(Parameters_Forms) = False Then
            ' IIf evaluates both branches, which is harmless here because both are plain property
            ' reads; a Nothing value becomes an empty string so later Trim calls do not fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' An id of zero or less leaves idbl_Ctrl_Ids at 0, so Load opens no record and the
            ' toolbar keeps its default setup.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id

                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Initialize_Controls runs here on the UI thread, so ICtrl_Fields_Control_Search is set
        ' before Load runs.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Chooses the view name when it survived the existence check, otherwise the table name, in
        ' both cases without backticks.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Rele_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If IsNothing(Me.Owner) = False Then
            Me.Icon = Me.Owner.Icon

            ' Only forms whose owner name contains the list prefix are centred over it and then
            ' moved 30 pixels down, for example from Top 200 to 230.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' With no owner criterion, the toolbar gets the same setup a delete leaves it in; with
        ' one, only the id box is locked and the toolbar keeps the setup done in the constructor.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Me.Txt_Id.Enabled = False
        End If

        If idbl_Ctrl_Ids > 0 Then
            ' Uses the broad navigation type for the id passed in by the caller, which is the only
            ' path that opens a record before the user acts.
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Rele_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If IsNothing(Me.Owner) = False Then
            Me.Owner.BringToFront()
        End If

        ' The form disposes itself once closed, so a closed instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Rele_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If IsNothing(Me.Owner) = False Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Runs on FormClosing, before disposal, so the owner still receives a live form
                ' reference.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Rele_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Navigation shortcuts fire on key release and only for plain Ctrl, so Ctrl+Shift or
        ' Ctrl+Alt with an arrow does nothing here.
        If e.Control = True Then
            If e.Alt = False And e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up 'ctrl + cima
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left 'ctrl + esquerda
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right 'ctrl + direita
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down 'ctrl + baixo
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3 'ctrl + f3
                        e.SuppressKeyPress = True
                        ' Ctrl+F3 needs the search button to be visible as well as enabled, while
                        ' the arrow shortcuts check only Enabled.
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Rele_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then
            ' Lowered around the whole shortcut dispatch so that focus changes caused by
            ' PerformClick do not start a Txt_Id lookup; it is set back to True after the Select.
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action, while C, D, G, H, M and O fall
                ' through without suppressing the key.
                Case Keys.A 'Ctrl + A
                    e.SuppressKeyPress = True
                Case Keys.N 'Ctrl + N
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S 'Ctrl + S
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E 'Ctrl + E
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L 'Ctrl + L
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I 'Ctrl + I
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B 'Ctrl + B
                    e.SuppressKeyPress = True
                Case Keys.P 'Ctrl + P
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F 'Ctrl + F
                    e.SuppressKeyPress = True
                    ' When Close is disabled, Ctrl+F clicks New instead of closing, so the key
                    ' backs out of the current state before it can close the form.
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C 'Ctrl + C
                Case Keys.D 'Ctrl + D
                Case Keys.G 'Ctrl + G
                Case Keys.H 'Ctrl + H
                Case Keys.M 'Ctrl + M
                Case Keys.O 'Ctrl + O
            End Select

            ibln_control_search = True
        Else
            ' Function keys are handled only without Ctrl, Alt or Shift; F5, F11 and F12 are
            ' swallowed, and F4 and F9 pass through.
            If e.Alt = False And e.Shift = False Then
                ibln_control_search = False

                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' Enter turns the gate on before moving focus, so leaving Txt_Id with
                        ' Enter does run the id lookup in Txt_Id_LostFocus.
                        ibln_control_search = True

                        e.SuppressKeyPress = True
                        ' Moves to the next tab stop, nesting into child controls and wrapping at
                        ' the end of the tab order.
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

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The caption is read after the toolbar rule has run, so focus follows whatever text the
        ' button shows at that point: Txt_Id for the new caption, otherwise Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Me.Txt_Id.Enabled = True Then
                Me.Txt_Id.Focus()
            End If
        Else
            If Me.Txt_Sigla.Enabled = True Then
                Me.Txt_Sigla.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim Int_Result As Integer = -1
        ' A non-numeric id box gives 0.
        Dim Id As Double = IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)

        ' The result code decides what follows: 1 resets the toolbar, 2 means the matching record
        ' is deactivated, and any other value leaves the form unchanged.
        Int_Result = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If Int_Result = 1 Then
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf Int_Result = 2 Then 'Se registro estiver desativado
            'Parte que verifica se o registro está desativado para listar o botao de localizar
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?",
                               Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The question defaults to No; the toolbar is reset only after a successful
                ' reactivation.
                If Falcon_Dic.Mod_Query.Save_Reactivate({istr_Table_Name}, Id, "", "") = True Then
                    Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Deletes by the current id, or 0 when the id box is not numeric; the toolbar is reset
        ' only when Exclude returns True.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0), "", "", True) = True Then
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons, and it tells them apart by the lowercased control name;
        ' the search test comes first, so a name matching several constants is treated as a
        ' search.
        Dim Obj_Button As String = sender.Name.ToString.ToLower

        If Obj_Button.Contains(CO_Btn_Manager_Search) = True Then
            ' Opens the search through the default search method, restricted by the owner
            ' criterion.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf Obj_Button.Contains(CO_Btn_Manager_Next) = True Then
            ' Next starts from 0 when the id box is not numeric, while Previous starts from 1, and
            ' First and Last ignore the current id.
            Localizar(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf Obj_Button.Contains(CO_Btn_Manager_Previous) = True Then
            Localizar(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf Obj_Button.Contains(CO_Btn_Manager_First) = True Then
            Localizar(0, CO_Navigate_First)
        ElseIf Obj_Button.Contains(CO_Btn_Manager_Last) = True Then
            Localizar(0, CO_Navigate_Last)
        End If

        Obj_Button = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        'Imprimir
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Me.Txt_Id.Text) = True Then
            If CDbl(Me.Txt_Id.Text) > 0 Then
                ' Only a numeric id above zero is marked as the default, so a new, empty record is
                ' never sent.
                Set_Default_Registry(istr_Table_Name, CDbl(Me.Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit for the shown id, or for 0 when the box is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0))
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            ' For example, with the id 5 captured on focus, typing 7 and leaving runs
            ' Localizar(7), while leaving 5 unchanged does nothing.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Localizar(sender.Text)
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            ' Captures the id present when editing starts, which is the baseline the LostFocus
            ' comparison uses.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Unlike the form-level F3, this clicks the search button without checking whether it
            ' is enabled or visible.
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is rewritten through Get_First_ToUpper, and only while the gate is up, so
    ''' text loaded by Localizar keeps its stored form.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    ''' <summary>
    ''' Public so other forms can load a record into this one by id; Navigate_Type empty means a
    ''' direct lookup of that id.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Int_Result As Integer = -1

        ' Lowered for the whole search so that fields being filled and focused inside Search do
        ' not trigger nested lookups through the focus handlers.
        ibln_control_search = False
        ' Reads from the view when one exists, otherwise from the table, into the controls
        ' collected in the constructor.
        Int_Result = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result below zero leaves both the form and the toolbar untouched; 0 and 1 both refresh
        ' the toolbar.
        If Int_Result > -1 Then
            If Int_Result = 1 Then
                ' On a hit, the loaded id becomes the new baseline, so leaving Txt_Id right after
                ' does not search again.
                idbl_Ctrl_Ids = IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)
            ElseIf Int_Result = 0 Then
                If Me.Txt_Id.Enabled = True Then
                    ' On a miss, the id box is reset to 0 and refocused, but only if the box is
                    ' editable, so an owner-locked form keeps its text.
                    Me.Txt_Id.Text = 0

                    Me.Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Applied after the toolbar rule, so the id box stays locked under an owner criterion
        ' whatever state that rule set.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Me.Txt_Id.Enabled = False
        End If

        ibln_control_search = True
    End Sub

#End Region

End Class
