' Maintains records of one database table whose backtick-quoted name is derived from the form's
' own name, and reads from a "vw_" view of that table when the view exists. The constructor fixes
' the table and view names and takes the caller's parameters: an owner callback method, an owner
' criterion and an initial id. It then collects the field controls once, and Load opens the
' initial record through Localizar. Toolbar buttons and keyboard shortcuts lead to shared helpers
' for save, exclude, search, navigation, print, default and audit, and most successful actions
' reset the toolbar through Rule_Button_Registration_Default. The flag ibln_control_search is
' cleared while shortcuts run and while Localizar fills the controls, so focus changes caused by
' those steps do not start a second lookup from Txt_Id.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Rel
Imports Falcon_Dic

Partial Public Class  Frm_Cadastro_Tipo_Padrao_Medicao
#Region "Init Properties"
    ''' <summary>
    ''' Owner criterion from the caller. When it is non-empty, Txt_Id is disabled on Load and after
    ''' every Localizar, and the criterion is passed to Search and Search_Table_Dinamic.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded or found in Txt_Id on focus. Txt_Id_LostFocus compares against
    ''' it so that leaving the box with an unchanged id does not repeat the lookup. Load uses it as
    ''' the id to open.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the Txt_Id and text-field focus handlers. It is false while shortcuts click buttons
    ''' and while Localizar runs, so focus moves caused by those steps neither search again nor
    ''' rewrite text.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form that is invoked by CallByName during FormClosing. An
    ''' empty value means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Set in the constructor. A normalized form name X becomes "`X`". Saves, deletes, printing,
    ''' defaults, audit and the search dialog always use this table name.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Holds "`vw_X`" when that view exists and is empty otherwise. Field discovery and Localizar
    ''' read from the view when it is set.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Assigned by Initialize_Controls, called in the constructor.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#End Region

#Region " Component Windows Form"
    ''' <summary>
    ''' Parameters_Forms may be Nothing; the form then opens empty, with no owner callback and no
    ''' criterion.
    ''' </summary>
    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        ' Essa chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicionar qualquer inicialização após a chamada Initialize.
        '-----------------------------------------------------------------------------
        '-- Atribui o nome da tabela do Form.
        '-----------------------------------------------------------------------------
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Built from the already quoted table name with its backticks stripped, so "`X`" yields
        ' "`vw_X`" and the quotes are not nested.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`" 
        ' Clearing the name when the view is missing makes every later "view or table" choice fall
        ' back to the table.
        If Not Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing values become empty strings, so the later .Trim checks on these fields have
            ' a string to work on.
            istr_Method_Exclude_Form_List = CStr(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List))
            istr_Criterion_Owner = CStr(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))
            ' Only a positive Id prepares the toolbar with the owner criterion and makes Load open
            ' that record.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        ' Reading the field list runs on the UI thread, so it is ready before Load searches.
        Initialize_Controls()

    End Sub
#End Region

