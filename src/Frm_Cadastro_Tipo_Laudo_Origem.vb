' Drives a single-record maintenance form for one table: it loads, navigates, saves, reactivates,
' deletes, prints and marks a default record through the shared Mod_Query, Clas_Objetos and
' Clas_Pesquisa helpers. The constructor derives the table name from the form's Name, switches
' reads to a "vw_" view when one exists, and takes optional launch parameters from an owner form.
' Load then aligns the form with its owner, sets up the toolbar and, when an id was passed in,
' loads that record through Localizar. Toolbar clicks and keyboard shortcuts all converge on the
' same button handlers. The ibln_control_search flag and the idbl_Ctrl_Ids cache stop focus events
' on Txt_Id from starting searches while a shortcut or a load is in progress.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Rel
Partial Public Class Frm_Cadastro_Tipo_Laudo_Origem

    'vaiáveis globais do formulário
    Private istr_Criterion_Owner As String = String.Empty 'se caso crtério pai, adicione no conteúdo
    ''' <summary>
    ''' Id of the record last loaded, or the value Txt_Id held when it gained focus.
    ''' Txt_Id_LostFocus compares against it so an unchanged id is not searched again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While False, the focus handlers skip their select-all, search and capitalization work.
    ''' KeyDown and Localizar clear it while they move focus or fill controls, then set it back to
    ''' True.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that CallByName invokes with this form as its argument
    ''' when the form is closing; empty means nothing is called.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty 'No caso de form filho, nome do método que exclui o formulário do owner

    'Struture Do table
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Read source for searches, quoted in backticks like the table name; it is left empty when the
    ''' view does not exist, and the table is then read directly.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' This is filled by Initialize_Controls in the constructor.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    ''' <summary>
    ''' Parameters_Forms is optional; without it the form opens with no owner criterion, no id to
    ''' load and no owner callback.
    ''' </summary>
    Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        'Chamada de sistema, não remva esta linha.
        InitializeComponent()
        'Define o nome da tabela e a visão para inserção de novas colunas e nova tabelas
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Name.ToString) & "`"
        istr_View_Name = "`" & "vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' Clearing the view name makes every later IIf that tests its length fall back to the
        ' table.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If


        If Not IsNothing(Parameters_Forms) Then

            ' IIf turns Nothing into an empty string, so the later .Trim.Length checks never see
            ' Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id is stored and the toolbar restricted by the owner criterion; Load
            ' later uses the stored id to fetch the record.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Call Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        ' Initialize_Controls runs on the UI thread before Load, so ICtrl_Fields_Control_Search is
        ' set when Localizar passes that field to Mod_Query.Search.
        Call Initialize_Controls()

    End Sub
    Private Sub Initialize_Controls()
        ' The field list is built from the view when it exists, otherwise from the table, with the
        ' backticks removed in both cases.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
    Private Sub Frm_Cadastro_Tipo_Laudo_Origem_Load(sender As Object, e As EventArgs) Handles Me.Load
        'ao iniciar o formulário
        If Not Me.Owner Is Nothing Then 'alinha o cadastro com o formulário pai
            ' The form takes the owner's icon; centering applies only when the owner's name
            ' contains the list-form prefix, and it is then shifted 30 pixels down.
            Me.Icon = Me.Owner.Icon
            'modo de chamada por objeto
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Call Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If

        End If
        ' Without an owner criterion the toolbar gets its default state, keyed by the Excluir
        ' caption. With a criterion Txt_Id is locked, so the record comes only from the passed id
        ' or navigation.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If

        ' idbl_Ctrl_Ids is still zero here unless the constructor received a positive Id.
        If idbl_Ctrl_Ids > 0 Then
            'clique do usuáro na grade de resultados
            Call Localizar(idbl_Ctrl_Ids)
        End If
    End Sub
    ''' <summary>
    ''' Dispose runs after closing so the instance is released at once; the owner is brought forward
    ''' first so it regains the front.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Laudo_Origem_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Owner Is Nothing Then 'traz o formulário pai para frente
            Me.Owner.BringToFront()
        End If
        'liberar da memória esse formulário
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Laudo_Origem_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' FormClosing fires before FormClosed, so the owner is told to drop this form from its
        ' list while the form is still intact.
        If Not Me.Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me) 'retira o formulário da lista de formulários
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key navigates records, but only without Alt or Shift. These navigation
    ''' buttons are checked only for Enabled, while Ctrl+F3 also requires Visible. Ctrl+F3 is
    ''' handled only here, because the KeyDown Control branch has no F3 case.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Laudo_Origem_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.Control = True Then
            If e.Alt = False AndAlso e.Shift = False Then
                'Navegação no registro
                Select Case e.KeyCode
                    Case Keys.Up 'Primeiro
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left 'Anterior
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right 'Próximo
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down 'úLtimo
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3 'Localizar
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If

    End Sub
    Private Sub Frm_Cadastro_Tipo_Laudo_Origem_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then
            ' Cleared before PerformClick so that focus changes caused by the clicked action do
            ' not trigger Txt_Id's search; it is restored after the Select.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A 'Todos os registros
                    e.SuppressKeyPress = True
                Case Keys.N 'Novo
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L 'Localizar
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I 'Imprimir
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B 'Procurar
                    e.SuppressKeyPress = True
                Case Keys.P 'Padrão
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F behaves like Escape: when Fechar is disabled it starts a new record if
                ' Novo is usable, otherwise it closes the form.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys match but do nothing, and their key press is not suppressed, so it
                ' still reaches the focused control.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else

            ' F-keys, Escape and Enter act only when neither Alt nor Shift is held; with a
            ' modifier the keys pass through untouched.
            If e.Alt = False AndAlso e.Shift = False Then
                ibln_control_search = False
                'Controle de Push Button
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is turned back on before moving focus so the LostFocus and GotFocus
                    ' handlers run. Enter therefore acts like Tab and can trigger a Txt_Id lookup;
                    ' wrap is False, so focus stops at the last tab stop.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                End Select
                ibln_control_search = True

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        'botão fechar formulário
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Novo registro
        Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The clicked button's caption is compared in lower case with its "&" removed, for example
        ' "&Novo" becomes "novo". A match with CO_Rule_New focuses Txt_Id, any other caption
        ' focuses Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled = True Then
                Call Txt_Id.Focus()
            End If
        Else
            If Txt_Sigla.Enabled = True Then
                Call Txt_Sigla.Focus()
            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        'salvar e alterar registro       
        Dim lng_id_Return As Integer = -1
        ' A non-numeric id is sent to Save as 0.
        Dim Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)


        ' Only return values 1 and 2 change the form. Value 2 prompts to reactivate, with No as
        ' the default button, and only a successful reactivation resets the toolbar; any other
        ' value leaves it unchanged.
        lng_id_Return = Mod_Query.Save(Me, istr_Table_Name, Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        'altera o padrão do id registrado
        If lng_id_Return = 1 Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lng_id_Return = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Mod_Query.Save_Reactivate({istr_Table_Name}, Id, "", "") = True Then
                    Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        'exclui registro
        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) = True Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons and chooses the action by testing whether the lower-cased
    ''' button name contains each manager constant, in this order, so the first match wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) _
    Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        'buscar registro       
        Dim str_Name As String = sender.Name.ToString.ToLower

        If str_Name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            Call Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_Name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next falls back to id 0 when Txt_Id is not numeric, while Previous falls back to 1;
            ' First and Last ignore the current id.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf str_Name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf str_Name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            Call Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf str_Name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Call Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If

        str_Name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' A default record is set only for a numeric id greater than zero; blank or zero does
        ' nothing.
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Call Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        'Ao tocar duas vezes na barra de situação, mostra a data de cadastro, modificação e o usuário
        Call Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            ' Example: the field gained focus showing 12, so idbl_Ctrl_Ids is 12; typing 15
            ' triggers Localizar(15), while leaving 12 does nothing. A blank field is reset to "0"
            ' and a non-numeric one is left as is.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then Call Localizar(sender.Text)
            Else
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            Call sender.SelectAll()
            ' Captures the id shown on entry so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Call Mod_Head.Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the id box opens the search through the same Localizar button handler.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True : Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Sigla and Descricao share the select-all behavior, but only Descricao is re-cased on
    ''' leaving.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search = True Then Call sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Get_First_ToUpper rewrites the description text as the user leaves the field, unless a
        ' shortcut or a load is in progress.
        If ibln_control_search = True Then sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

    ''' <summary>
    ''' Public, so other forms and the search dialog can load a record by id or navigate with a
    ''' Navigate_Type. Focus handling is suspended for the whole call, so filling Txt_Id cannot
    ''' start a nested search.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional Navigate_Type As String = "")
        'Inicilaiza a rotina de pesquisa
        'Preenche os controles com os parâmetros
        Dim int_return As Integer = -1

        ibln_control_search = False
        ' The view is preferred over the table. The function is given the field list built at
        ' construction, the owner criterion and the navigation direction.
        int_return = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' A negative result leaves the controls and toolbar untouched. Otherwise 1 caches the id
        ' now shown, and 0 resets an editable Txt_Id to 0 and focuses it.
        If int_return > -1 Then
            If int_return = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf int_return = 0 Then
                If Txt_Id.Enabled = True Then
                    ' The integer 0 is converted to the text "0" by the implicit conversion.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If

            End If
            ' Any non-negative result resets the toolbar using the Localizar caption.
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Runs after every search so a form opened with an owner criterion keeps Txt_Id locked,
        ' even if the toolbar reset enabled it.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True

    End Sub

End Class
