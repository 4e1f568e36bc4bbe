Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Rel

''' <summary>
''' Registration form for metering equipment types. It is bound to the table named after the form,
''' or to its "vw_" view when one exists. When an owner criterion is passed in, the code field is
''' locked.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Eq_Medidor

    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the id passed by the caller, then the id last found, or the code held when Txt_Id got
    ''' focus. Txt_Id_LostFocus compares against it to skip a repeated search.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the Txt_Id and text box focus handlers do nothing. Shortcuts and Localizar clear
    ''' it while they move focus, so a button click or Focus() call does not start a nested search.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    Private istr_Method_Exclude_Form_List As String = String.Empty

    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Filled by Initialize_Controls on the UI thread and then passed to Search in Localizar.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é requerida pelo Windows Form Designer.
        InitializeComponent()

        'Coloca a tabela associada à este form, com as crases
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"

        'Obtêm o nome da view se ela existir
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' An empty view name is the signal used everywhere else to fall back to the table.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        'Verifica se foi chamado por algum form de seu dono
        If Not IsNothing(Parameters_Forms) Then

            ' IIf turns a Nothing from the caller into "", so the later .Trim calls on these
            ' fields never meet Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' An id of zero or less opens the form blank and leaves the toolbar alone; only a
            ' positive id is searched on Load.
            If Parameters_Forms.Id > 0 Then 'Verifica se o form foi chamado com alguma chave de pesquisa
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        ' Filled here, on the UI thread, so the field list is ready before Load runs its first search.
        Call Initialize_Controls()

    End Sub
    Private Sub Initialize_Controls()

        ' The view is preferred when it exists. The backticks are stripped because this call takes
        ' the bare name.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub
    'Carrega o form
    Private Sub Frm_Cadastro_Tipo_Eq_Medidor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Define o ícone pelo do form chamador
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            'Verifica se o nome do dono possui o prefixo de Lista Auto Instanciada e centraliza
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then Call Center_Form_By_Owner(Me, Me.Owner)
        End If
        ' With no owner criterion, the toolbar starts in the same state as after a deletion. With
        ' one, the user cannot type another code.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If
        ' Runs on Load rather than in New, so the form and owner are set up before the first
        ' search.
        If idbl_Ctrl_Ids > 0 Then Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Eq_Medidor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        ' The form is disposed as soon as it closes, so the same instance cannot be shown again.
        MyBase.Dispose()
    End Sub

    'Descarrega o form para removê-lo da memória
    Private Sub Frm_Cadastro_Tipo_Eq_Medidor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Me.Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Late-bound call: the owner must expose a method with this name taking this form
                ' as its only argument, or this throws at run time. FormClosing runs before
                ' FormClosed, so the owner is told before Dispose.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+arrow navigation and Ctrl+F3 are handled on KeyUp, only without Alt or Shift.
    ''' KeyPreview is on, so the form sees these keys before the focused control.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Eq_Medidor_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        'Tratamento das mudanças de foco do sistema
        If e.Control AndAlso Not (e.Alt OrElse e.Shift) Then
            Select Case e.KeyCode
                Case Keys.Up
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                Case Keys.Left
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                Case Keys.Right
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                Case Keys.Down
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                Case Keys.F3
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            End Select
        End If
    End Sub
    Private Sub Frm_Cadastro_Tipo_Eq_Medidor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        'Tratamento de teclas nos controles
        If e.Control Then 'Existe tratamento de teclas com CTRL
            ' Kept False until the Select ends, so the focus change from PerformClick does not
            ' trigger the Txt_Id lookup.
            ibln_control_search = False
            Select Case e.KeyCode

                ' Suppressed with no action, so the key combination never reaches the focused
                ' control.
                Case Keys.A 'Anexo
                    e.SuppressKeyPress = True

                Case Keys.N 'Novo
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick() 'Chama o botão novo quando o usuário pressiona

                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick() 'Chama o botão salvar quando o usuário pressiona

                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick() 'Chama o botão excluir quando o usuário pressiona

                Case Keys.L 'Localizar
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick() 'Chama o botão localizar quando o usuário pressiona

                Case Keys.I 'Imprimir
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick() 'Chama o botão imprimir relatório quando o usuário pressiona

                Case Keys.B 'Busca
                    e.SuppressKeyPress = True

                Case Keys.P 'Padrão
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick() 'Chama o botão set default quando o usuário pressiona

                Case Keys.F 'Sair
                    e.SuppressKeyPress = True
                    'Chama o botão sair quando estiver disponível ou o botão novo se a sair não estiver disponível
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' Listed only to be ignored. They are not suppressed, so these combinations still
                ' reach the focused text box.
                Case Keys.C, Keys.D, Keys.G, Keys.H, Keys.M, Keys.O
                    Exit Select

            End Select
            ibln_control_search = True
        Else 'Tratamento de teclas sem as teclas CTRL, ALT ou SHIFT
            If Not (e.Alt OrElse e.Shift) Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2 'Novo
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick() 'Chama o botão novo quando o usuário pressiona

                    Case Keys.F3 'Localizar
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick() 'Localiza quando o usuário pressiona

                    Case Keys.F5 'Reverte
                        e.SuppressKeyPress = True

                    Case Keys.F6 'Salvar
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick() 'Chama o botão salvar quando o usuário pressiona

                    Case Keys.F7 'Imprimir
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick() 'Chama o botão imprimir relatório quando o usuário pressiona

                    Case Keys.F8 'Excluir
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick() 'Chama o botão excluir quando o usuário pressiona

                    Case Keys.F10 'Padrão
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick() 'Chama o botão padrão

                    Case Keys.F11
                        e.SuppressKeyPress = True

                    Case Keys.F12
                        e.SuppressKeyPress = True

                    Case Keys.Escape 'Sair
                        e.SuppressKeyPress = True
                        If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick() 'Chama o botão sair quando o usuário pressiona
                        End If

                    ' Enter is the one key that leaves searching on, so moving off Txt_Id with
                    ' Enter runs the lookup in Txt_Id_LostFocus.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    ' Not suppressed, so these keys pass through to the control.
                    Case Keys.F4, Keys.F9 'Não utilizadas
                        Exit Select

                End Select
                ibln_control_search = True
            End If
        End If
    End Sub

    'Fecha o form
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close() 'Fecha este form
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' Checked after the rule call, so it reads the button text as the rule left it. "&" is
        ' removed so "&Novo" compares as "novo". Any other text sends focus to the acronym, not
        ' the code.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            If Me.Txt_Sigla.Enabled Then Me.Txt_Sigla.Focus()
        Else
            If Me.Txt_Id.Enabled Then Me.Txt_Id.Focus()
        End If
    End Sub

    'Salva os dados
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim intResult As Integer = -1
        ' A non-numeric code is saved as id 0.
        Dim dblId As Double = CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))

        intResult = Save(Me, istr_Table_Name, dblId, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' 1 is a completed save. 2 leads to the reactivation prompt, which defaults to No. Any
        ' other result leaves the toolbar as it is.
        If intResult = 1 Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf intResult = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate(New String() {istr_Table_Name}, dblId, "", "") Then
                    Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    'Exclui o registro. Um registro que possua relação não pode ser excluído ou um que esteja sendo usado em alguma cláusula de certeza que tornaria a integridade dos dados corrompidas.
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        If Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "", "", True) Then 'Faz a exclusão do registro
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    'Procedimentos e funções quando o botão localizar é pressionado
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
                                                                                                                        Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
                                                                                                                        Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
                                                                                                                        Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
                                                                                                                        Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' Dispatch goes by the sender's control name, lowercased, so renaming a toolbar button
        ' changes which branch it takes.
        Dim lMotivo_Click_Butao As String = sender.Name.ToString.ToLower

        If lMotivo_Click_Butao.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lMotivo_Click_Butao.Contains(CO_Btn_Manager_Next) Then
            ' A non-numeric code starts "next" from 0 and "previous" from 1.
            Call Localizar(CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf lMotivo_Click_Butao.Contains(CO_Btn_Manager_Previous) Then
            Call Localizar(CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf lMotivo_Click_Butao.Contains(CO_Btn_Manager_First) Then
            ' The id is ignored for first and last.
            Call Localizar(0, CO_Navigate_First)
        ElseIf lMotivo_Click_Butao.Contains(CO_Btn_Manager_Last) Then
            Call Localizar(0, CO_Navigate_Last)
        End If
        lMotivo_Click_Butao = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric code above zero can be marked as default; otherwise nothing happens.
        If IsNumeric(Me.Txt_Id.Text) Then
            If CDbl(Me.Txt_Id.Text) > 0 Then
                Call Set_Default_Registry(istr_Table_Name, CDbl(Me.Txt_Id.Text), "", "")
            End If
        End If
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        Call Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)))
    End Sub

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' A non-numeric text counts as 0 here, so it never starts a search.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                'Verifica se o valor digitado é maior que zero ou se o valor digitado é o mesmo ja pesquisado
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Call Localizar(CDbl(sender.Text)) 'Faz uma pesquisa para ver se o registro existe
                Else
                    Exit Sub
                End If
            Else
                ' A blank code is put back to "0". A non-blank value of zero or less is left
                ' unchanged.
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Remembered here so LostFocus can tell whether the code changed while the field had
            ' focus.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Call Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Only the description is handled here; the acronym box forces uppercase through
            ' CharacterCasing.
            sender.text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    ''' <summary>
    ''' Loads the record for Id, or navigates from it when Navigate_Type is given. The search runs
    ''' on the view when it exists, otherwise on the table.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim intResult As Integer = -1

        ' Off during the search, so the Focus() below and any focus moves made by Search do not
        ' call Localizar again.
        ibln_control_search = False
        intResult = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' On -1 the toolbar is not reset, and the fields keep whatever Search left in them.
        If intResult > -1 Then 'O código -1 é o erro fatal na consulta
            If intResult = 1 Then 'Sucesso na consulta e encontrou registro
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))
            ElseIf intResult = 0 Then 'Sucesso na consulta, porém não achou registro. Neste caso, vazio
                If Me.Txt_Id.Enabled Then
                    ' A miss resets the code to 0 and returns focus, but only when the field is
                    ' editable.
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If
            End If
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Runs after the toolbar rule, so the code field is locked whenever an owner criterion is
        ' set, whatever the result.
        If istr_Criterion_Owner.Trim.Length > 0 Then Me.Txt_Id.Enabled = False
        ibln_control_search = True
    End Sub

End Class