#Region " Methods / Functions load Control"
    '-----------------------------------------------------------------------------
    '-- Inicializa os componentes auxiliares.
    '-----------------------------------------------------------------------------
    Private Sub Initialize_Controls()
        ' Takes the view name when one exists and the table name otherwise, with backticks
        ' stripped. Localizar passes the resulting array to Search, so this array must be filled
        ' before any lookup.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Padrao_Medicao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '--------------------------------------------------------------------------
        '-- Inicializa os botões padrões.
        '--------------------------------------------------------------------------
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            ' A form opened from an owner whose name contains CO_Form_List_Prefix is centred on
            ' that owner and then moved 30 pixels down.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If
        ' Without an owner criterion, the toolbar gets its default state using the Excluir button
        ' text. With a criterion, the id box is locked so the record cannot be switched by typing.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Opens the record the caller passed, using CO_Navigate_Broad.
        If idbl_Ctrl_Ids > 0 Then Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

    End Sub

    Private Sub Frm_Cadastro_Tipo_Padrao_Medicao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' Gives the owner focus back before this form is disposed.
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        MyBase.Dispose()

    End Sub
    Private Sub Frm_Cadastro_Tipo_Padrao_Medicao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Runs during FormClosing, before FormClosed disposes the form, and passes this form as
        ' the only argument.
        If Not Me.Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, New Object() {Me})

    End Sub
    ''' <summary>
    ''' Handles Ctrl+arrow navigation and Ctrl+F3, but only when neither Alt nor Shift is held. Each
    ''' shortcut clicks its button only if that button is enabled, so a disabled navigation step
    ''' does nothing.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Padrao_Medicao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        '-- Navegação nos Registros.
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                Case Keys.Up ' Ctrl + Seta para cima --> Primeiro registro.
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                Case Keys.Left ' Ctrl + Seta para esquerda --> Registro anterior
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                Case Keys.Right ' Ctrl + Seta para direita --> Próximo registro
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                Case Keys.Down ' Ctrl + Seta para baixo --> Último registro.
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                Case Keys.F3 ' Ctrl + F3 --> Localizar.
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso
                       Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If

    End Sub
    Private Sub Frm_Cadastro_Tipo_Padrao_Medicao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control Then
            ' The flag is false while a shortcut's button runs and is set back to true afterwards.
            ibln_control_search = False
            Select Case e.KeyCode
            ' Ctrl+A and Ctrl+B are swallowed with no action. Ctrl+C, D, G, H, M and O are matched
            ' but not suppressed, so they reach the focused control.
            Case Keys.A
                e.SuppressKeyPress = True
            Case Keys.N ' Ctrl + N --> Novo (New).
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
            Case Keys.S ' Ctrl + S --> Salvar.
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
            Case Keys.E ' Ctrl + E --> Excluir.
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
            Case Keys.L ' Ctrl + L - Localizar.
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            Case Keys.I ' Ctrl + I --> Imprimir.
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
            Case Keys.B
                e.SuppressKeyPress = True
            Case Keys.P ' Ctrl + P --> Padrão.
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
            ' When Fechar is disabled, Ctrl+F clicks Novo instead of closing the form; Escape
            ' behaves the same way.
            Case Keys.F ' Ctrl + F --> Fechar.
                e.SuppressKeyPress = True
                If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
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
        Else
            ' Plain keys count only when Alt and Shift are both up.
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                Case Keys.F2 ' Tecla F2 - Ativa ação de Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.F3 ' Tecla F3 - Ativa ação de Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                 ' F5, F11 and F12 are swallowed with no action.
                 Case Keys.F5
                         e.SuppressKeyPress = True
                Case Keys.F6 ' Tecla F6 - Ativa ação de Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F7 ' Tecla F7 - Ativa ação de Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.F8 ' Tecla F8 - Ativa ação de Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                 Case Keys.F10 ' Tecla F10 - Ativa ação de Padrão
                     e.SuppressKeyPress = True
                         If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F11
                    e.SuppressKeyPress = True
                Case Keys.F12
                    e.SuppressKeyPress = True
                Case Keys.Escape ' Tecla ESC - Ativa ação de Fechar
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.Enter
                        ' The flag is set back to true before focus moves, because it was cleared
                        ' above. Pressing Enter in Txt_Id therefore does run the lookup in
                        ' Txt_Id_LostFocus. Focus goes forward to the next tab-stop control
                        ' without wrapping.
                        ibln_control_search = true
                        e.SuppressKeyPress = true
                        SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.F4

                Case Keys.F9

                End Select
                ibln_control_search = True
            End If
        End If

    End Sub
#End Region

