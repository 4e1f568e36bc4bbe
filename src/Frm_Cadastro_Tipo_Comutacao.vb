' Code-behind for a Windows Forms registration screen that edits one record at a time in a table
' whose name comes from passing the form's own Name through Normalize_Table_Name, reading through
' a "vw_" view when one exists. The constructor resolves the table and view names, collects the
' field-bound controls, and can load a record by Id. Toolbar clicks and keyboard shortcuts go to
' shared helpers (Save, Exclude, Search, Search_Table_Dinamic), and most of these paths then reset
' the toolbar through Rule_Button_Registration_Default. The ibln_control_search flag is shared
' state that mutes the focus handlers while shortcuts or record loads run. On closing, the owner
' form is notified through a method name supplied at construction.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sys
Imports Falcon_Dic.Mod_Enumeradores
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_STR
Imports Falcon_Sup.Mod_Math_Statistic
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Clas_Arquivos
Imports Falcon_Sup.Mod_Array
Imports Falcon_Sup.Mod_Colors
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Rel
Imports Falcon_Sup.CLas_South
Imports System.Threading
Imports System
Imports System.Data.Odbc
Imports System.Math
Imports System.Array
Imports System.String
Imports ADODB
Imports Falcon_Sup

Partial Public Class Frm_Cadastro_Tipo_Comutacao
    ''' <summary>
    ''' When non-empty, this is passed to the search helpers and toolbar rules, and it keeps Txt_Id
    ''' disabled so the Id cannot be retyped.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Baseline Id, taken from the last loaded record or from Txt_Id when it gains focus;
    ''' Txt_Id_LostFocus compares against it so retyping the same Id does not reload.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Set to False while key handlers and Localizar run, so focus changes they cause do not start
    ''' searches, select text or reformat fields; each of those paths sets it back to True
    ''' afterwards.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, invoked by CallByName with this form as its only
    ''' argument when the form is closing.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Quoted with backticks; strip them with Replace where a helper needs the bare name.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Left empty when the view does not exist, and every reader then falls back to
    ''' istr_Table_Name.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled once by Initialize_Controls and handed to Search in Localizar, so it must be set
    ''' before any record is loaded.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#Region "Construtor"
    ''' <summary>
    ''' InitializeComponent runs first so the controls exist before Initialize_Controls and
    ''' Localizar touch them.
    ''' </summary>
    Public Sub New(Optional Method_Exclude_Form_List As String = "", Optional Id As Double = 0, Optional Criterion_Owner As String = "")
        InitializeComponent()

        Me.istr_Method_Exclude_Form_List = Method_Exclude_Form_List
        Me.istr_Criterion_Owner = Criterion_Owner
        ' Example: if Normalize_Table_Name returns "abc", the table becomes "`abc`" and the view
        ' "`vw_abc`".
        Me.istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        Me.istr_View_Name = "`vw_" & Me.istr_Table_Name.Replace("`", "") & "`"
        ' The view name is kept only when Valid_Table_Exists confirms it; otherwise reads go to
        ' the table.
        If Not Valid_Table_Exists(Me.istr_View_Name, "") Then
            Me.istr_View_Name = String.Empty
        End If

        '# INICIALIZAÇÃO DAS PESQUISAS COM CONTROLE DE PESQUISA SELECIONADA (na thread da tela, antes da pesquisa)
        Initialize_Controls()

        '# Verificação do Id do registro a ser carregado no form
        If Id > 0 Then
            ' Setting the baseline before loading means a later LostFocus on Txt_Id with the same
            ' Id does not trigger a second load.
            Me.idbl_Ctrl_Ids = Id
            Me.Localizar(Id, CO_Navigate_Broad)
            ' Applies the owner-criterion toolbar rules only when a record is opened by Id at
            ' construction.
            Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
        End If

    End Sub
#End Region

#Region "METODOS"
    Private Sub Initialize_Controls()
        ' Uses the view when it exists, otherwise the table, with backticks stripped in both
        ' cases. IIf evaluates both branches, which is harmless here.
        Me.ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
    ''' <summary>
    ''' Takes the owner's icon and, for owners whose name matches the list prefix, centres the form
    ''' over the owner and moves it 30 pixels down. Without an owner criterion the toolbar gets its
    ''' default state; with one, the Id box is locked.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Comutacao_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
            ' The owner name is uppercased before the check, so the match only works if
            ' CO_Form_List_Prefix is uppercase.
            If UCase(Microsoft.VisualBasic.Trim(Me.Owner.Name)).Contains(CO_Form_List_Prefix) = True Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Runs after FormClosing, so the owner has already been notified by the time it is brought to
    ''' the front.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Comutacao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Me.Owner IsNot Nothing Then
            Me.Owner.BringToFront()
        End If
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Lets the owner react to this form closing by passing the form instance to the configured
    ''' method. Nothing happens when there is no owner or no method name.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Comutacao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.Owner IsNot Nothing Then
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, New Object() {Me})
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ctrl plus an arrow key navigates to the first, previous, next or last record, and Ctrl+F3
    ''' opens the search. Each shortcut fires only when its button is enabled, and Alt or Shift
    ''' cancels all of them.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Comutacao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.Control = True Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ctrl shortcuts mirror the toolbar buttons; function keys without modifiers cover the same
    ''' actions. The search flag is cleared for the duration, so buttons clicked from here do not
    ''' set off the Txt_Id focus handlers.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Comutacao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then
            Me.ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed without any action, while C, D, G, H, M and O
                ' are matched but neither suppressed nor acted on.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' When the close button is disabled, Ctrl+F acts as New (if New is available);
                    ' otherwise it closes the form.
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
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
            ' Plain function keys are handled only when neither Alt nor Shift is held; F5, F11 and
            ' F12 are swallowed, and F4 and F9 do nothing.
            If e.Alt = False AndAlso e.Shift = False Then
                Me.ibln_control_search = False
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
                    ' Escape follows the same rule as Ctrl+F: New when close is disabled, close
                    ' otherwise.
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
                        ' The flag is restored before moving focus so that leaving Txt_Id with
                        ' Enter still runs its lookup in Txt_Id_LostFocus.
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                End Select
                Me.ibln_control_search = True
            End If

        End If
    End Sub
#End Region

#Region "INTERFACE"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Applies the New rules, then reads the button's caption to choose focus: the Id box when the
    ''' caption equals CO_Rule_New, the Sigla box otherwise.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is compared in lowercase with any "&" accelerator removed.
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
    ''' <summary>
    ''' Saves the form's fields under the current Id, using 0 when the Id box is not numeric. A
    ''' status of 1 resets the toolbar; a status of 2 offers to reactivate the record, with No as
    ''' the default answer. Any other status leaves the form as it is.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim iint_status As Integer = -1

        Dim idbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0))
        iint_status = Save(Me, Me.istr_Table_Name, idbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If iint_status = 1 Then '# INSERT EFETUADO
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_status = 2 Then '# REGISTRO DESATIVADO
            If MessageBox.Show("Este registro está desativado." & vbNewLine &
                                "Deseja reativar este registro?",
                                                        Default_MessageBox_System, MessageBoxButtons.YesNo,
                                MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                ' The toolbar is reset only if reactivation succeeds; if the user declines,
                ' nothing changes.
                If Save_Reactivate(New String() {Me.istr_Table_Name}, idbl_Id, "", "") = True Then
                    Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                    '#Registro Reativado com sucesso!
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Deletes by the current Id, or 0 when it is not numeric, and resets the toolbar only when
        ' Exclude reports success.
        If Exclude(Me, Me.istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)), "", "", True) = True Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub
    ''' <summary>
    ''' Shared handler for the search and navigation buttons. The action is chosen by whether the
    ''' lowercased button name contains each marker, checked in order, so the search marker wins if
    ''' a name contains more than one.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles _
        Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
        Tsp_Barra_Opcoes_Tsb_Anterior.Click,
        Tsp_Barra_Opcoes_Tsb_Proximo.Click,
        Tsp_Barra_Opcoes_Tsb_Ultimo.Click,
        Tsp_Barra_Opcoes_Tsb_Localizar.Click
        Dim istr_button_name As String = sender.Name.ToString.ToLower
        If istr_button_name.Contains(CO_Btn_Manager_Search) Then '# Localizar
            Search_Table_Dinamic(Me, CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf istr_button_name.Contains(CO_Btn_Manager_Next) Then 'Próximo
            ' Next starts from the current Id, or from 0 when the box is not numeric.
            Me.Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf istr_button_name.Contains(CO_Btn_Manager_Previous) Then 'Anterior
            ' Previous falls back to 1 instead of 0; for example, with an empty Id box,
            ' Localizar(1, CO_Navigate_Previous) is called.
            Me.Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf istr_button_name.Contains(CO_Btn_Manager_First) Then 'Primeiro
            ' First and Last ignore the Id and pass 0.
            Me.Localizar(0, CO_Navigate_First)
        ElseIf istr_button_name.Contains(CO_Btn_Manager_Last) Then 'Último
            Me.Localizar(0, CO_Navigate_Last)
        End If
        istr_button_name = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints using this form and the quoted table name.
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name, 1)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Marks the record as default only for a numeric Id greater than zero; 0 and blank Ids do
        ' nothing.
        If IsNumeric(Me.Txt_Id.Text) = True Then
            If Convert.ToDouble(Me.Txt_Id.Text) > 0 Then
                Call Set_Default_Registry(Me.istr_Table_Name, Convert.ToDouble(Me.Txt_Id.Text), "", "")
            End If
        End If
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for the current Id, using 0 when the box is not numeric.
        Call Visualize_Audit(Me, Me.istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)), "")
    End Sub
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        ' Loads a record only for a positive Id that differs from the focus-time baseline. For
        ' example, if the box held 5 on entry and still holds 5, nothing loads; if it holds 7,
        ' Localizar(7) runs. A blank box becomes "0", and non-numeric text is left as typed.
        If Me.ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not Me.idbl_Ctrl_Ids = Convert.ToDouble(sender.text) Then
                    Call Me.Localizar(Convert.ToDouble(sender.Text))
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        ' Records the Id present on entry as the baseline for the LostFocus comparison, using 0
        ' when the box is not numeric.
        If Me.ibln_control_search = True Then
            sender.SelectAll()
            Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Key filtering is left to Integer_Only, with NullChar as its second argument.
        Call Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 here clicks the search button without checking whether it is enabled or visible,
        ' unlike the form-level shortcuts.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        ' Selects the whole text on entry, except while a load or shortcut has the flag cleared.
        If Me.ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If Me.ibln_control_search = True Then
            ' Only Txt_Descricao is reformatted, through Get_First_ToUpper, when focus leaves it.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    ''' <summary>
    ''' Loads a record into the bound controls by Id and navigation type. The search flag stays
    ''' cleared throughout, so the focus changes caused by filling fields or by Txt_Id.Focus do not
    ''' re-enter Txt_Id_LostFocus.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim iint_result As Integer = -1
        Me.ibln_control_search = False

        ' Reads from the view when it exists, otherwise from the table. The name is passed with
        ' its backticks, unlike in Initialize_Controls.
        iint_result = Search(Me, Me.ICtrl_Fields_Control_Search, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name), Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of 1 means a record was found and the baseline is updated; 0 means none was
        ' found and the Id box is reset to "0". Negative results skip the toolbar reset.
        If iint_result > -1 Then
            If iint_result = 1 Then
                Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf iint_result = 0 Then
                'Registro não encontrado / sem resultado "EOF"
                If Me.Txt_Id.Enabled = True Then
                    Me.Txt_Id.Text = "0"
                    Me.Txt_Id.Focus()
                End If
            End If
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' With an owner criterion, the Id box is disabled again after every load, whatever the
        ' result.
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then
            Me.Txt_Id.Enabled = False
        End If

        Me.ibln_control_search = True
    End Sub

#End Region

End Class
