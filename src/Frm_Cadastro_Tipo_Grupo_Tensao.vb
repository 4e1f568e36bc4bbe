' A Windows Forms screen that edits one record at a time in a database table whose name is derived
' from the form's own name, reading through a view named "vw_" plus that table name when such a
' view exists. The constructor resolves the table and view names, takes optional caller parameters
' (an owner criterion, a method on the owner to call on close, a starting Id) and collects the
' search fields; Load then opens the starting record through Localizar. Toolbar buttons drive
' save, delete, search, navigation, print, default marking and audit, and keyboard shortcuts are
' routed to those buttons. The ibln_control_search flag is cleared while shortcuts and Localizar
' run, so focus events raised by those steps do not start a second search or reformat text.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Tipo_Grupo_Tensao

#Region "Variáveis"

    ''' <summary>
    ''' Owner criterion passed to Search and Search_Table_Dinamic; when non-empty, Txt_Id is kept
    ''' disabled and Load skips the default toolbar rule.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id last loaded, or held when Txt_Id got focus; Txt_Id_LostFocus compares against it to avoid
    ''' searching the same Id again, and a starting Id from the caller is kept here so Load can open
    ''' it.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True lets the focus handlers search, select text and reformat; set False during shortcut
    ''' handling and inside Localizar, then restored to True.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls late-bound, passing this form;
    ''' empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted table name used for save, delete, print, default and audit calls.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted view name, or empty when the view does not exist, in which case searches
    ''' fall back to istr_Table_Name.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls returned by Get_Fields_Control for the view or table; Localizar hands them to
    ''' Search so results fill these fields.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing

#End Region

#Region "Construtor"

    ''' <summary>
    ''' Names must be resolved before Initialize_Controls, because the field list is built from the
    ''' view or table name.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' O Visual Basic exige essa chamada.
        InitializeComponent()

        'Define o nome da tabela no banco de dados
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"

        'Procura pela view com o mesmo nome da tabela.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' For a table name of `abc` the view checked is `vw_abc`; if it is missing the view name
        ' is blanked so every later IIf picks the table.
        If (Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False) Then istr_View_Name = String.Empty

        'Check if Parameters_Forms exists
        If (IsNothing(Parameters_Forms) = False) Then

            'Get Method Exclude_Form_List
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            'Get Criterion_Owner
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            'Search for ID
            If (Parameters_Forms.Id > 0) Then

                ' Only a positive Id is kept; Load then calls Localizar with CO_Navigate_Broad to
                ' show that record.
                idbl_Ctrl_Ids = Parameters_Forms.Id
                ' The toolbar is prepared with the owner criterion only when a starting Id was
                ' supplied.
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        'Inicializar os controles do formulário para pesquisa
        Call Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Builds the search field list from the view name without backticks when a view exists,
    ''' otherwise from the table name without backticks.
    ''' </summary>
    Private Sub Initialize_Controls()

        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

#End Region

