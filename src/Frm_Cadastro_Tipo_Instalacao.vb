' A data-entry form that creates, saves, deletes, finds, navigates and prints records of one
' database table, using a toolbar and keyboard shortcuts. The table name comes from the form's own
' name, and reads go through a matching "vw_" view when one exists. The constructor sets up the
' names, any caller parameters and the cached list of field controls, and Load may then preload a
' record through Localizar. The ibln_control_search flag is shared by the key, focus and search
' code: it is cleared while shortcuts or Localizar run, so focus changes made by code do not start
' another search or reformat text. On closing, the form can call a method on its owner, given by
' name.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Rel.mod_Impressao


Partial Public Class Frm_Cadastro_Tipo_Instalacao

#Region "Variables"

    ''' <summary>
    ''' Owner criterion from the caller, or empty. When it is set, the Id box is disabled and the
    ''' value is passed to Search and Search_Table_Dinamic.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty

    ''' <summary>
    ''' Id of the last loaded record, or the Id box value captured in GotFocus. Txt_Id_LostFocus
    ''' compares against it so the same record is not loaded again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the focus handlers. It is cleared while shortcuts and Localizar run, and set back
    ''' to True when they finish.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form, called through CallByName with this form as its argument
    ''' when the form closes. An empty value means no callback.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Table name wrapped in backticks, passed to Save, Exclude, printing, audit and default-record
    ''' calls.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backticked view name, or empty when the view does not exist. Reads use the view when this is
    ''' non-empty.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Field controls matched to the columns of the read source. The list is built once in the
    ''' constructor and passed to every Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#Region "Form"

    ''' <summary>
    ''' Parameters_Forms may be Nothing; in that case there is no owner criterion, no close callback
    ''' and no record preload.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Strips and rewraps the backticks; for example, a table name `x` gives `vw_x`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' Clearing the name makes every later IIf fall back to the table.
        If Valid_Table_Exists(istr_View_Name) = False Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            ' Members that are Nothing become empty strings, so later .Trim calls do not fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' The preload Id and the toolbar rule for the owner criterion apply only for a
            ' positive Id.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id

                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' The field-control lookup runs on the UI thread here, so the list is ready before Load
        ' calls Localizar.
        Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Uses the same view-or-table choice as Localizar, so the cached controls match the columns
    ''' that Search reads.
    ''' </summary>
    Private Sub Initialize_Controls()

        ICtrl_Fields_Control_Search = Get_Fields_Control(Me,
                                                         IIf(istr_View_Name.Trim.Length = 0,
                                                                 istr_Table_Name.Replace("`", ""),
                                                                 istr_View_Name.Replace("`", "")))

    End Sub

    Private Sub Frm_Cadastro_Tipo_Instalacao_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If Not IsNothing(Me.Owner) Then

            Me.Icon = Me.Owner.Icon

            ' When the owner's name contains the list-form prefix, the form is centered over the
            ' owner and then moved 30 pixels down.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If

        End If

        ' With no owner criterion, the toolbar is set by the default registration rule using the
        ' delete button's text. With a criterion, the Id box is locked so no other Id can be
        ' typed.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Preloads the Id passed in the constructor, using broad navigation.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Instalacao_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        If Not Me.Owner Is Nothing Then

            Me.Owner.BringToFront()

        End If

        ' Disposes the form right after it closes, once the owner has been brought forward.
        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Instalacao_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' The callback runs only when there is an owner and a method name. It runs during
        ' FormClosing, before FormClosed disposes the form.
        If Not Me.Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then

            CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)

        End If

    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key clicks First, Previous, Next or Last, and Ctrl+F3 clicks Find. Each
    ''' click happens only when the button is enabled, and only when neither Alt nor Shift is held.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Instalacao_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp

        If e.Control = True Then

            If e.Alt = False AndAlso e.Shift = False Then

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
    ''' Ctrl shortcuts click the matching toolbar button only when it is enabled and visible. The
    ''' search flag is cleared around the click so focus changes do not trigger Txt_Id_LostFocus
    ''' searches. Ctrl+A is only swallowed.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Instalacao_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown

        If e.Control = True Then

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
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()

                Case Keys.P

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.F

                    e.SuppressKeyPress = True
                    ' When Close is disabled, Ctrl+F acts as New; otherwise it closes the form.
                    ' Escape below follows the same rule.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' Ctrl+C, D, G, H, M and O match a case but do nothing, and the key press is not
                ' suppressed.
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select

            ibln_control_search = True

        Else

            ' Function keys, Escape and Enter are handled only when neither Alt nor Shift is held.
            ' F5, F11 and F12 are swallowed with no action, and F4 and F9 pass through.
            If e.Alt = False AndAlso e.Shift = False Then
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
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    Case Keys.Enter
                        ' The flag is set back to True before moving focus, so the next control's
                        ' focus handlers run. Leaving Txt_Id with Enter can therefore load the
                        ' typed record.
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

#End Region

