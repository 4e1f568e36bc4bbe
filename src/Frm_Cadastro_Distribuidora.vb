' Edits records of one database table through a Windows Forms screen. The table name comes from
' the form's own name, and a matching `vw_` view is used for reading when it exists. The
' constructor resolves those names, stores the caller's options (an owner criterion, an id to
' open, and a method on the owner to call when closing), and collects the search-bound controls.
' Load then opens the requested id through Localizar. Toolbar buttons and keyboard shortcuts all
' lead to the same click handlers. The ibln_control_search flag is shared by all of them: it is
' cleared while a shortcut or a lookup runs, so focus events fired meanwhile do not start another
' lookup or reformat text.
Imports Falcon_Dic
Imports Falcon_Sup

Partial Public Class Frm_Cadastro_Distribuidora

#Region "Variáveis de classe"

    ''' <summary>
    ''' Criterion passed in by the caller. When it is not empty, every search is filtered by it, the
    ''' default toolbar setup on Load is skipped, and Txt_Id is locked so the user cannot move to
    ''' another record.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id to open on Load, and after that the id last shown or captured on Txt_Id focus.
    ''' Txt_Id_LostFocus compares against it so an unchanged id does not trigger a reload.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the focus handlers. False means a shortcut dispatch or Localizar is in progress, so
    ''' the GotFocus, LostFocus and Descricao formatting handlers do nothing.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that is called late-bound from FormClosing, with this
    ''' form as its single argument. Empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Table name wrapped in backticks, as Mod_Query and the other helpers receive it.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted view name, or empty when the view does not exist. Empty makes reads fall
    ''' back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' This array is filled in New.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#Region "Evento responsável por inicializar o formulário"

    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()

        ' The table name is built from the form's Name, so renaming the form changes which table
        ' is used.
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before adding the prefix, so a table `X` gives the view `vw_X`
        ' rather than a name with nested quotes.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' Clearing the name here is what lets Initialize_Controls and Localizar test only its
        ' length to choose between view and table.
        If Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then istr_View_Name = String.Empty

        If IsNothing(Parameters_Forms) = False Then
            ' Null values become empty strings so the later .Trim calls on these fields cannot
            ' fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), String.Empty, Parameters_Forms.Method_Exclude_Form_List)

            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), String.Empty, Parameters_Forms.Criterion_Owner)

            ' Only a positive id is kept; Load opens it. With a zero or negative id the form
            ' starts with no record shown.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id

                ' The toolbar criterion rule is applied only when an id was supplied together with
                ' the parameters.
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Localizar reads the array filled here, on the thread that owns the controls.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' The field controls are matched against the view's name when it exists, otherwise the
        ' table's, with backticks removed in both cases.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Distribuidora_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Centralizar o formulário em relação ao formulário chamador...
        If IsNothing(Me.Owner) = False Then
            ' Takes the caller's icon. Centering applies only when the owner's name contains the
            ' list-form prefix, and the form is then moved 30 pixels below the centered position.
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If

        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' Without a criterion, the toolbar is put into its default state using the Excluir
            ' button's text as the rule. With a criterion, only Txt_Id is locked.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            'verificar se o critério de formulário não está sendo exibido para edição...
            'se tiver, deixar bloqueado o perído de pesquisa do form para evitar o controle para navegação
            Txt_Id.Enabled = False
        End If

        ' Runs after the toolbar setup so that Localizar's own toolbar update is the one that
        ' stays.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)

    End Sub

    Private Sub Frm_Cadastro_Distribuidora_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If IsNothing(Me.Owner) = False Then Me.Owner.BringToFront()
        ' Brings the owner forward first, then disposes this form, so a closed instance cannot be
        ' shown again.
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Distribuidora_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'verificando se o formulário deve ser escondido em vez de ser descarregado, mantendo assim as criterias...
        If IsNothing(Me.Owner) = False AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            ' Runs before the form closes. The owner must have a public method with this name that
            ' takes one argument; otherwise CallByName raises an exception while the form is
            ' closing.
            CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

#End Region

