' A Windows Forms registration screen for a single table, whose name is built from the form's own
' name and wrapped in backticks. A matching "vw_" view is used for reading records when it exists,
' while saving, deleting, printing, defaults and audit always go to the table. The constructor
' takes optional call parameters (owner criterion, an id, a callback method name), and Load fills
' the image combo and, for a passed id, fetches that record through Localizar. Toolbar buttons and
' keyboard shortcuts feed into the shared Falcon helpers. The flag ibln_control_search is the
' shared state: it is cleared while searches or shortcuts run, so focus and draw handlers do not
' start nested lookups.
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sys
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Situacao_Ponto_Notavel
    ''' <summary>
    ''' Owner criterion received from the caller; when non-empty it is passed to every search and
    ''' Txt_Id is kept disabled.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id last loaded, or the id present when Txt_Id got focus; Txt_Id_LostFocus compares against
    ''' it to skip searching the same id again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the focus and draw handlers; set False while Localizar or a shortcut runs and back
    ''' to True afterwards, so programmatic focus and text changes do not fire further searches.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that is invoked by name, with this form as its argument,
    ''' when the form is closing.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name in backticks, derived from Me.Name through Normalize_Table_Name.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted view name, or empty when no such view exists; every read-side call tests its
    ''' trimmed length to choose view or table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls tied to columns, collected once in Initialize_Controls and handed to Search to be
    ''' filled.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#Region "Construtor"
    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        MyBase.New()
        'Esta chamada é exigida pelo designer.
        InitializeComponent()
        'Adicione qualquer inicialização após a chamada InitializeComponent().
        istr_Table_Name = String.Concat("`", Mod_Head.Normalize_Table_Name(Me.Name), "`")
        ' Backticks are stripped before adding the prefix, so a table `abc` gives the view name
        ' `vw_abc`.
        istr_View_Name = String.Concat("`vw_", istr_Table_Name.Replace("`", ""), "`")
        ' Clearing the name makes Initialize_Controls and Localizar fall back to the table.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If
        'Variável para validar se existe parâmetro para abertura do form. Por exemplo: Se um determinado form chamou o outro e passando parâmetro
        'para que o outro já abra na tela que está sendo pesquisado o registro, então este informação será utilizado para carregar os campos e não será necessário executr carregamento padrão.
        If (Not IsNothing(Parameters_Forms)) Then
            ' Nothing becomes an empty string here, so the later .Trim calls on these fields
            ' cannot fail on a null reference.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            'Carregando Ids quando recebido
            If (Parameters_Forms.Id > 0) Then
                ' Only positive ids are stored; Load checks idbl_Ctrl_Ids > 0 to decide whether to
                ' fetch the record at startup.
                idbl_Ctrl_Ids = Parameters_Forms.Id
                ' The toolbar is adjusted for the owner criterion only when an id was passed as
                ' well.
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        'Método que carrega as variáveis de controles
        Initialize_Controls()
    End Sub
    ''' <summary>
    ''' Uses the bare view name when one was found, otherwise the bare table name, so it must run
    ''' after the constructor has resolved both names.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
#End Region
#Region "Form"
    Private Sub Frm_Cadastro_Situacao_Ponto_Notavel_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Icon copying and centring happen only when the form was opened with an owner.
        If (Not Me.Owner Is Nothing) Then
            Me.Icon = Me.Owner.Icon 'Carregando o ícone do formulário principal: Falcon.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then 'Verifica o nome está dentro do padrão do sistema para ser considerando "form_list" igual na formação de su nome.
                Center_Form_By_Owner(Me, Me.Owner)
                ' After centring on a list-type owner, the form is moved 30 pixels lower.
                Me.Top += 30
            End If
        End If
        If (istr_Criterion_Owner.Trim.Length = 0) Then 'Tem que validar a existencia de criterion_owner para evitar que duas rotinas sejam executadas ao mesmo tempo.
            ' Without a criterion the toolbar is put in the state it has after a deletion; with
            ' one, the id field is disabled instead.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If
        'Carregando imagem no combobox.
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")
        'Carregando dados quando é chamado algum id.
        If (idbl_Ctrl_Ids > 0) Then
            ' A caller-supplied id is located with the broad navigation type rather than next or
            ' previous.
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub
    Private Sub Frm_Cadastro_Situacao_Ponto_Notavel_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The owner is brought forward before this form disposes itself.
        If (Not Me.Owner Is Nothing) Then
            Me.Owner.BringToFront()
        End If
        'Descangando os objetos da memória.
        MyBase.Dispose()
    End Sub
    Private Sub Frm_Cadastro_Situacao_Ponto_Notavel_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If (Not Me.Owner Is Nothing) AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            ' Late-bound call; if the owner has no public method of this name, CallByName throws
            ' at run time.
            CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub
    ''' <summary>
    ''' Ctrl+arrows navigate records and Ctrl+F3 searches, only when Alt and Shift are both up; the
    ''' key is suppressed even if the matching button is disabled and nothing is clicked.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Ponto_Notavel_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp
        If (e.Control = True) Then
            If (e.Alt = False And e.Shift = False) Then
                Select Case e.KeyCode
                    Case Keys.Up : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub
    Private Sub Frm_Cadastro_Situacao_Ponto_Notavel_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If (e.Control = True) Then
            ' Clicks raised below can move focus; clearing the flag stops Txt_Id's focus handlers
            ' from searching meanwhile, and it is set True again once the Select ends.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are only swallowed; C, D, G, H, M and O fall through with no
                ' action and are not suppressed.
                Case Keys.A : e.SuppressKeyPress = True
                Case Keys.N : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B : e.SuppressKeyPress = True
                Case Keys.P : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' While the close button is disabled, Ctrl+F (and Escape below) acts as the
                    ' new-record button; otherwise it closes the form.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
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
        ElseIf (e.Alt = False And e.Shift = False) Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.F2 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.F3 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.F5 : e.SuppressKeyPress = True
                Case Keys.F6 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F7 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.F8 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.F10 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F11 : e.SuppressKeyPress = True
                Case Keys.F12 : e.SuppressKeyPress = True
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' The flag is set True before moving focus, because SelectNextControl raises
                ' Txt_Id.LostFocus right away and that handler must be allowed to search the typed
                ' id.
                Case Keys.Enter : ibln_control_search = True : e.SuppressKeyPress = True : Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.F4
                Case Keys.F9
            End Select
            ibln_control_search = True
        End If
    End Sub
