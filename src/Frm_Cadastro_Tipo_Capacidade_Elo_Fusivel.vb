' Keeps the records of one lookup table in a Windows Forms editing screen, with the table, and a
' "vw_" view when one exists, both derived from the form's own name. The constructor resolves
' those names, reads the optional caller parameters and collects the search fields, and Load then
' positions the form and opens any record ID it was given. Toolbar clicks, keyboard shortcuts and
' focus changes on Txt_Id all end in Localizar, Save, Exclude or another shared routine. The
' ibln_control_search flag is shared by every handler: it is cleared while shortcuts and searches
' run, so the focus events those actions raise do not start further lookups or reformat text.
#Region "Librarys"
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel
Imports Falcon_Sys
#End Region

Partial Public Class Frm_Cadastro_Tipo_Capacidade_Elo_Fusivel
    

#Region "Privates"

#Region "Variables"

    ''' <summary>
    ''' Owner criterion from the caller, or empty. When it is set, it is passed to every search,
    ''' Txt_Id is locked, and the default toolbar rule is skipped on Load.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Last known record ID. It is set from the caller's parameters, recorded again on each Txt_Id
    ''' GotFocus and after each successful search, and read by Txt_Id_LostFocus to skip a lookup
    ''' when the ID has not changed.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While False, the focus handlers of the text boxes do nothing. It is cleared around shortcut
    ''' handling and Localizar, so focus moves caused by PerformClick or by loading a record do not
    ''' start a nested search.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called through CallByName when this form closes. An
    ''' empty value means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Table name wrapped in backticks, and used as given for Save, Exclude, print and audit. Code
    ''' that needs the bare name strips the backticks first.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' View name in backticks, or empty when the view does not exist. An empty value makes the
    ''' search code fall back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled by Initialize_Controls in the constructor. Localizar passes it to Search.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing
#End Region

#Region "SubRotines"

#End Region

#End Region

#Region "Constructor"
    ''' <summary>
    ''' InitializeComponent must run first, because Me.Name, from which the table name is built, is
    ''' set by the designer code. For example, if Normalize_Table_Name returns X, the table is `X`
    ''' and the candidate view is `vw_X`.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        '< Construtor: Chamada obrigatória do Designer. >
        InitializeComponent()

        '< Obtendo o Nome da Tabela referendo ao Formulário. >
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"

        '< Obtendo o Nome da View por meio do Nome da Tabela referendo ao Formulário. >
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' Clearing the name here is the only signal the rest of the form uses to choose the table
        ' over the view.
        If Not Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            ' Null strings from the caller become empty strings, so the later .Trim calls on these
            ' fields cannot meet Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' An ID, and the toolbar adjustment for the owner criterion, are taken only for a
            ' positive ID. A zero or negative ID opens the form empty.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        '< Carregando os Campos de Pesquisa. >
        Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Must run after the view check in the constructor, because it picks the view or the table
    ''' name as it stands at that moment.
    ''' </summary>
    Private Sub Initialize_Controls()
        ' The search field controls are taken from the view when it exists, otherwise from the
        ' table. In both cases the backticks are removed before the name is passed on.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
#End Region