#Region "Eventos"

    Private Sub Frm_Cadastro_Tipo_Grupo_Tensao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Para que tenha o mesmo ícone do formulário que o chamou
        If IsNothing(Owner) = False Then

            Icon = Owner.Icon
            ' Only when the owner's name contains the list-form prefix is this form centred on the
            ' owner and then moved 30 pixels down.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then

                Call Clas_Main.Center_Form_By_Owner(Me, Owner)
                Top += 30
            End If

        End If

        If (istr_Criterion_Owner.Trim.Length = 0) Then

            ' Without an owner criterion the toolbar is set through the same rule used after a
            ' delete, passing the Excluir button's text.
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        Else

            ' With an owner criterion the Id cannot be typed, so the user stays on records reached
            ' through the criterion.
            Txt_Id.Enabled = False

        End If

        ' Runs after the toolbar setup above so the loaded record's toolbar state is not
        ' overwritten.
        If (idbl_Ctrl_Ids > 0) Then Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

    End Sub

    Private Sub Frm_Cadastro_Tipo_Grupo_Tensao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If IsNothing(Owner) = False Then Owner.BringToFront()
        ' The form is disposed explicitly once closed, so an instance cannot be shown again after
        ' closing.
        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Grupo_Tensao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' CallByName resolves the method by name at run time, so the owner must expose a public
        ' method with exactly this name taking one form argument.
        If IsNothing(Owner) = False AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)

    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key navigates (Up first, Left previous, Right next, Down last) on key
    ''' release, and only when neither Alt nor Shift is held; Ctrl+F3 opens the search.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Grupo_Tensao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        'Screen KeyUp Events
        If (e.Control = True) Then

            If (e.Alt = False AndAlso e.Shift = False) Then

                Select Case e.KeyCode

                    Case Keys.Up

                        e.SuppressKeyPress = True
                        ' Arrow shortcuts check only Enabled, unlike the KeyDown shortcuts, which
                        ' also require Visible.
                        If (Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True) Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    Case Keys.Left

                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True) Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                    Case Keys.Right

                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True) Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    Case Keys.Down

                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True) Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    Case Keys.F3

                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                End Select

            End If

        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Grupo_Tensao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        'Screen KeyDown Events
        If (e.Control = True) Then

            ' Cleared so focus changes caused by the clicked buttons do not trigger
            ' Txt_Id_LostFocus searches; restored after the Select Case.
            ibln_control_search = False

            Select Case e.KeyCode

                Case Keys.A

                    ' Ctrl+A is swallowed with no action.
                    e.SuppressKeyPress = True

                Case Keys.N

                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S

                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E

                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L

                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True) And (Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I

                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B

                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Bdgd.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()

                Case Keys.P

                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.F

                    e.SuppressKeyPress = True
                    ' Ctrl+F and Escape share one rule: when Fechar is disabled they act as Novo
                    ' to clear the screen, otherwise they close the form.
                    If (Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False) Then

                        'Limpar tela
                        If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Else

                        'Fechar formulário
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

            ' Function keys are handled only without Alt or Shift: F2 new, F3 search, F6 save, F7
            ' print, F8 delete, F10 default; F5, F11 and F12 are swallowed.
            If (e.Alt = False AndAlso e.Shift = False) Then

                ibln_control_search = False

                Select Case e.KeyCode

                    Case Keys.F2

                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3

                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    Case Keys.F5

                        e.SuppressKeyPress = True

                    Case Keys.F6

                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    Case Keys.F7

                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Keys.F8

                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F10

                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    Case Keys.F11

                        e.SuppressKeyPress = True

                    Case Keys.F12

                        e.SuppressKeyPress = True

                    Case Keys.Escape

                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False) Then

                            'Limpar tela
                            If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        Else

                            'Fechar formulário
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                        End If

                    Case Keys.Enter

                        'Próximo comando ira pesquisar os valores digitados
                        ibln_control_search = True

                        e.SuppressKeyPress = True
                        'Simular o tecla Tab para ir para o próximo campo
                        Call SelectNextControl(Me.ActiveControl, True, True, True, False)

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

        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' After the toolbar rule, focus goes to Txt_Sigla unless the sender's text, lowercased and
        ' without the ampersand, equals CO_Rule_New, in which case it goes to Txt_Id.
        If (sender.Text.ToString.ToLower().Replace("&", "") <> CO_Rule_New) Then

            If (Txt_Sigla.Enabled = True) Then Txt_Sigla.Focus()
        Else

            If (Txt_Id.Enabled = True) Then Txt_Id.Focus()

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim iint_Respose As Integer = -1
        ' A non-numeric Id becomes 0, which Save receives as the Id.
        Dim idbl_ID As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))

        iint_Respose = Save(Me, istr_Table_Name, idbl_ID, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' Save returns 1 on success and 2 when the record exists but is deactivated; any other
        ' value leaves the toolbar unchanged.
        If (iint_Respose = 1) Then

            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf (iint_Respose = 2) Then

            ' No is the default button, so pressing Enter does not reactivate the record.
            If (MessageBox.Show("Este registro está desativado." & ControlChars.NewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes) Then

                If (Save_Reactivate(New String() {istr_Table_Name}, idbl_ID, "", "")) Then Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar is reset only when Exclude reports success; the Id falls back to 0 when
        ' Txt_Id is not numeric.
        If (Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), "", "", True)) Then Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

    End Sub

    ''' <summary>
    ''' One handler for five buttons, dispatched by the lowercased sender name; the first matching
    ''' constant wins, so the order of tests decides overlaps.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
            Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
            Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
            Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
            Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim istr_navigate As String = sender.Name.ToString.ToLower()

        If (istr_navigate.Contains(CO_Btn_Manager_Search)) Then

            ' Opens the dynamic search over the table limited by the owner criterion; the chosen
            ' record comes back through CO_Method_Search_Default.
            Call Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf (istr_navigate.Contains(CO_Btn_Manager_Next)) Then

            ' With a non-numeric Id, next starts from 0.
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf (istr_navigate.Contains(CO_Btn_Manager_Previous)) Then

            ' With a non-numeric Id, previous starts from 1 rather than 0.
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf (istr_navigate.Contains(CO_Btn_Manager_First)) Then

            ' Nothing passed as a Double arrives as 0; only the navigate type matters for first
            ' and last.
            Call Localizar(Nothing, CO_Navigate_First)

        ElseIf (istr_navigate.Contains(CO_Btn_Manager_Last)) Then

            Call Localizar(Nothing, CO_Navigate_Last)

        End If
        istr_navigate = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        If IsNumeric(Txt_Id.Text) = True Then

            ' A default is set only for a saved record with a positive numeric Id.
            If Convert.ToDouble(Txt_Id.Text) > 0 Then

                Call Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click

        Dim Frm As New Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        ' Opens the configuration form modally with this form as owner, so this screen waits until
        ' it closes.
        Frm.ShowDialog(Me)

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Double-clicking the status bar shows the audit trail for the current Id, or for 0 when
        ' Txt_Id is not numeric.
        Call Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), "")

    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        If (ibln_control_search = True) Then

            ' Example: focus entered with 5, so idbl_Ctrl_Ids is 5; typing 12 and leaving searches
            ' for 12, while leaving 5 unchanged searches nothing.
            If (IIf(IsNumeric(sender.Text) = True, sender.Text, 0) > 0) Then

                If (Not (idbl_Ctrl_Ids = Convert.ToDouble(sender.text))) Then Call Localizar(Convert.ToDouble(sender.Text), "")

            ElseIf (sender.Text.ToString.Trim().Length() = 0) Then

                ' Blank text is normalised to "0"; other non-numeric text is left as typed.
                sender.Text = "0"

            End If

        End If

    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus

        If (ibln_control_search = True) Then

            sender.SelectAll()
            ' Records the Id shown on entry so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text) = True, sender.Text, 0))

        End If

    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress

        ' Keystrokes are filtered through Integer_Only with a null character as its second
        ' argument.
        Call Integer_Only(e.KeyChar, ControlChars.NullChar)

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        If (e.KeyCode = Keys.F3) Then

            e.SuppressKeyPress = True
            ' F3 inside Txt_Id opens the search without checking the button's Enabled or Visible
            ' state.
            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus

        If (ibln_control_search = True) Then sender.SelectAll()

    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus

        ' Only Txt_Descricao is reformatted on leave; Txt_Sigla keeps its text as typed.
        If (ibln_control_search = True) Then sender.Text = Get_First_ToUpper(sender.Text.ToString(), False)

    End Sub

#End Region

#Region "Métodos de Comunicação"

    ''' <summary>
    ''' Public so other code can load a record by Id or by navigate type; the search field list must
    ''' already be built by Initialize_Controls.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim iint_result As Integer = -1

        'Esta linha é para evitar a pesquisa por parâmetros que não foram definidos
        ibln_control_search = False

        'Pesquisa na VIEW, quando existir, ou na tabela.
        iint_result = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 leaves Id and toolbar untouched; 1 means a record was loaded and 0 means
        ' none was found.
        If (iint_result > -1) Then

            If (iint_result = 1) Then

                ' Stores the loaded Id so a later LostFocus on the same value does not search
                ' again.
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))

            ElseIf (iint_result = 0) Then

                If (Txt_Id.Enabled = True) Then

                    ' When nothing is found, the Id is reset to 0 and focus returns to Txt_Id for
                    ' a new entry.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If


            End If

            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Reapplied after the toolbar rule so Txt_Id stays locked whenever an owner criterion is
        ' set.
        If (istr_Criterion_Owner.Trim.Length > 0) Then Txt_Id.Enabled = False

        ' Restored at the end so focus handlers work again once loading is complete.
        ibln_control_search = True

    End Sub

#End Region

End Class