#End Region
#Region "Barra Botões"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The toolbar reset runs first, then focus moves according to the sender's text compared
        ' with CO_Rule_New after lowercasing and removing "&".
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)
        'Controle para mover o cursor para o campo determinado de acordo com o estado do registro: se é um novo registro ou se está abrindo um registro. No caso de abrir novo registro, mover para o nome.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If
        ' The image combo is filled again after each reset.
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim inte_result As Integer = -1
        ' Non-numeric text gives 0: "" becomes 0, "12" becomes 12.
        Dim idbl_Id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) 'Novo Id para Gravação
        ' The image list and the name CO_ImageList_Image_Situation are matched by array position.
        inte_result = Save(Me, istr_Table_Name, idbl_Id, False, New ImageList() {Igl_Sinaleira}, New String() {CO_ImageList_Image_Situation}, Nothing, Nothing, "", "", True)
        If inte_result = 1 Then 'Novo registro, inserido com sucesso
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf inte_result = 2 Then
            If MessageBox.Show(String.Concat("Este registro está desativado.", vbNewLine, "Deseja reativar este registro?"), Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate(New String() {istr_Table_Name}, idbl_Id, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude reports success.
        If Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons and picks the action by a substring of the clicked
        ' button's name; the tests run in order, so the first matching marker wins.
        Dim str_Button_Name As String = sender.Name.ToString.ToLower
        If str_Button_Name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Next) Then
            ' A non-numeric id moves next from 0, while the previous button below starts from 1
            ' instead.
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Previous) Then
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_First) Then
            ' First and last ignore the id and send 0.
            Localizar(0, CO_Navigate_First)
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        str_Button_Name = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name, 1)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' A default is set only for a numeric, positive id.
        If IsNumeric(Txt_Id.Text) AndAlso CDbl(Txt_Id.Text) > 0 Then
            Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
        End If
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit for the current id, or for 0 when the
        ' field is not numeric.
        Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
    End Sub
#End Region
#Region "Fields - Special"
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.LostFocus
        If (ibln_control_search) Then
            ' Example: focus entered with 5 and the text is still 5, so no search runs; with 7 the
            ' form calls Localizar(7, "").
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then 'localizar somente quando conteúdo diferente de 0
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then Localizar(CDbl(sender.Text), "")
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.GotFocus
        If (ibln_control_search) Then
            sender.SelectAll()
            ' The id present on entry is recorded so LostFocus can tell whether it changed.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Integer_Only receives every key typed in the id field.
        Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Txt_Id.KeyDown
        Select Case e.KeyCode
            ' Unlike the form-level F3, this clicks the search button without checking that it is
            ' enabled or visible.
            Case Keys.F3 : e.SuppressKeyPress = True : Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End Select
    End Sub
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles _
    Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If (ibln_control_search) Then
            sender.SelectAll()
        End If
    End Sub
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles _
    Txt_Descricao.LostFocus
        If (ibln_control_search) Then
            ' Only Txt_Descricao is reformatted by Get_First_ToUpper on leaving; Txt_Sigla gets
            ' select-all only.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
    Private Sub Cbx_Imagem_Key_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        If (ibln_control_search) Then
            ' Custom drawing with the signal images is skipped while the flag is False.
            ComboBox_DrawItem(sender, e, Igl_Sinaleira)
        End If
    End Sub
#End Region
#Region "Rotinas"
    ''' <summary>
    ''' Reads from the view when present, otherwise from the table, filling
    ''' ICtrl_Fields_Control_Search. A result of 1 stores the shown id, 0 puts 0 in an editable id
    ''' field and focuses it, and -1 leaves the toolbar unchanged.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional Navigate_Type As String = "")
        Dim inte_result As Integer = -1
        ibln_control_search = False
        inte_result = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If inte_result > -1 Then
            If inte_result = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf inte_result = 0 Then
                If (Txt_Id.Enabled) Then
                    ' The integer 0 is converted implicitly to the text "0".
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Whatever state the toolbar rule leaves, an owner criterion keeps the id field disabled
        ' after each search.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ' The flag is restored only at the end, after the toolbar and id field are settled.
        ibln_control_search = True
    End Sub
#End Region
End Class
