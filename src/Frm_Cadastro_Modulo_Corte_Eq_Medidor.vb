' Edits the rows of one database table whose name is derived from the form's own name, and reads
' through a matching "vw_" view when one exists. The constructor resolves the table and view names
' and takes the owner criterion and a starting id from the optional caller parameters. It also
' builds the control array that Localizar hands to Search. Toolbar buttons and keyboard shortcuts
' both end in the same click handlers, which call shared save, delete, search, print and audit
' helpers and then reset the toolbar through Rule_Button_Registration_Default. The flag
' ibln_control_search is cleared while keys are handled or a record loads, so the id box's focus
' handlers do not start a second lookup.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Toolstripstatuslabel
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Ado
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Modulo_Corte_Eq_Medidor
#Region "Variáveis do Domínio"
    ''' <summary>
    ''' When non-empty, Txt_Id is disabled on Load and after every Localizar, and the value is
    ''' passed to Search and Search_Table_Dinamic as the owner criterion.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the id of the last loaded record, or the id box's value when it gained focus.
    ''' Txt_Id_LostFocus compares against it so that leaving the box unchanged does not reload the
    ''' same record.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0 '- - - - - - - - - - - - - - - - Controle de chaves primárias
    ''' <summary>
    ''' Gate read by the focus handlers; Localizar and the KeyDown handler clear it while they work
    ''' and set it back to True afterwards.
    ''' </summary>
    Dim ibln_control_search As Boolean = True '- - - - - - - - - - - - Controle de pesquisa
    ''' <summary>
    ''' Name of a method on the owner form, called by late binding when this form closes, with this
    ''' form as its argument; empty means no call.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    Dim istr_Table_Name As String = String.Empty
    Dim istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Filled once in the constructor and reused by every Localizar call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing
#End Region

#Region "Construtor"
    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        InitializeComponent()
        ' The normalized form name is wrapped in backticks, so a result of "x" gives "`x`" and a
        ' view name of "`vw_x`".
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' If the view is not found, the name is cleared, and both Initialize_Controls and
        ' Localizar then fall back to the table.
        If Not Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty
        If Not IsNothing(Parameters_Forms) Then
            ' IIf evaluates both branches, which is harmless here because each branch only reads a
            ' property; a Nothing value becomes an empty string.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' A starting id is kept only when it is positive; Load later uses it to fetch the
            ' record, after the toolbar has been set up for the owner criterion.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        ' Builds the searchable field list on the UI thread during construction, so it is ready
        ' before Load. Localizar passes the resulting array to Search.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Backticks are stripped because this call takes a bare name; the view is preferred when
        ' one was found.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
#End Region

