' A Windows Forms registration screen for one table. The table name comes from the form's own
' name, and reads use a "vw_" view instead when one exists. A toolbar drives new, save, delete,
' search, navigation, print, default-marking and audit through shared helpers, and Ctrl and
' function-key shortcuts mirror those buttons. Localizar loads a record into the controls mapped
' at construction and resets the toolbar. The Id box calls Localizar on focus loss when the typed
' id differs from the one remembered on focus. ibln_control_search is cleared while loads and
' shortcuts run, so the focus changes they cause don't start searches or reformat text.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Pesquisa

Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table

Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Tipo_Eq_Compensador_Reativo
    'Sessão de Variáveis do formulário
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id last loaded, or remembered when the Id box got focus; Txt_Id_LostFocus compares against
    ''' it to avoid reloading the same record. A positive id passed in by the caller is also stored
    ''' here so Load can open that record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the Id focus handlers and the description reformatting do nothing; Localizar and
    ''' the KeyDown handler clear it for their duration and set it back to True.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner that FormClosing invokes by name, passing this form; empty means
    ''' no callback.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted table name; saves, deletes, prints, audits and the search dialog always use
    ''' it.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted view name, or empty when the view doesn't exist; field mapping and Localizar
    ''' read from it when it is set.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to source fields, filled once by Initialize_Controls and handed to every
    ''' Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    ''' <summary>
    ''' With no parameters the form opens with no owner criterion, no close callback and no record
    ''' preloaded.
    ''' </summary>
    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        ' Essa chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        'Obtendo Nome da tabela com o método do Nome do formulário
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before prefixing, so a table name `x` gives the view name `vw_x`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' An empty view name is the marker for "no view"; later reads test Trim.Length = 0 to fall
        ' back to the table.
        If Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        If IsNothing(Parameters_Forms) = False Then
            ' Nothing is turned into an empty string so the later Trim calls on these fields can't
            ' fail on a null.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id is kept for preloading; the toolbar is set up with the owner
            ' criterion only in that case.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Iniciando Inicialização de controles do formulário
        ' The mapping runs on the UI thread, so the field list is ready before Load or any search
        ' uses it.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' The helper takes a bare name, so backticks are removed from whichever source is used,
        ' the view or else the table.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    ''' <summary>
    ''' The icon is taken from the owner, and owners whose name contains the list-form prefix get
    ''' this form centred over them.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Eq_Compensador_Reativo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If IsNothing(Owner) = False Then
            Me.Icon = Owner.Icon

            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)

                ' Shifts the centred form 30 pixels down from the owner's centre.
                Me.Top += 30
            End If
        End If

        ' With no owner criterion the toolbar gets the same state the delete action leaves; with a
        ' criterion the Id box is locked so no other record can be typed in.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Broad navigation is used for the caller-supplied id.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Eq_Compensador_Reativo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If IsNothing(Owner) = False Then
            Owner.BringToFront()
        End If

        ' Disposes the form right after it closes, so it can't be shown again afterwards.
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Eq_Compensador_Reativo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If IsNothing(Owner) = False Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Runs while the form is closing, before it is disposed, so the owner receives a
                ' live reference to this form.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    'Sessão KeyUp - Soltar Tecla
    Private Sub Frm_Cadastro_Tipo_Eq_Compensador_Reativo_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Ctrl plus an arrow or F3, with neither Alt nor Shift, clicks the matching navigation or
        ' search button, and only when that button is enabled.
        If e.Control = True Then
            If e.Alt = False AndAlso e.Shift = False Then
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
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Else
                End Select
            End If
        End If
    End Sub

    'Sessão KeyDown - Todas as teclas
    Private Sub Frm_Cadastro_Tipo_Eq_Compensador_Reativo_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then
            ' Cleared so focus changes caused by the clicked buttons don't fire the Id lookup;
            ' restored after the Select.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed without an action, and C, D, G, H, M and O pass
                ' through untouched.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' When Close is disabled, Ctrl+F falls back to New; otherwise it closes the
                    ' form. Escape below does the same.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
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
                Case Else
            End Select
            ibln_control_search = True
        Else
            ' Plain function keys: F2 new, F3 find, F6 save, F7 print, F8 delete and F10 default,
            ' each only when its button is enabled and visible. F5, F11 and F12 are swallowed; F4
            ' and F9 pass through.
            If e.Alt = False AndAlso e.Shift = False Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Keys.F4
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F9
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' Set back to True before focus moves, so leaving the Id box with Enter
                        ' still runs its lookup in Txt_Id_LostFocus.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(ActiveControl, True, True, True, False)
                    Case Else
                        'Não faz Nada
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The button caption is lowercased and its mnemonic ampersand removed before comparing;
        ' when it matches CO_Rule_New focus goes to Id, otherwise to Sigla, in each case only if
        ' that box is enabled.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled = True Then
                Txt_Id.Focus()
            End If
        Else
            If Txt_Sigla.Enabled = True Then
                Txt_Sigla.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_Save As Integer = -1
        Dim ldbl_ID As Double = 0

        ' A non-numeric Id is saved as 0.
        ldbl_ID = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        lint_Save = Save(Me, istr_Table_Name, ldbl_ID, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' A result of 1 resets the toolbar. A result of 2 asks whether to reactivate, with No as
        ' the default button. Any other result leaves the form as it is.
        If lint_Save = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_Save = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                If Save_Reactivate({istr_Table_Name}, ldbl_ID, "", "") = True Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Non-numeric Id is sent as 0; the toolbar changes only when Exclude reports True.
        If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) = True Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves search and all four navigation buttons, dispatching by substrings of the
    ''' button name.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim lstr_Name As String = sender.Name.ToString.ToLower

        If lstr_Name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_Name.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from 0 when the Id isn't numeric.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_Previous) Then
            ' Previous starts from 1 when the Id isn't numeric, unlike Next which uses 0.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the current Id and pass 0.
            Localizar(0, CO_Navigate_First)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If

        lstr_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Marks the record as default only for a numeric Id greater than zero; otherwise nothing
        ' happens.
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit view for the current Id, or for 0 when it
        ' isn't numeric.
        Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            ' Example: the box showed 5 on focus, so idbl_Ctrl_Ids is 5; typing 7 and leaving
            ' loads record 7, while leaving with 5 loads nothing. A blank box becomes "0", and
            ' other non-numeric or non-positive text is left as typed.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then
                    Localizar(Convert.ToDouble(sender.Text))
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()

            ' Remembers the id present at focus time so LostFocus can tell whether the user
            ' changed it.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Keystrokes in the Id box go through Integer_Only.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 inside the Id box always clicks the search button, without checking whether it is
            ' enabled or visible.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search = True Then
            ' Sigla and Descricao select their whole text on focus; only Descricao is reformatted
            ' on leaving.
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then
            ' Reformatting is skipped while a record is being loaded, so values set by Localizar
            ' are kept as read.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    ''' <summary>
    ''' Loads a record by id, or by navigation from it when Navigate_Type is given; an empty type is
    ''' a direct lookup. The search flag is off for the whole call, so focus moves made while
    ''' filling controls don't call back into Localizar.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim lint_Search As Integer = -1

        ibln_control_search = False

        ' Reads from the view when one exists, else the table, restricted by the owner criterion.
        lint_Search = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 leaves the toolbar as it was. A result of 1 remembers the loaded id. A
        ' result of 0 resets the Id to 0 and focuses it when the box is editable.
        If lint_Search > -1 Then
            If lint_Search = 1 Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf lint_Search = 0 Then
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Re-locks the Id box after the toolbar reset whenever an owner criterion is active.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True
    End Sub
End Class
