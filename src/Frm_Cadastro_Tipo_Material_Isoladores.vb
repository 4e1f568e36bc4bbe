' A maintenance form for the records of one database table, whose name is derived from the form's
' own name, with an optional "vw_" view used for lookups when one exists. The constructor works
' out the table and view names, reads the caller's parameters and collects the field controls
' once. Load then may open an initial record through Localizar. Every keyboard shortcut is routed
' to a toolbar button through PerformClick, and each button calls a shared helper (Save, Exclude,
' Search, print, audit) and then lets Rule_Button_Registration_Default reset the toolbar. The
' ibln_control_search flag is shared by all handlers: it is cleared while keys are handled or
' records load, so the focus events those actions raise do not start another lookup or reformat
' text.
Imports Falcon_Dic.Clas_Forms.Call_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Partial Public Class Frm_Cadastro_Tipo_Material_Isoladores
    ''' <summary>
    ''' Owner criterion supplied by the caller. When it is non-empty, the Id box is locked in Load
    ''' and after each Localizar, and the criterion is passed to Search and Search_Table_Dinamic.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded, or of the value the Id box held on entry. LostFocus compares
    ''' against it to skip reloading the same record. A positive caller Id placed here makes Load
    ''' open that record.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Normally True. Handlers set it False while they act, so the GotFocus and LostFocus handlers
    ''' ignore focus changes caused by code rather than by the user.
    ''' </summary>
    Dim ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that closing calls through CallByName, passing this form.
    ''' An empty value means nothing is called.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks, because Search, Save, Exclude and the other helpers receive
    ''' it quoted.
    ''' </summary>
    Dim istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Quoted name of the lookup view, or empty when no such view exists.
    ''' </summary>
    Dim istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to the table or view columns, gathered once in the constructor and handed to
    ''' Search by Localizar.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search() As Windows.Forms.Control = Nothing
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()
        'Nome da tabela para o formulário
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Strips the backticks and adds the prefix, so a table `x` gives the view name `vw_x`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`" 'poderá ser criado uma view para ser apresentada no form de localização (find) baseada na tabela principal do form
        ' Clearing the name when the view is absent makes Initialize_Controls and Localizar fall
        ' back to the table itself.
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If
        'Utilizado para controlar alguma chamada externa a este form
        If Not IsNothing(Parameters_Forms) Then
            ' Missing parameter strings become empty, so the later Trim calls on these fields
            ' always have a string to work on.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            'Utilizado para controlar o ID
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is kept, and the toolbar is restricted to the owner criterion.
            ' Load later calls Localizar with this Id.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        'Alimenta os campos do form para pesquisa
        ' Runs on the UI thread so the field list is ready before Load calls Localizar.
        Initialize_Controls()
    End Sub
    Private Sub Initialize_Controls()
        ' Reads field names from the view when one was found, otherwise from the table, in both
        ' cases without backticks.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
    Private Sub Frm_Cadastro_Tipo_Material_Isoladores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form takes the owner's icon. If the owner's name contains the list prefix, the form
        ' is centred over the owner and then moved 30 pixels down.
        If Not IsNothing(Me.Owner) Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If
        ' Without an owner criterion, the toolbar gets its default state, with the Excluir caption
        ' passed as the action. With a criterion, the Id box stays locked so the record cannot be
        ' switched.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        ' The initial record passed by the caller is loaded with broad navigation.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub
    ''' <summary>
    ''' The owner is brought back to the front before this form disposes itself.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Material_Isoladores_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not IsNothing(Me.Owner) Then
            Me.Owner.BringToFront()
        End If
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Notifies the owner that this form is closing, but only when both an owner and a callback
    ''' name are present.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Material_Isoladores_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not IsNothing(Me.Owner) Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ctrl plus an arrow key (no Alt or Shift) moves first, previous, next or last, and Ctrl+F3
    ''' opens the search. Each action runs only if its button is enabled, so the shortcuts obey the
    ''' toolbar's current state.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Material_Isoladores_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up 'Vá para o 1º item da lista
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left 'Vá para o item anterior da lista
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right 'Vá para o próximo item da lista
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down 'Vá para o último item da lista
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3  'Localizar/Procurar registros
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' The flag is cleared while a shortcut runs and restored afterwards. Button actions that move
    ''' focus therefore do not trigger Id lookups or field reformatting.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Material_Isoladores_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action.
                Case Keys.A 'Selecionar Todos
                    e.SuppressKeyPress = True
                Case Keys.N 'Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L 'Localizar/Procurar registros
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I 'Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                ' Ctrl+C, D, G, H, M and O are listed but neither suppressed nor acted on, so they
                ' still reach the focused control.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
                Case Keys.P 'Cadastro Padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F 'Fechar o formulário. Como alguns formulários possuen regras no fechamento, aplica-se regras de acordo com a barra de ferramentas
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then 'Desmarcando, indica que está aberto uma atualização ou inclusão. Assim, tenta deixar o formulário limpo
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
            End Select
            ibln_control_search = True
        Else
            ' Unmodified keys only: function keys mirror the Ctrl shortcuts (F2 new, F6 save, F8
            ' delete, F10 default).
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3 'Localizar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    ' F5, F11 and F12 are swallowed with no action.
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7 'Imprimir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8 'Excluir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F10 'Cadastro Padrão
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape 'Fechar o formulário. Como alguns formulários possuen regras no fechamento, aplica-se regras de acordo com a barra de ferramentas
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then 'Desmarcando, indica que está aberto uma atualização ou inclusão. Assim, tenta deixar o formulário limpo
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is set to True before focus moves, so leaving the Id box with Enter
                    ' does run LostFocus and load the typed Id, and the next field selects its
                    ' text.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        SelectNextControl(Me.ActiveControl, True, True, True, False)
                    ' F4 and F9 are neither suppressed nor acted on.
                    Case Keys.F4
                    Case Keys.F9
                End Select
                ' Restores the flag for every unmodified key, including keys that matched no case.
                ibln_control_search = True
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The focus target depends on the sender's caption, read after the toolbar rule has run,
        ' with the accelerator "&" removed. If the caption matches the new-record rule, focus goes
        ' to the Id box; otherwise it goes to Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        Else
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim ithError As Integer = -1
        ' An empty or non-numeric Id is sent to Save as 0.
        Dim idblId As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        ' Save returns 1 on success, which resets the toolbar, or 2 for the deactivated case
        ' below. Any other result leaves the toolbar as it is.
        ithError = Save(Me, istr_Table_Name, idblId, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        If ithError = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf ithError = 2 Then 'Verificando se o registro já existe e está desativo. Estando, questiona-se sua reativação
            ' No is the default button, so pressing Enter declines the reactivation.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The table is passed as a one-element array. The toolbar resets only if the
                ' reactivation succeeds.
                If Save_Reactivate({istr_Table_Name}, idblId, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar resets only when Exclude reports success.
        If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub
    ''' <summary>
    ''' One handler serves five buttons and tells them apart by whether the lowercased control name
    ''' contains each button constant, tested in this order. Search is tested first, so a name
    ''' matching more than one constant takes the earliest branch.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim str_btn As String = sender.Name.ToString.ToLower
        If str_btn.Contains(CO_Btn_Manager_Search) Then
            ' Opens the dynamic search dialog over the table, restricted by the owner criterion.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_btn.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from the current Id, or from 0 when the text is not numeric. Previous
            ' falls back to 1 in that case. First and Last pass 0 and rely on the navigation type
            ' alone.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf str_btn.Contains(CO_Btn_Manager_Previous) Then
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf str_btn.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)
        ElseIf str_btn.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        str_btn = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints this table's records, passing the table name and 1 to the print routine.
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Marks the record as the default only for a numeric Id above zero. For example, "0" or an
        ' empty box does nothing.
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for the current Id, or for 0 when the box is not numeric.
        Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub
    Private Sub Txt_Id_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        ' Example: on entry GotFocus stored 7. If the user types 12, leaving the box calls
        ' Localizar(12); leaving 7 unchanged skips the reload. A blank box becomes "0" instead of
        ' triggering a lookup.
        If ibln_control_search Then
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
    ''' <summary>
    ''' Selects the text and records the entry value, which LostFocus then compares against.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Integer_Only receives each typed character so the Id box takes only integer input.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 in the Id box opens the search directly from this control.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Text is selected on entry only when the user moved focus, not while code is loading a
    ''' record.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Only Descricao is reformatted on exit, through Get_First_ToUpper. Sigla keeps its text as
    ''' typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
#Region "Funções e Sub Rotinas"
    ''' <summary>
    ''' Clears the flag so focus changes caused by filling the controls are ignored. It searches the
    ''' view when present, otherwise the table. A result of 1 means the record exists and its Id
    ''' becomes the new baseline; 0 means not found; -1 leaves the toolbar untouched.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim ithDefine As Integer = -1
        ibln_control_search = False
        ithDefine = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If ithDefine > -1 Then
            If ithDefine = 1 Then 'Existe
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf ithDefine = 0 Then 'Novo
                ' The Id is reset to 0 and focused, ready for a new entry.
                If Txt_Id.Enabled Then 'Estando desabilitado, o comportamento desta rotina pertence a outro programa
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Locks the Id box again after the toolbar rules have run, whenever an owner criterion is
        ' set.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ibln_control_search = True
    End Sub
#End Region
End Class