#Region "Eventos 'Form'"
    Private Sub Frm_Cadastro_Modulo_Corte_Eq_Medidor_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        If Not IsNothing(Me.Owner) Then '- - - - - - - - - - - - - - - - - - - - Inicializar propriedade de 'Owner'
            Me.Icon = Me.Owner.Icon
            ' Centering applies only when the owner's name contains CO_Form_List_Prefix, but the
            ' 30-pixel downward shift applies for any owner.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then Center_Form_By_Owner(Me, Me.Owner) '- Centralizar formulário em relação ao form que o Owner
            Me.Top = Me.Top + 30
        End If
        ' Without an owner criterion, the toolbar starts in the state that follows a delete; with
        ' one, the id is fixed and cannot be typed.
        If istr_Criterion_Owner.Trim.Length = 0 Then '- - - - - - - - - - - - - - - - - - - - Definir critério de pesquisa
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If
        ' Loads the id passed by the caller, using the CO_Navigate_Broad mode.
        If idbl_Ctrl_Ids > 0 Then '- - - - - - - - - - - - - - - - - - - - - - - - Carregar dados de outra tabela se necessário
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Modulo_Corte_Eq_Medidor_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not IsNothing(Me.Owner) Then Me.Owner.BringToFront() '- - - - - - Trazendo o formulário do Owner para frente
        ' The form is disposed here so that each close releases it instead of leaving a hidden
        ' instance.
        Me.Dispose() '- - - - - - - - - - - - - - - - - - - - - - - - - - - Desalocando estrutura do formulário da memória
    End Sub

    Private Sub Frm_Cadastro_Modulo_Corte_Eq_Medidor_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Both conditions are required: an owner must exist and a method name must have been
        ' supplied.
        If Not IsNothing(Me.Owner) Then If istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub

    ''' <summary>
    ''' Record navigation runs on key release and only for Ctrl without Alt or Shift. Each shortcut
    ''' clicks its button only when that button is enabled, and Ctrl+F3 also requires it to be
    ''' visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Modulo_Corte_Eq_Medidor_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        If e.Control Then '- - - - - - - - - - - - - - - - - - - - - - - - - - Teclas de atalho para ação
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up '- - - - - - - - - - - - - - - - - - - - - - - - Teclas de atalho Ctrl + Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left '- - - - - - - - - - - - - - - - - - - - - - - Teclas de atalho Ctrl + Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right '- - - - - - - - - - - - - - - - - - - - - - Teclas de atalho Ctrl + Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down '- - - - - - - - - - - - - - - - - - - - - - - Teclas de atalho Ctrl + Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3 '- - - - - - - - - - - - - - - - - - - - - - - - Teclas de atalho Ctrl + F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' The flag is cleared while a shortcut's button click runs, so focus changes caused by that
    ''' click do not trigger an id lookup, and it is restored at the end of each branch.
    ''' </summary>
    Private Sub Frm_Cadastro_Modulo_Corte_Eq_Medidor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + A
                    e.SuppressKeyPress = True
                Case Keys.N '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + B
                    e.SuppressKeyPress = True
                Case Keys.P '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + F
                    e.SuppressKeyPress = True
                    ' Ctrl+F, like Escape below, starts a new record when Close is disabled, and
                    ' otherwise closes the form.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys have no action and are not suppressed, so the focused control still
                ' receives them.
                Case Keys.C '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + C
                Case Keys.D '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + D
                Case Keys.G '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + G
                Case Keys.H '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + H
                Case Keys.M '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + M
                Case Keys.O '- - - - - - - - - - - - - - - - - - - - - - - - - - -Teclas de atalho Ctrl + O
            End Select
            ibln_control_search = True
            '-----------------------------------------------------------------------------------------
            ' Os atalhos deverão com a tecla Control (Ctrl): ..., A, B, C, ..., M, N, (Shift + O), P,...
            '-----------------------------------------------------------------------------------------
        ElseIf Not e.Alt AndAlso Not e.Shift Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.F2 '- - - - - - - - - - - - - - - - - - - - - - - - - - Teclas de função F2
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.F3 '- - - - - - - - - - - - - - - - - - - - - - - - - - Teclas de função F3
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.F5 '- - - - - - - - - - - - - - - - - - - - - - - - - - Teclas de função F5
                    e.SuppressKeyPress = True
                Case Keys.F6 '- - - - - - - - - - - - - - - - - - - - - - - - - - Teclas de função F6
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F7 '- - - - - - - - - - - - - - - - - - - - - - - - - - Teclas de função F7
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.F8 '- - - - - - - - - - - - - - - - - - - - - - - - - - Teclas de função F8
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.F11 '- - - - - - - - - - - - - - - - - - - - - - - - - Teclas de função F11
                    e.SuppressKeyPress = True
                Case Keys.F12 '- - - - - - - - - - - - - - - - - - - - - - - - - Teclas de função F12
                    e.SuppressKeyPress = True
                Case Keys.Escape '- - - - - - - - - - - - - - - - - - - - - - - - Teclas de função ESC
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' The flag is set back before focus moves, so leaving Txt_Id with Enter still runs
                ' its LostFocus lookup.
                Case Keys.Enter
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.F4
                Case Keys.F9
                Case Keys.F10
            End Select
            ibln_control_search = True
            '-----------------------------------------------------------------------------------------
            ' Este comando é direcionado para teclas de função e não poderão possuir as teclas 
            'ALT, CTRL e SHIFT pressionadas
            '-----------------------------------------------------------------------------------------
        End If
    End Sub
