' A record-editing form that loads, saves, deletes, navigates, prints and audits rows of one
' table, whose name comes from the form's own name. The constructor resolves the table name and an
' optional view, takes caller parameters and captures the field controls. Load then shows a preset
' record, and every toolbar button and keyboard shortcut funnels into the shared Mod_Query
' helpers. The flag ibln_control_search is cleared while shortcuts or searches run, so that focus
' changes they cause do not start more searches, select text or reformat fields. When an owner
' criterion is given, Txt_Id stays locked to the owner's record.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Structure_Table

Partial Public Class Frm_Cadastro_Tipo_Laudo

#Region " Variáveis "

    Private istr_Criterion_Owner As String = String.Empty           'Recebe a Propriedade que nomeia o objeto pai, caso o form seja aberto de algum outro local.
    ''' <summary>
    ''' Holds the id last loaded by Localizar or seen when Txt_Id got focus; Txt_Id_LostFocus
    ''' compares against it to tell whether the user typed a new id.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0                             'Recebe o controle Id
    ''' <summary>
    ''' Cleared while shortcuts and searches run so that the focus events they trigger do nothing;
    ''' always set back to True afterwards.
    ''' </summary>
    Private ibln_control_search As Boolean = True                   'Controla a pesquisa dos registros no textbox
    Private istr_Method_Exclude_Form_List As String = String.Empty  'Recebe o Metodo para atualizar o Grid no Form Pai
    Private istr_Table_Name As String = String.Empty                'Recebe o nome da tabela do form
    Private istr_View_Name As String = String.Empty                 'Recebe o nome da view da tabela do form
    ''' <summary>
    ''' Filled once by Initialize_Controls and then handed to every Mod_Query.Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing      'Matriz para armazena as informações de cada controle da Tabela

#End Region

#Region " Eventos do Form "

    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        Me.istr_Table_Name = "`" + Normalize_Table_Name(Me.Name) + "`"
        Me.istr_View_Name = "`vw_" + Me.istr_Table_Name.Replace("`", "") + "`"

        ' Clearing the view name is the signal used by Initialize_Controls and Localizar to fall
        ' back to the table when no such view exists.
        If Not Valid_Table_Exists(Me.istr_View_Name) Then
            Me.istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' A missing string becomes "" so later Trim.Length checks never meet Nothing.
            Me.istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            Me.istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive id is kept; it makes Load open that record and sets the toolbar up
            ' for the owner criterion.
            If Parameters_Forms.Id > 0 Then
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If

        ' Get_Fields_Control runs on the UI thread in the constructor, so
        ' ICtrl_Fields_Control_Search is filled before Load calls Localizar.
        Call Me.Initialize_Controls()


    End Sub

    Private Sub Initialize_Controls()

        ' Backticks are stripped here because field lookup takes a bare name, while Search later
        ' receives the quoted name.
        Me.ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")))

    End Sub

    Private Sub Frm_Cadastro_Tipo_Laudo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            ' Centering happens only when the owner's name contains the list-form prefix, and the
            ' form is then shifted 30 pixels down.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without an owner criterion the toolbar starts in its default state; with one, the id box
        ' is locked so the user cannot leave the owner's record.
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If

        ' Runs after the toolbar setup above, so the search result can adjust the toolbar again.
        If Me.idbl_Ctrl_Ids > 0 Then Call Me.Localizar(Me.idbl_Ctrl_Ids, CO_Navigate_Broad)


    End Sub

    Private Sub Frm_Cadastro_Tipo_Laudo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Me.Owner IsNot Nothing Then
            Me.Owner.BringToFront()
        End If
        ' Dispose runs after FormClosing, so the owner callback there still sees a live form.
        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Laudo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Me.Owner IsNot Nothing Then
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Late-bound call: the stored name must be a public method on the owner that takes
                ' this form as its single argument, otherwise CallByName raises an error while
                ' closing.
                CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Laudo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Ctrl+arrow keys map to first, previous, next and last record, and Ctrl+F3 to search,
        ' each only when that button is enabled.
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up : e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left : e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right : e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down : e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3 : e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Laudo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.Control Then
            ' The flag is cleared so that any focus moves caused by PerformClick do not start a
            ' search in Txt_Id_LostFocus.
            Me.ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action, while C, D, G, H, M and O pass
                ' through unsuppressed.
                Case Keys.A : e.SuppressKeyPress = True
                Case Keys.N : e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S : e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E : e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L : e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I : e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B : e.SuppressKeyPress = True
                Case Keys.P : e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F : e.SuppressKeyPress = True
                    ' Ctrl+F works like Escape: when Close is disabled it presses New instead of
                    ' closing.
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
            Me.ibln_control_search = True
        Else
            If Not e.Alt AndAlso Not e.Shift Then
                Me.ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2 : e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3 : e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5 : e.SuppressKeyPress = True
                    Case Keys.F6 : e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7 : e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8 : e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10 : e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11 : e.SuppressKeyPress = True
                    Case Keys.F12 : e.SuppressKeyPress = True
                    Case Keys.Escape : e.SuppressKeyPress = True
                        If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is set True before moving focus, so the LostFocus that
                    ' SelectNextControl fires on Txt_Id does run the search for the typed id.
                    Case Keys.Enter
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

#Region " Eventos Click da Barra no Form "

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text)

        ' The caption is read after the toolbar rule has run, lower-cased with its & mnemonic
        ' removed, for example "&Abc" becomes "abc". If it equals CO_Rule_New, focus goes to
        ' Txt_Id, otherwise to Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Me.Txt_Id.Enabled Then
                Me.Txt_Id.Focus()
            End If

        Else
            If Me.Txt_Sigla.Enabled Then
                Me.Txt_Sigla.Focus()
            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim integer_result_execution As Integer = -1
        ' A blank or non-numeric id is sent as 0.
        Dim dbl_last_id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        integer_result_execution = Mod_Query.Save(Me, Me.istr_Table_Name, dbl_last_id)

        ''Se não ocorreu erros de gravação de dados, ve retorno como 1 (UPDATE) ou 2 (INSERT)
        If integer_result_execution = 1 Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text)

        ElseIf integer_result_execution = 2 Then
            ' A result of 2 leads to the reactivation prompt, with No as the default button. Any
            ' other result except 1 leaves the toolbar as it is so the user can correct the data.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                If Mod_Query.Save_Reactivate(New String() {Me.istr_Table_Name}, dbl_last_id) Then
                    Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text)

                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar is reset only when the delete reports success; a non-numeric id is sent as
        ' 0.
        If Mod_Query.Exclude(Me, Me.istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))) Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click

        Dim str_name_button As String = sender.Name.ToString.ToLower

        ' Dispatch is by lower-cased button name, and the first matching constant wins, so the
        ' order of these checks matters.
        If str_name_button.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner)
        ElseIf str_name_button.Contains(CO_Btn_Manager_Next) Then
            Me.Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf str_name_button.Contains(CO_Btn_Manager_Previous) Then
            ' Previous falls back to id 1 when the box is not numeric, while Next falls back to 0.
            Me.Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf str_name_button.Contains(CO_Btn_Manager_First) Then
            ' First and Last pass id 0 because the navigation type alone picks the row.
            Me.Localizar(0, CO_Navigate_First)
        ElseIf str_name_button.Contains(CO_Btn_Manager_Last) Then
            Me.Localizar(0, CO_Navigate_Last)
        End If
        str_name_button = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Marking a default needs a numeric id above zero; blank, text, zero or negative ids do
        ' nothing.
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Call Set_Default_Registry(Me.istr_Table_Name, Convert.ToDouble(Txt_Id.Text))
            End If
        End If


    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        Call Visualize_Audit(Me, Me.istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))

    End Sub

#End Region

#Region " Eventos dos Campos "

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus

        If Me.ibln_control_search Then
            ' A search runs only for a positive id that differs from the one recorded on GotFocus.
            ' For example, focus on 5 and leave 5 and nothing happens; change it to 7 and
            ' Localizar(7) runs. An empty box is reset to "0", while other non-positive text is
            ' left as typed.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not Me.idbl_Ctrl_Ids = Convert.ToDouble(sender.text) Then
                    Call Localizar(Convert.ToDouble(sender.Text))
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If

    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If Me.ibln_control_search Then
            sender.SelectAll()
            ' Records the id on entry so LostFocus can detect whether it changed.
            Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress

        Integer_Only(e.KeyChar)

    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If Me.ibln_control_search Then sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is reformatted on leaving; Txt_Sigla gets text selection on entry but
    ''' keeps its text as typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If Me.ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString)
    End Sub

#End Region

#Region " Métodos "

    ''' ----------------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Método para localizar um registro
    ''' </summary>
    ''' <param name="Id">Código do registro a ser localizado</param>
    ''' ----------------------------------------------------------------------------------------------------------------
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim integer_result_execution As Integer = -1
        ' Cleared so that filling fields and moving focus during the search cannot start a nested
        ' search.
        Me.ibln_control_search = False
        integer_result_execution = Mod_Query.Search(Me, Me.ICtrl_Fields_Control_Search, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name), Id, Me.istr_Criterion_Owner, Navigate_Type)
        ' A result of -1 leaves the form and toolbar untouched. A result of 1 remembers the loaded
        ' id, and 0 resets the id box to 0 and focuses it, if it is enabled; both 0 and 1 refresh
        ' the toolbar.
        If integer_result_execution > -1 Then
            If integer_result_execution = 1 Then
                Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf integer_result_execution = 0 Then
                If Me.Txt_Id.Enabled Then
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If
            End If
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If

        ' Applied after the toolbar rule so that, under an owner criterion, the id box ends up
        ' disabled whatever state that rule left it in.
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then Me.Txt_Id.Enabled = False
        Me.ibln_control_search = True

    End Sub


#End Region

End Class