#Region "Evento responsável por inicializar os comandos de teclado"
    Private Sub Frm_Cadastro_Distribuidora_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Ctrl+arrow navigation acts only without Alt or Shift. Each button is clicked only if
        ' enabled, so the enabled state set by Rule_Button_Registration_Default limits which moves
        ' are allowed. Ctrl+F3 is handled here only, because KeyDown's Ctrl branch has no F3 case.
        If e.Control = True AndAlso e.Alt = False AndAlso e.Shift = False Then
            Select Case e.KeyCode
                Case Keys.Up    'ctrl + seta para cima
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                Case Keys.Left  'ctrl + seta esquerda
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                Case Keys.Right 'ctrl + seta direita
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                Case Keys.Down  'ctrl + seta para baixo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                Case Keys.F3    'ctrl + F3
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            End Select
        End If
    End Sub

    Private Sub Frm_Cadastro_Distribuidora_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then
            ' The flag is cleared before any PerformClick, so focus changes caused by the clicked
            ' action do not fire a Txt_Id lookup. It is restored after the Select.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A 'ctrl + A, seleciona todos os texto de um campo
                    ' Ctrl+A is only suppressed; nothing is dispatched.
                    e.SuppressKeyPress = True

                Case Keys.N 'ctrl + N, procedimento para novo
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S 'ctrl + S, procedimento para salvar...
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E 'ctrl + E, procedimento para excluir
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L 'ctrl = L, procedimento para localizar
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I 'ctrl = I, procedimento para imprimir
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B 'ctrl = B, procedimento para abrir a base de dados gdb
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()

                Case Keys.P 'ctrl = P, procedimento para torna fase como padrão
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.F 'ctrl = F, procedimento para fechar ou cancelar...
                    e.SuppressKeyPress = True
                    ' Ctrl+F acts as cancel or close. When Fechar is disabled, the Novo button is
                    ' clicked instead of closing the form.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' Ctrl with C, D, G, H, M or O falls into these empty cases: the key is neither
                ' suppressed nor dispatched.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O

            End Select
            ibln_control_search = True
        ElseIf e.Alt = False AndAlso e.Shift = False Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.F2    'Tecla de funçao F2, procedimento para Novo
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.F3    'Tecla de funçao F3, procedimento para Localizar
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.F5
                    ' F5, F11 and F12 are swallowed without any action.
                    e.SuppressKeyPress = True

                Case Keys.F6
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.F7
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.F8
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.F11
                    e.SuppressKeyPress = True
                Case Keys.F12
                    e.SuppressKeyPress = True
                Case Keys.Escape    'Tecla escape, procedimento para Cancelar
                    e.SuppressKeyPress = True
                    ' Escape follows the same cancel-or-close rule as Ctrl+F.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                Case Keys.Enter 'Tecla Enter, procedimento para ativar o próximo controle como se fosse enviado o tab...
                    ' Set to True before moving focus, so the LostFocus of the field being left
                    ' (for example Txt_Id's lookup) and the GotFocus select-all of the next field
                    ' still run.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                ' F4, F9 and F10 are left unhandled and not suppressed, so the system handles
                ' Alt+F4 normally.
                Case Keys.F4 'alt+f4
                Case Keys.F9
                Case Keys.F10
            End Select
            ibln_control_search = True
        End If
    End Sub

#End Region

#Region "Botão de Menu Fechar"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

#End Region

#Region "Botão de Menu Novo"

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Libera os botões e incializações
        Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The caption is read after the rule call, lowercased and stripped of "&". When it equals
        ' the new-record rule, focus goes to Txt_Id; otherwise it goes to Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") <> Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Sigla.Enabled = True Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled = True Then Txt_Id.Focus()
        End If
    End Sub

#End Region

#Region "Botão de menu Salvar"

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim iint_result As Integer = -1
        ' A non-numeric id is treated as 0 when saving.
        Dim idbl_id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ' Result 1 resets the toolbar. Result 2 means the record exists but is deactivated. Any
        ' other result leaves the form as it is.
        iint_result = Mod_Query.Save(Me, istr_Table_Name, idbl_id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        If iint_result = 1 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf iint_result = 2 AndAlso MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes AndAlso Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, idbl_id, "", "") = True Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        End If

    End Sub

#End Region

#Region "Botão de menu Excluir"

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True. A non-numeric id is passed as 0.
        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) = True Then Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
    End Sub

#End Region