#End Region

#Region "Eventos 'Tool Bars'"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The caption is read after Rule_Button_Registration_Default runs. When it matches
        ' CO_Rule_New without "&" and in lower case, focus goes to the id; otherwise it goes to
        ' Sigla.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim iint_row_afect As Integer = -1
        ' An id that is not numeric, such as a blank box, is saved as 0.
        Dim idbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ' A result of 1 resets the toolbar and 2 offers to reactivate the record; any other result
        ' leaves the form as it is.
        iint_row_afect = Save(Me, istr_Table_Name, idbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If iint_row_afect = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_row_afect = 2 Then
            ' The default button is No, so pressing Enter does not reactivate the record by
            ' accident.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & _
                                   "Deseja reativar este registro?", _
                                   Default_MessageBox_System,
                                   MessageBoxButtons.YesNo,
                                   MessageBoxIcon.Question,
                                   MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate(New String() {istr_Table_Name}, idbl_Id, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True; on False the record stays on
        ' screen.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons and picks the action from the lowercase button name. The
    ''' checks run in order, so the first constant contained in the name wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim istr_Btn_Manager As String = sender.Name.ToString.ToLower

        If istr_Btn_Manager.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf istr_Btn_Manager.Contains(CO_Btn_Manager_Next) Then
            ' With a non-numeric id, Next starts from 0 and Previous from 1.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf istr_Btn_Manager.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf istr_Btn_Manager.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)
        ElseIf istr_Btn_Manager.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        istr_Btn_Manager = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric id greater than zero can be marked as the default record; 0 or blank does
        ' nothing.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then Call Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit for the current id, or for 0 when the box
        ' is not numeric.
        Call Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub
#End Region

#Region "Eventos 'Componentes'"
#Region "Eventos Especiais"
    ''' <summary>
    ''' Example: the box holds "5" on focus and idbl_Ctrl_Ids becomes 5. Typing "8" and leaving runs
    ''' Localizar(8), while typing "5" again does nothing. A blank box is rewritten as "0".
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then Localizar(CDbl(sender.Text))
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the value at focus time; LostFocus compares the box's value with it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the id box opens the search directly, without the enabled and visible checks
        ' used by the form-level shortcut.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
#End Region

#Region "Eventos Gerenciais"
    ''' <summary>
    ''' The whole text is selected on entry so that typing replaces it, except while a record is
    ''' being loaded.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Descricao is reformatted on exit, through Get_First_ToUpper with False. Sigla keeps
    ''' what was typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
#End Region
#End Region

#Region "Métodos"
    ''' <summary>
    ''' Loads the record for Id, or the one reached by Navigate_Type, into the controls built by
    ''' Initialize_Controls. It reads from the view when one exists and from the table otherwise.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim iint_row_afect As Integer = -1

        ' Cleared so that focus and text changes made while filling the controls do not start
        ' another lookup.
        ibln_control_search = False

        iint_row_afect = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If iint_row_afect > -1 Then
            ' On 1, the loaded id becomes the new reference for Txt_Id_LostFocus. On 0, the id box
            ' is reset to 0 and focused, but only when it is editable.
            If iint_row_afect = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf iint_row_afect = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            ' Any result of 0 or more resets the toolbar; -1 skips this and changes nothing on
            ' screen.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Applied after the search because the toolbar reset can enable Txt_Id again; an
        ' owner-bound form must keep its id locked.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ibln_control_search = True
    End Sub
#End Region
End Class