#Region "ToolStrip"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' After the toolbar is reset, focus goes to Sigla when the button's text (lower-cased,
        ' with "&" removed) differs from CO_Rule_New, and to Id otherwise.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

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

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim Retorno As Integer = -1
        ' A non-numeric Id box gives 0.
        Dim Id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        Retorno = Save(Me,
                       istr_Table_Name,
                       Id)
        ' A result of 1 refreshes the toolbar, and 2 asks whether to reactivate a deactivated
        ' record. Any other result leaves the toolbar unchanged.
        If Retorno = 1 Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf Retorno = 2 Then

            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?",
                               Default_MessageBox_System,
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                               MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' The toolbar is refreshed only when reactivation returns True.
                If Save_Reactivate({istr_Table_Name}, Id) = True Then

                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                End If

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar is reset only when Exclude returns True; a non-numeric Id is sent as 0.
        If Exclude(Me,
                   istr_Table_Name,
                   CDbl(IIf(IsNumeric(Txt_Id.Text),
                            Txt_Id.Text,
                            0))) = True Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                                                                             Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                                                                             Tsp_Barra_Opcoes_Tsb_Anterior.Click,
                                                                                                             Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                                                                             Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' One handler serves five buttons and picks the action by a substring of the button's
        ' lower-cased name. The first matching branch wins, so the order of the checks matters.
        Dim Button_Clicked_In_Lower_Case As String = sender.Name.ToString.ToLower

        If Button_Clicked_In_Lower_Case.Contains(CO_Btn_Manager_Search) Then

            Search_Table_Dinamic(Me,
                                 CO_Method_Search_Default,
                                 istr_Table_Name,
                                 istr_Criterion_Owner)

        ElseIf Button_Clicked_In_Lower_Case.Contains(CO_Btn_Manager_Next) Then

            ' A non-numeric Id searches Next from 0, while Previous below starts from 1.
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf Button_Clicked_In_Lower_Case.Contains(CO_Btn_Manager_Previous) Then

            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf Button_Clicked_In_Lower_Case.Contains(CO_Btn_Manager_First) Then

            ' First and Last pass 0 and let the navigation mode choose the record.
            Localizar(0, CO_Navigate_First)

        ElseIf Button_Clicked_In_Lower_Case.Contains(CO_Btn_Manager_Last) Then

            Localizar(0, CO_Navigate_Last)

        End If

        Button_Clicked_In_Lower_Case = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Only a numeric Id greater than zero is marked as the default. Blank or 0 does nothing.
        If IsNumeric(Txt_Id.Text) AndAlso CDbl(Txt_Id.Text) > 0 Then

            Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text))

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click

        ' Opens the configuration dialog modally, with this form as its owner.
        Dim Frm_Cnf_DDA As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("")
        Frm_Cnf_DDA.ShowDialog(Me)

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Shows the audit for the current Id, or for 0 when the box is not numeric.
        Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))

    End Sub

#End Region

#Region "Fields"

    ''' <summary>
    ''' Loads a record when the box holds a positive number that differs from idbl_Ctrl_Ids. For
    ''' example, with 5 captured on GotFocus, typing 7 calls Localizar(7), while leaving 5 does
    ''' nothing. Blank text becomes "0", and other non-numeric text is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search = False Then Exit Sub

        If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

            If idbl_Ctrl_Ids <> CDbl(sender.text) Then

                Localizar(CDbl(sender.Text))

            End If

        Else

            If sender.Text.ToString.Trim.Length = 0 Then

                sender.Text = "0"

            End If

        End If

    End Sub

    Private Sub Txt_Id_GotFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search = False Then Exit Sub

        sender.SelectAll()

        ' Records the Id on entry so that LostFocus can tell whether it changed.
        idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))

    End Sub

    Private Sub Txt_Id_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress

        ' Filters each typed character through Integer_Only.
        Integer_Only(e.KeyChar)

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        ' F3 inside the Id box opens the search even when Ctrl is not held.
        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True

            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub

    Private Sub Other_Fields_GotFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Sigla.GotFocus,
                                                                                              Txt_Descricao.GotFocus

        If ibln_control_search = False Then Exit Sub

        sender.SelectAll()

    End Sub

    ''' <summary>
    ''' Only Descricao is reformatted with Get_First_ToUpper on leaving; Sigla only gets select-all
    ''' on entry.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search = False Then Exit Sub

        sender.Text = Get_First_ToUpper(sender.Text.ToString, False)

    End Sub

#End Region

#Region "Procedures"

    ''' <summary>
    ''' Fills the cached field controls from the view, or from the table when there is no view, for
    ''' the given Id and navigation mode. The flag is cleared during the search, so focus moved by
    ''' Search or by Txt_Id.Focus does not re-enter the Id focus handlers.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double,
                         Optional ByVal Navigate_Type As String = "")

        Dim Retorno As Integer = -1

        ibln_control_search = False

        Retorno = Search(Me,
                         ICtrl_Fields_Control_Search,
                         IIf(istr_View_Name.Trim.Length = 0,
                                 istr_Table_Name,
                                 istr_View_Name),
                         Id,
                         istr_Criterion_Owner,
                         Navigate_Type)
        ' A negative result skips both the Id handling and the toolbar refresh.
        If Retorno > -1 Then

            If Retorno = 1 Then

                ' A result of 1 stores the loaded Id, so leaving the box unchanged will not search
                ' again.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

            ElseIf Retorno = 0 Then

                If Txt_Id.Enabled Then

                    ' A result of 0 resets the Id to 0 and puts focus back in the box, but only
                    ' when the box is enabled.
                    Txt_Id.Text = 0

                    Txt_Id.Focus()

                End If

            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Locks the Id box again after every search when an owner criterion is set, whatever the
        ' result was.
        If istr_Criterion_Owner.Trim.Length > 0 Then

            Txt_Id.Enabled = False

        End If

        ibln_control_search = True

    End Sub

#End Region

End Class