#Region "Botão de menu Localizar"

    ''' <summary>
    ''' One handler serves five buttons and tells them apart by substrings of the lowercased button
    ''' name. The first matching branch wins, so the order of the tests matters if one name contains
    ''' another's marker.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click
        'Pesquisando registros cadastrados para edição...
        Dim istr_Name_Control As String = sender.Name.ToString.ToLower

        If istr_Name_Control.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            ' Opens the dynamic search, filtered by the owner criterion, and passes this form
            ' together with the name of its default search method.
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf istr_Name_Control.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' A non-numeric id is passed as 0 when moving to the next record, but as 1 when moving
            ' to the previous one.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf istr_Name_Control.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf istr_Name_Control.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' For first and last, the id argument is ignored and 0 is passed.
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf istr_Name_Control.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If

        istr_Name_Control = Nothing
    End Sub

#End Region

#Region "Botão de menu Imprimir"

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints this table's record through the report module, passing the fixed argument 1.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

#End Region

#Region "Botão de menu Padrão"

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        'Definir registro padrão
        If IsNumeric(Txt_Id.Text) Then
            ' Only a positive numeric id can be marked as the default record.
            If Convert.ToDouble(Txt_Id.Text) > 0 Then Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")

        End If
    End Sub

#End Region

#Region "Botão de menu Bdgd"

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        Dim Frm_Database As Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados = New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")

        ' Shown modally, owned by this form.
        Frm_Database.ShowDialog(Me)
    End Sub
#End Region

#Region "Barra de Situação"

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit view for the current id, or for 0 when
        ' the id is not numeric.
        Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

#End Region

#Region "Tratamento dos campos destinados a pesquisar registro"
    'tratamento dos campos destinados para pesquisa de registro...

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            ' Runs only outside a dispatch or lookup. Non-numeric text counts as 0, so no lookup
            ' is made for it.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' Reloads only when the id changed since GotFocus or the last lookup. For example,
                ' focus entering on 15 and leaving on 15 does nothing, while typing 20 loads
                ' record 20.
                If idbl_Ctrl_Ids <> sender.text Then Localizar(sender.Text, "")
            Else
                ' Blank text is normalized to "0"; other non-numeric text is left unchanged.
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            ' Captures the id on entry so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Sig_r.KeyPress, Txt_Sari.KeyPress
        ' The same key filter is shared by Txt_Id, Txt_Sig_r and Txt_Sari.
        Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub


    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' F3 inside Txt_Id clicks Localizar directly, without the form-level check that the
            ' button is enabled and visible.
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
#End Region

#Region "Eventos padrões para outros campos controles do formulário..."

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus, Txt_Sigla_Mod_v10.GotFocus, Txt_Gestar_Outorgas.GotFocus, Txt_Sig_r.GotFocus, Txt_Sari.GotFocus
        ' Select-all on entry is skipped while a dispatch or lookup is in progress, so text that
        ' is being filled in is not selected.
        If ibln_control_search = True Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        'verificar se deve fazer a busca de acordo com o evento...
        If ibln_control_search = True Then sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

#End Region

#Region "Método principal e responsável por exibir um determinado registro"

    ''' <summary>
    ''' Shows record Id, or the record reached by Navigate_Type, in the search-bound controls.
    ''' Callers include Load, the navigation buttons and Txt_Id_LostFocus.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim iint_result As Integer = -1

        ' Cleared for the whole lookup: filling the fields and calling Txt_Id.Focus below would
        ' otherwise fire the focus handlers and start a lookup inside this one.
        ibln_control_search = False

        ' Reads from the view when it exists, otherwise from the table, with the owner criterion
        ' as a filter.
        iint_result = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 leaves the fields, the id and the toolbar unchanged.
        If iint_result > -1 Then
            'localizar registro se encontrado
            If iint_result = 1 Then
                ' Records the id now shown, so leaving Txt_Id without editing it does not reload
                ' the record.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf iint_result = 0 Then 'como o mesmo não foi encontrado, então volta a ativar pesquisa de dados...
                ' Not found: the id is reset to 0 and focus returns to Txt_Id for a new search,
                ' but only when the box is enabled.
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            ' Both found and not-found results reset the toolbar with the Localizar rule.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        'Bloqueando o acesso ao campo código, evitando assim a troca de id de registro acessado por outro que pode vir a ocorrer quando não é chamado com critério...
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ' Restored only at the end, after all the focus changes made above.
        ibln_control_search = True

    End Sub

#End Region


End Class