#Region "Event Form"

    ''' <summary>
    ''' The form takes the owner's icon. When the owner's name contains the list prefix, the form is
    ''' centred on the owner and moved 30 pixels down. After this, a positive ID from the
    ''' constructor is loaded with broad navigation.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Barramento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '< Definindo o ícone do form. >
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon

            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If
        ' The default button layout is applied only when no owner criterion is set. Otherwise
        ' Txt_Id is locked, so the record being edited cannot be switched.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Me.Txt_Id.Enabled = False
        End If

        '< Carregando algum ID quando existir. >
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
    End Sub

    ''' <summary>
    ''' Runs after FormClosing. The owner is brought back to the front before this form is disposed.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Barramento_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Barramento_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' CallByName is late-bound, so the owner must expose a public method of that name that
        ' accepts this form as its one argument. Otherwise a runtime error is raised while the
        ' form is closing.
        If Not Me.Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key moves between records, and Ctrl+F3 opens the search. A button is
    ''' clicked only when it is enabled, so the shortcuts follow the toolbar state.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Barramento_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Me.KeyUp
        If e.Control Then
            ' Combinations that also hold Alt or Shift are ignored.
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up 'Primeiro Registro.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left 'Anterior Registro.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right 'Próximo Registro.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down 'Último Registro.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3 'Pesquisar.
                        e.SuppressKeyPress = True
                        ' Search also requires the button to be visible, since the button can be
                        ' hidden when it does not apply.
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl shortcuts and plain function keys run the matching toolbar buttons. Each is guarded by
    ''' Enabled and Visible, and the whole block runs with ibln_control_search cleared, then sets it
    ''' back.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Barramento_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Me.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A is swallowed without any action.
                Case Keys.A 'Todos
                    e.SuppressKeyPress = True

                Case Keys.N 'Novo
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E 'Excluir.
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L 'Localizar.
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I 'Imprimir.
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B 'Bdgd.
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()

                Case Keys.P 'Padrão.
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                ' When Fechar is disabled, Ctrl+F clicks Novo instead of closing, if Novo is
                ' available.
                Case Keys.F 'Fechar.
                    e.SuppressKeyPress = True
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' Ctrl+C, D, G, H, M and O have empty cases. They are neither handled nor
                ' suppressed, so they still reach the focused control.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O

            End Select
            ibln_control_search = True
        Else
            ' Plain keys are handled only when neither Alt nor Shift is held.
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode

                    Case Keys.F2 'Novo.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3 'Pesquisar.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    ' F5, F11 and F12 are suppressed with no action.
                    Case Keys.F5
                        e.SuppressKeyPress = True

                    Case Keys.F6 'Salvar.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    Case Keys.F7 'Imprimir.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Keys.F8 'Excluir.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F10 'Padrão.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    Case Keys.F11
                        e.SuppressKeyPress = True

                    Case Keys.F12
                        e.SuppressKeyPress = True
                    ' Escape follows the same rule as Ctrl+F.
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' The flag is set back before focus moves, so the next field's GotFocus
                    ' selects its text. Leaving Txt_Id this way also runs its lookup.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    ' F4 and F9 have empty cases and are not suppressed.
                    Case Keys.F4

                    Case Keys.F9
                End Select
                ' Restores the flag for every key that reached this branch, including keys with no
                ' case.
                ibln_control_search = True
            End If
        End If
    End Sub
#End Region

#Region "Events Control of Bars Commands"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        ' Closing raises FormClosing and then FormClosed, which notify the owner and dispose the
        ' form.
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        '< Desabilitar os botões de comandos e habilitar o necessário quando a função estiver disponível. >
        Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The sender's caption is lowercased and its "&" mnemonic removed before the comparison,
        ' so "&Novo" becomes "novo". A match focuses Txt_Id, and any other caption focuses
        ' Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            If Me.Txt_Sigla.Enabled Then Me.Txt_Sigla.Focus()
        Else
            If Me.Txt_Id.Enabled Then Me.Txt_Id.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_resutl_insert_update As Integer = -1
        ' Non-numeric text becomes 0. For example, "abc" gives 0 and "12" gives 12.
        Dim dbl_Id As Double = CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))

        '< Salvando o registro atual. >
        int_resutl_insert_update = Save(Me, istr_Table_Name, dbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' Only results 1 and 2 change the screen. Any other result leaves the toolbar as it is.
        If int_resutl_insert_update = 1 Then '< Se o Item Já Existir -> Desabilitar os Botões de Comando. >
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf int_resutl_insert_update = 2 Then '< Se este Registro Estiver Desativado -> Questionar a Recuperação. >
            ' The default button is No, so pressing Enter on this prompt does not reactivate the
            ' record.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?",
            Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The buttons are reset only if the reactivation reports success.
                If Save_Reactivate({istr_Table_Name}, dbl_Id, "", "") Then Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The ID falls back to 0 when the text is not numeric. The buttons are reset only when
        ' Exclude returns True.
        If Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "", "", True) Then
            '< Desabilitar os botões de comandos e habilitar o necessário quando a função estiver disponível. >
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons and picks the action from the lowercased button name. The
    ''' first matching constant wins, so the order of these tests matters if one name contains more
    ''' than one constant.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
    Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim str_Name As String = sender.Name.ToString.ToLower
        If str_Name.Contains(CO_Btn_Manager_Search) Then
            ' Opens the dynamic search over the table, filtered by the owner criterion, instead of
            ' calling Localizar directly.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_Name.Contains(CO_Btn_Manager_Next) Then
            ' The current ID is the starting point, with 0 when the text is not numeric.
            Localizar(CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf str_Name.Contains(CO_Btn_Manager_Previous) Then
            ' The fallback here is 1, unlike the 0 used for Next.
            Localizar(CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf str_Name.Contains(CO_Btn_Manager_First) Then
            ' The first and last records do not depend on a current ID, so 0 is passed.
            Localizar(0, CO_Navigate_First)
        ElseIf str_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        str_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    ''' <summary>
    ''' A record is marked as the default only when Txt_Id holds a positive number.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Me.Txt_Id.Text) Then
            If CDbl(Me.Txt_Id.Text) > 0 Then
                Set_Default_Registry(istr_Table_Name, CDbl(Me.Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' The data dialog is modal and owned by this form, and it is built with empty and zero
        ' arguments.
        Dim Frm_Dados As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        Frm_Dados.ShowDialog(Me)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit of the current ID, or of 0 when the text
        ' is not numeric.
        Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)))
    End Sub
#End Region

#Region "Events Control of Mask Text Elements"

    ''' <summary>
    ''' When the flag is set and the text is a positive number that differs from idbl_Ctrl_Ids, the
    ''' record is loaded. For example, entering with 5 and leaving with 8 loads 8, and leaving with
    ''' 5 does nothing. Empty text becomes "0". Other non-numeric text is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not (idbl_Ctrl_Ids = CDbl(sender.text)) Then
                    Localizar(sender.Text)
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The ID is recorded on entry, so LostFocus can tell whether the user changed it.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    ''' <summary>
    ''' F3 inside Txt_Id clicks Localizar without the Enabled and Visible checks that the form-level
    ''' shortcut uses.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        ' Skipped while the flag is cleared, so programmatic focus does not select the text.
        If ibln_control_search Then sender.SelectAll
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As EventArgs) _
    Handles Txt_Descricao.LostFocus
        ' Only Txt_Descricao is reformatted through Get_First_ToUpper. Skipping it while the flag
        ' is False keeps text loaded by Localizar unchanged.
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub
#End Region

#Region "Search, and Locate of Form"
    ''' <summary>
    ''' Called from Load, the navigation buttons and Txt_Id_LostFocus. The flag is cleared for the
    ''' whole call, so filling the fields and moving focus do not start another search. The view is
    ''' searched when it exists, otherwise the table.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim int_resutl_search As Integer = -1

        ibln_control_search = False
        int_resutl_search = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 changes nothing. Any non-negative result resets the toolbar.
        If int_resutl_search > -1 Then
            If int_resutl_search = 1 Then
                ' Result 1 records the loaded ID, so leaving Txt_Id without a change does not
                ' search again.
                idbl_Ctrl_Ids = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)
            ElseIf int_resutl_search = 0 Then
                If Me.Txt_Id.Enabled Then
                    ' Result 0 clears the ID to 0 and returns focus to Txt_Id when it is editable.
                    ' The flag is still False here, so the focus handlers of Txt_Id skip their
                    ' work.
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        '< Caso seja definido por Minuta durante as operações de Minuta >
        If istr_Criterion_Owner.Trim.Length > 0 Then Me.Txt_Id.Enabled = False

        ' The flag is set back even when the search returned -1.
        ibln_control_search = True

    End Sub
#End Region

End Class
