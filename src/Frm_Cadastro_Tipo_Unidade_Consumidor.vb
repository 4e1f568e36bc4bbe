' A record-maintenance form for one table: it takes the table name from the form's own name, reads
' through a matching "vw_" view when one exists, and sends toolbar buttons and keyboard shortcuts
' to shared save, exclude, search, print, audit and default-record helpers. Control runs from the
' constructor (table and view names, caller parameters, search field list) to Load (owner
' placement, button rules, optional first lookup by Id), and all navigation and Id entry then go
' through Localizar. ibln_control_search is shared state: key handlers and Localizar clear it
' while they work so the focus handlers don't start lookups of their own, then set it back to
' True. idbl_Ctrl_Ids holds the Id last loaded or seen on entering Txt_Id, so leaving the Id box
' with an unchanged value does not query again.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Tipo_Unidade_Consumidor
    '---------------------------------------------------------------------------------------------------------------------------------------------
    ' Declaração de variáveis da Classe
    '---------------------------------------------------------------------------------------------------------------------------------------------
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded, or seen when Txt_Id got focus; Load opens it when the caller
    ''' passed one, and Txt_Id_LostFocus compares against it to skip a repeat search.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the Txt_Id and other field focus handlers return without acting; Localizar and
    ''' the KeyDown handler set it False while they work and True again at the end.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that is called with this form as argument when the form
    ''' closes; empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in back-quotes, for example "`abc`", used for save, exclude, print, audit
    ''' and default-record calls.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' "`vw_&lt;table&gt;`" when that view exists, otherwise empty; reads prefer the view over the
    ''' table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled by Initialize_Controls in the constructor and passed to every search.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    '--------------------------------------------------------------------------------------------------------------------------------------------
    ' Construtores e Destrutores
    '---------------------------------------------------------------------------------------------------------------------------------------------
    Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        InitializeComponent()

        'Inicialização da Tabela e View Relacionada
        istr_Table_Name = "`" + Mod_Head.Normalize_Table_Name(Me.Name) + "`"
        ' Quotes are stripped before the prefix is added, so table `abc` gives `vw_abc` and not
        ' `vw_`abc``.
        istr_View_Name = "`vw_" + istr_Table_Name.Replace("`", "") + "`"
        ' An empty view name is what Initialize_Controls and Localizar check to fall back to the
        ' table.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        ' Caller parameters are optional; Nothing keeps the defaults: no close callback, no owner
        ' criterion and no first record to open.
        If Not IsNothing(Parameters_Forms) Then
            ' Null strings become empty here so the later .Trim calls on these fields never meet
            ' Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is kept; Load then opens that record through Localizar with the
            ' broad navigation mode.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The field list is loaded before the constructor returns, so Load finds it ready.
        Initialize_Controls()
    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------------------
    ' Métodos e Funções Private da Classe
    '---------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub Initialize_Controls()

        ' Field list is built from the view when it exists, else from the table, with back-quotes
        ' removed; for example "`vw_abc`" is passed as "vw_abc". Localizar hands this list to
        ' every search.
        Me.ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------------------
    ' Eventos de Formulário
    '---------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub Frm_Cadastro_Tipo_Unidade_Consumidor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The owner's icon is copied; when the owner's name contains the list-form prefix, this
        ' form is centred on it and then moved 30 pixels down.
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If

        'Aplicar permissões de botões no formulário
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' With no owner criterion the toolbar gets the default button rules, using the exclude
            ' button's caption as the action.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            ' With an owner criterion the user cannot type another Id; Localizar applies the same
            ' lock again after every search.
            Txt_Id.Enabled = False
        End If

        ' Without a positive Id from the caller the form opens empty.
        If Not idbl_Ctrl_Ids > 0 Then
            Exit Sub
        End If
        Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
    End Sub

    ''' <summary>
    ''' Brings the owner forward and disposes this instance, so it cannot be shown again after
    ''' closing.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Unidade_Consumidor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Unidade_Consumidor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' FormClosing runs before FormClosed, so the owner's method runs while this form is still
        ' intact; that method must exist on the owner and take this form as its only argument, or
        ' CallByName throws.
        If Not Me.Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub

    ''' <summary>
    ''' Ctrl with an arrow key navigates records and Ctrl+F3 opens the search; each button is
    ''' clicked only if enabled, so a disabled navigation button makes its key do nothing.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Unidade_Consumidor_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        'Verificar se há acionamento de teclas 
        If e.Control Then
            ' Ctrl combined with Alt or Shift is ignored.
            If e.Alt Or e.Shift Then Exit Sub

            Select Case e.KeyCode

                ' Up maps to first, Left to previous, Right to next and Down to last.
                Case Keys.Up 'First
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                Case Keys.Left 'Previous
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                Case Keys.Right 'Next
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                Case Keys.Down 'End
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                Case Keys.F3 'Search
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            End Select

        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Unidade_Consumidor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        'Verificar se há acionamento de teclas 
        If e.Control Then
            ' Cleared so focus moves caused by the clicked buttons don't start Txt_Id lookups; set
            ' back to True after the Select.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action, while C, D, G, H, M and O reach
                ' no code and their key press is not suppressed.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N 'New
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S 'Save
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E 'Exclude
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L 'Search
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I 'Print
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P 'Default
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F and Escape share one rule: if the close button is disabled the key acts
                ' as New (when that button is available), otherwise it closes the form.
                Case Keys.F 'Close
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C 'Cancel
                Case Keys.D 'Delete
                Case Keys.G 'Search Auto
                Case Keys.H 'Help
                Case Keys.M 'Minimize
                Case Keys.O
            End Select

            ibln_control_search = True
        Else
            ' Without Ctrl, any press with Alt or Shift is ignored.
            If e.Alt Or e.Shift Then Exit Sub

            ibln_control_search = False
            Select Case e.KeyCode

                Case Keys.F2 'New 
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.F3 'Auto Search
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                ' F5, F11 and F12 are swallowed with no action; F4 and F9 reach no code.
                Case Keys.F5 'Cancel
                    e.SuppressKeyPress = True
                Case Keys.F6 'Save
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F7 'Print
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.F8 'Delete
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.F10 'Default
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F11
                    e.SuppressKeyPress = True
                Case Keys.F12
                    e.SuppressKeyPress = True
                Case Keys.Escape ' Close
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' Enter moves focus like Tab; the flag is set True first so the LostFocus and
                ' GotFocus handlers of the two controls run their lookups and formatting.
                Case Keys.Enter
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    'reintegrar o evento LostFocus e GotFocus
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.F4
                Case Keys.F9
            End Select
            ibln_control_search = True
        End If
    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------------------
    ' Eventos dos Objetos de Ferramentas e Botões de Ação - Rotinas Locais
    '---------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        ' Closing runs the owner callback in FormClosing and then the disposal in FormClosed.
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The clicked button's caption, lowercased and without the "&" mnemonic, decides focus:
        ' when it equals the new-record constant focus goes to Txt_Id, otherwise to Txt_Sigla.
        If (sender.Text.ToString.ToLower.Replace("&", "")) <> Clas_Objetos.CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
            Exit Sub
        End If

        If Txt_Id.Enabled Then Txt_Id.Focus()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim ilng_Save As Integer = -1
        ' A non-numeric Id, for example an empty box, is saved as Id 0.
        Dim idbl_Tsb_Sdi As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' Return codes: 1 refreshes the buttons, 2 means the record is deactivated and offers
        ' reactivation; any other value leaves the toolbar as it is.
        ilng_Save = Mod_Query.Save(Me, istr_Table_Name, idbl_Tsb_Sdi, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If ilng_Save = 1 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf ilng_Save = 2 Then
            ' The second button (No) is the default, so pressing Enter declines reactivation.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question, System.Windows.Forms.MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, idbl_Tsb_Sdi, "", "") Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The Id is parsed the same way as in save; the buttons are reset only when the exclude
        ' call returns True.
        If Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves search and the four navigation buttons; the lowercased button Name is
    ''' matched against constants to choose the branch, so renaming a button changes which branch
    ''' runs.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim str_Flow As String = sender.Name.ToString.ToLower

        'Ativar fluxo de rotinas específicas
        If str_Flow.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then

            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        Else
            If str_Flow.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
                ' When Txt_Id is not numeric, next starts from 0 and previous from 1; first and
                ' last pass 0 and rely only on the navigation type.
                Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
            ElseIf str_Flow.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
                Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
            ElseIf str_Flow.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
                Localizar(0, Clas_Objetos.CO_Navigate_First)
            ElseIf str_Flow.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
                Localizar(0, Clas_Objetos.CO_Navigate_Last)
            End If
        End If
        str_Flow = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints using the table name.
        mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a positive numeric Id is marked as default; "", "0" or "abc" do nothing.
        If Not IsNumeric(Txt_Id.Text) Then Exit Sub
        If Convert.ToDouble(Txt_Id.Text) <= 0 Then Exit Sub
        Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------------------
    ' Eventos dos Objetos específicos
    '---------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for the current Id, or 0 when the box is not numeric.
        Mod_Head.Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
    End Sub

    ''' <summary>
    ''' Loads a newly typed positive Id: with 5 noted on entry, typing 7 calls Localizar(7), while
    ''' leaving 5 in place does nothing. A blank box becomes "0"; other non-numeric text is left as
    ''' typed.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If Not ibln_control_search Then Exit Sub

        If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
            If idbl_Ctrl_Ids = Convert.ToDouble(sender.text) Then Exit Sub
            Localizar(Convert.ToDouble(sender.Text))
        Else
            If sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If Not ibln_control_search Then Exit Sub

        sender.SelectAll()
        ' Notes the Id on entry so LostFocus can tell whether it changed.
        idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside Txt_Id clicks search directly without checking the button's Enabled or Visible
        ' state, unlike the form-level F3.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Entering the description or sigla box selects its whole text.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If Not ibln_control_search Then Exit Sub

        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is reformatted on leaving; Txt_Sigla is not in the Handles list.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If Not ibln_control_search Then Exit Sub

        sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------------------
    ' Métodos e funções Public da Classe
    '---------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim ilng_Ret As Integer = -1
        ' Cleared so focus changes made here, such as Txt_Id.Focus, don't fire the focus handlers
        ' and start another search.
        ibln_control_search = False

        'Prepara a estrutura de Query da rotina de Pesquisa
        ilng_Ret = Mod_Query.Search(Me, Me.ICtrl_Fields_Control_Search,
                                    IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name),
                                    Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A negative result skips all updates; 1 means a record was loaded and its Id is
        ' remembered, 0 means none was found.
        If ilng_Ret > -1 Then
            If ilng_Ret = 1 Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf ilng_Ret = 0 Then
                If Txt_Id.Enabled Then
                    ' Only an enabled Id box is reset to "0" and focused; idbl_Ctrl_Ids keeps its
                    ' earlier value, so leaving the box again with an Id different from it loads
                    ' that Id.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            ' Buttons are reset with the search button's caption after both found and not-found
            ' results.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Locks Id entry again whenever an owner criterion is present, whatever the search
        ' returned.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ' Focus handlers act again from here on.
        ibln_control_search = True
    End Sub

End Class