#Region " Methods / Functions ToolStripButton "
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        '-- Inicializa os botões padrões.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' Compares the sender's text, lowercased and without the "&" access-key mark, to
        ' CO_Rule_New. A match focuses Txt_Id; any other text focuses Txt_Sigla.
        If Not sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim intReturnValue As Integer = -1
        ' A non-numeric id is passed to Save as 0.
        Dim dblIdUpdate As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        intReturnValue = Save(Me, istr_Table_Name, dblIdUpdate, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' A result of 1 resets the toolbar. A result of 2 asks whether to reactivate the
        ' deactivated record, with No as the default answer, and the toolbar is reset only after
        ' Yes and a successful Save_Reactivate. Any other result leaves the form unchanged.
        If intReturnValue = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf intReturnValue = 2 Then
            If MessageBox.Show("Este registro está desativado." & ControlChars.NewLine &
                               "Deseja reativar este registro?",
                               Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                               MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate(New String() {istr_Table_Name}, dblIdUpdate, "", "") Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' A non-numeric id is passed to Exclude as 0. The toolbar is reset only when Exclude
        ' returns True.
        If Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) _
    Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
            Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
            Tsp_Barra_Opcoes_Tsb_Anterior.Click,
            Tsp_Barra_Opcoes_Tsb_Proximo.Click,
            Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' One handler serves search and the four navigation buttons. The button is identified by
        ' substrings of its lowercased name, tested in this order, so the first matching constant
        ' decides.
        Dim strBtn_Name As String = sender.Name.ToString.ToLower

        If strBtn_Name.Contains(CO_Btn_Manager_Search) Then
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf strBtn_Name.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from the current id, or from 0 when Txt_Id is not numeric.
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf strBtn_Name.Contains(CO_Btn_Manager_Previous) Then
            ' Previous falls back to 1, not 0, when Txt_Id is not numeric.
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf strBtn_Name.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the current id and pass 0.
            Call Localizar(0, CO_Navigate_First)

        ElseIf strBtn_Name.Contains(CO_Btn_Manager_Last) Then
            Call Localizar(0, CO_Navigate_Last)

        End If
        strBtn_Name = Nothing

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Only a positive numeric id is marked as the default. Text or 0 is ignored.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
        End If

    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        '-- Visualiza a tabela correspondente a auditoria.
        Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")

    End Sub
#End Region

#Region " Methods / Functions Events Controls "
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        '-- Pesquisa registro na tabela.
        If ibln_control_search Then
            ' The comparison is late-bound. For text "12", 12 > 0 holds, and record 12 is loaded
            ' if it differs from idbl_Ctrl_Ids. Text "0", a negative number or other text loads
            ' nothing, and only a blank box is rewritten to "0".
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then Call Localizar(CDbl(sender.Text))
            Else
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If

    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus

        '-- Seleciona todo o campo do elemento.
        If ibln_control_search Then
            sender.SelectAll()
            ' Stores the id present on entry, so LostFocus searches only when the user typed a
            ' different id.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If

    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress

        Integer_Only(e.KeyChar, ControlChars.NullChar)

    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        '-- Navega nas tabelas
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 in the id box clicks Localizar directly, without the Enabled and Visible checks
            ' the form-level shortcut makes.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub
    ''' <summary>
    ''' Both text fields select their whole content on entry, unless a shortcut or a lookup is
    ''' moving focus.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        '-- Seleciona todo o campo do elemento.
        If ibln_control_search Then sender.SelectAll()
    End Sub
    ''' <summary>
    ''' Only Txt_Descricao is reformatted with Get_First_ToUpper on exit; Txt_Sigla shares the
    ''' GotFocus handler but not this one.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        '-- Coloca o campo em maiúsculo.
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub
#End Region

#Region " Methods / Functions Search "
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim intResult_Search As Integer = -1

        ' Cleared so focus changes made while Search fills the controls do not re-enter
        ' Txt_Id_LostFocus and search again.
        ibln_control_search = False
        intResult_Search = Search(Me,
                                  ICtrl_Fields_Control_Search,
                                  IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name),
                                  Id,
                                  istr_Criterion_Owner,
                                  Navigate_Type,
                                  "",
                                  False)
        ' A result of -1 leaves the toolbar untouched. A result of 1 stores the id now shown in
        ' Txt_Id as the current one. A result of 0 puts "0" in an enabled id box and focuses it.
        ' Both 0 and 1 then reset the toolbar using the Localizar button text.
        If intResult_Search > -1 Then
            If intResult_Search = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf intResult_Search = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = "0"
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' With an owner criterion, the id box is locked again after every lookup, whatever state
        ' the toolbar reset left it in.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ' Re-arms the focus handlers once the controls are filled.
        ibln_control_search = True

    End Sub
#End Region

End Class
