' Windows Forms registration screen for one database table, whose name comes from the form's own
' name. The constructor builds the backticked table name and, if one exists, the name of a
' matching "vw_" view, reads the optional caller parameters and collects the controls that
' searches fill. Load positions the form, applies the toolbar rules and loads the caller's record
' through Localizar. Keyboard shortcuts map to toolbar buttons through PerformClick. The button
' handlers delegate saving, deleting, searching and navigation to Mod_Query and the shared
' helpers. The ibln_control_search flag mutes the Txt_Id focus handlers, such as automatic search
' and SelectAll, while shortcuts or searches are running.
Imports Falcon_Dic

Partial Public Class Frm_Cadastro_Tipo_Operacao_Regulador

#Region "Atributos"
    ''' <summary>
    ''' Filter criterion from the caller. When it is non-empty, Txt_Id is disabled after Load and
    ''' after each Localizar, and the criterion is passed as the filter to both Mod_Query.Search and
    ''' Search_Table_Dinamic.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Last known record id. It is set from the caller's Id, captured from Txt_Id on GotFocus and
    ''' updated after a successful search. Txt_Id_LostFocus compares against it so that leaving the
    ''' field with an unchanged id does not search again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Starts True. KeyDown and Localizar set it False while they work, so that focus changes they
    ''' cause do not trigger searches, SelectAll or title-casing, and they set it back to True
    ''' afterwards.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner that FormClosing calls by name, passing this form. When it is
    ''' empty, no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks. The backticks are stripped before the name is used to build
    ''' the view name and before it is passed to Get_Fields_Control.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backticked view name, or empty when no such view exists. When it is set, Localizar reads
    ''' from the view, while Save, Exclude, Padrao, printing and audit still use the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled by Initialize_Controls on the UI thread and passed to every Mod_Query.Search
    ''' call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#End Region

#Region "Construtor"
    ''' <summary>
    ''' Order matters here: the table name must exist before the view name is derived from it, and
    ''' both must be set before Initialize_Controls chooses between them. When Parameters_Forms is
    ''' Nothing, every field keeps its default, so no criterion is applied and no initial record is
    ''' loaded.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        'nome da Tabela
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"

        'Identifica se possui tabela sql de suporte, visão
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' For `abc`, the candidate view name is `vw_abc`. If Valid_Table_Exists rejects it, the
        ' view name is cleared, and every later check on its trimmed length falls back to the
        ' table.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        'Parâmetros de chamada Pai e Criterio de Filtro
        If Not IsNothing(Parameters_Forms) Then
            'Verifica o método a ser executado pós fechamento do formulário
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            'Criterion_Owner
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            'se o campo Id for maior que 0, é efetuado uma busca pelo resgitro
            If Parameters_Forms.Id > 0 Then
                'atribui o valor do id
                idbl_Ctrl_Ids = Parameters_Forms.Id

                'desabilita o botão novo e salvar
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Runs on the UI thread before Load, so Localizar always has the full field list.
        Initialize_Controls()
    End Sub
#End Region

#Region "Métodos Privados"
    ' Inicializa os Controles
    Private Sub Initialize_Controls()
        'retorna os objetos que são utilizados para leitura
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    'carrega formulário
    Private Sub Frm_Cadastro_Tipo_Operacao_Regulador_Load(sender As Object, e As EventArgs) Handles Me.Load
        'verifica se há formulário pai
        If Not Owner Is Nothing Then
            'Carrega o Ícone do Modulo
            Me.Icon = Owner.Icon

            ' Only owners whose name contains the list-form prefix cause centering. The form is
            ' then moved 30 pixels below the centered position.
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                'Centraliza o formulário com o Pai
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                'desloca o formulário 30 pontos para baixo
                Me.Top = (Me.Top + 30)
            End If

        End If

        'retira os botões da barra de ferramentas
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' With no criterion, the default button rule is applied using the Excluir button's
            ' text. The same routine runs after each toolbar action, using the text of the button
            ' that acted.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            'desabilita o ID para não ser manipulado
            Txt_Id.Enabled = False
        End If

        'Verifica se há ID a SER CONSULTADO
        If idbl_Ctrl_Ids > 0 Then
            ' The initial record loads only when the caller passed a positive Id, and it uses
            ' broad navigation. Localizar also refreshes idbl_Ctrl_Ids and the button state.
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub

    'Dispose no fechamento do formulário
    Private Sub Frm_Cadastro_Tipo_Operacao_Regulador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        'verifica se há formulário pai
        If Not Owner Is Nothing Then
            ' The owner is raised before this form disposes itself on the next line.
            Owner.BringToFront()
        End If

        'fecha o formulário
        Me.Dispose()
    End Sub

    ' Faz a liberação dos artefatos e trata os métodos de fechamento de formulário do pai
    Private Sub Frm_Cadastro_Tipo_Operacao_Regulador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' FormClosing fires before FormClosed, so the owner's callback receives this form before
        ' it is disposed.
        If Not Owner Is Nothing Then
            ' A blank or whitespace-only method name skips the callback.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' The call is late-bound, so Owner must expose a method with exactly this name
                ' that accepts this form as its single argument.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ' Movimenta o Registro para a Ação requerida
    Private Sub Frm_Cadastro_Tipo_Operacao_Regulador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Only Ctrl without Alt or Shift is handled on KeyUp. Ctrl+Up, Left, Right and Down map to
        ' the First, Previous, Next and Last buttons, and each is clicked only if enabled.
        If e.Control Then
            If Not e.Alt Then
                If Not e.Shift Then
                    Select Case e.KeyCode
                        Case Keys.Up
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        Case Keys.Left
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        Case Keys.Right
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        Case Keys.Down
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        ' Ctrl+F3 is handled here on KeyUp, while plain F3 is handled in the
                        ' KeyDown handler.
                        Case Keys.F3 ' Consulta
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                    End Select
                End If
            End If
        End If
    End Sub

    'direciona os atalhos relacionados ao modulo 
    Private Sub Frm_Cadastro_Tipo_Operacao_Regulador_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'verifica se foi pressionado a tecla control
        If e.Control Then
            ' The flag is cleared while a Ctrl shortcut is dispatched, so focus moves caused by
            ' the clicked button do not fire the Txt_Id auto-search or SelectAll.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action. Ctrl+C, D, G, H, M and O are not
                ' suppressed, so the focused control still receives them.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.B
                    e.SuppressKeyPress = True
                ' Because Ctrl+C is not suppressed, it still reaches the focused text box.
                Case Keys.C 'Copiar
                Case Keys.D
                Case Keys.E ' Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.F
                    ' Ctrl+F closes the form when Fechar is enabled. Otherwise it falls back to
                    ' Novo, if that button is enabled and visible; Escape uses the same fallback.
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    Else
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.G
                Case Keys.H
                Case Keys.I ' Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    ' Ctrl+L clicks the Localizar button, which opens the dynamic search dialog
                    ' rather than navigating.
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.M
                Case Keys.N ' Novo registro
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.O
                Case Keys.P ' Padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
            End Select
            ' The flag is restored after every Ctrl combination, including the ones with no
            ' action.
            ibln_control_search = True
        Else
            ' Plain keys are handled only when neither Alt nor Shift is held. Other combinations
            ' leave the flag untouched.
            If Not e.Alt Then
                If Not e.Shift Then
                    ' The shortcuts are: F2 new, F3 search, F6 save, F7 print, F8 delete, F10 set
                    ' default, and Escape close. F5, F11 and F12 are swallowed, and F4 and F9 do
                    ' nothing and are not suppressed.
                    ibln_control_search = False

                    Select Case e.KeyCode
                        Case Keys.F2 'Novo registro
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Case Keys.F3 'Pesquisar
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                        Case Keys.F5
                            e.SuppressKeyPress = True
                        Case Keys.F6 'Salvar
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                            End If
                        Case Keys.F7 'Imprimir
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                            End If
                        Case Keys.F8 'Excluir
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                            End If
                        Case Keys.F10 'Padrão
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                            End If
                        Case Keys.F11
                            e.SuppressKeyPress = True
                        Case Keys.F12
                            e.SuppressKeyPress = True
                        Case Keys.Escape
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                            Else
                                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        ' The flag is set True before moving focus, so the LostFocus of the
                        ' current field and the GotFocus of the next one run normally. For
                        ' example, typing 15 in Txt_Id and pressing Enter triggers Localizar(15).
                        Case Keys.Enter
                            ibln_control_search = True
                            e.SuppressKeyPress = True
                            ' This moves forward through tab-stop controls, including nested ones,
                            ' without wrapping, so on the last control focus stays where it is.
                            Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                        Case Keys.F4

                        Case Keys.F9

                    End Select
                    ' The flag is restored for any other plain key, since it was cleared above.
                    ibln_control_search = True
                End If
            End If
        End If
    End Sub
#End Region

#Region "Barra de Navegação"

    'Fechar Evento
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        ' Closing raises FormClosing, which runs the owner callback, and then FormClosed, which
        ' raises the owner and disposes this form.
        Me.Close()
    End Sub

    'Novo
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'evento
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        'focar o campo
        If Not sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            ' The button text is read after Rule_Button_Registration_Default has run. If the text,
            ' lowercased and without "&", equals CO_Rule_New, Txt_Id gets focus; otherwise
            ' Txt_Sigla does, and each only when enabled.
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If
    End Sub

    ''Salvar
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        'Critica os dados que serão salvos
        Dim iint_Salvar As Integer = -1
        ' Empty or non-numeric text gives 0, so "12" gives 12 and "" gives 0. This id is reused
        ' for reactivation below and is not read again.
        Dim idbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        'Salva os dados
        iint_Salvar = Mod_Query.Save(Me, istr_Table_Name, idbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' A result of 1 refreshes the buttons, and 2 offers to reactivate a deactivated record.
        ' Any other result leaves the form as it is.
        If iint_Salvar = 1 Then
            'habilita e desabilita os botões
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_Salvar = 2 Then
            ' The default button is No (Button2), so pressing Enter in the dialog declines
            ' reactivation.
            If MessageBox.Show("Este registro está desativado." & ControlChars.NewLine & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                'Reativa o Registro
                If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, idbl_Id, "", "") Then
                    'habilita e desabilita os botões
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    'Excluir
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        'Excluir informação
        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            ' The buttons are refreshed only when Exclude returns True. Non-numeric id text is
            ' sent as 0.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    'Localizar
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click
        ' One handler serves five buttons and chooses its branch by substring of the lowercased
        ' button name. The checks run in order (search, next, previous, first, last) and the first
        ' match wins.
        Dim cls_sender As String = sender.Name.ToString.ToLower

        If cls_sender.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            ' Search opens the dynamic search on the table, not the view, filtered by the
            ' criterion owner.
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf cls_sender.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' For Next, non-numeric id text falls back to 0.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf cls_sender.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' For Previous, the fallback is 1 instead of 0.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf cls_sender.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last pass 0, so only the navigation type determines the record.
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf cls_sender.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        cls_sender = Nothing
    End Sub

    'Imprimir
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Printing is delegated to the shared report routine with the backticked table name.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    'padrão
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        'verifica se é numérico e se é maior que zero
        If IsNumeric(Txt_Id.Text) Then
            'Atribui o Registro Padrão
            If Txt_Id.Text > 0 Then
                ' This is reached only for numeric text greater than zero. Empty text fails
                ' IsNumeric, and "0" fails the comparison.
                Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If
    End Sub

    'auditoria
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        'Buscar Histórico
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

#End Region

#Region "Controles Txt"

    'evento acionado quando o código for alterado
    Private Sub Txt_Id_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.LostFocus
        ' Leaving Txt_Id searches only when the flag is set, the value is numeric and positive,
        ' and it differs from the id captured on GotFocus. For example, entering on 7 and leaving
        ' with 7 does nothing, while leaving with 9 calls Localizar(9, "").
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = sender.text Then
                    'Localiza a Informação
                    Localizar(sender.Text, "")
                End If
            Else
                ' Empty text becomes "0". Other non-positive values are left unchanged.
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    'evento acionado quando o campo ID receber foco
    Private Sub Txt_Id_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.GotFocus
        ' While the flag is set, entering Txt_Id selects all its text, so typing replaces it, and
        ' records the current id as the baseline for LostFocus.
        If ibln_control_search Then
            sender.SelectAll()
            'guarda o código atual
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    'permite somente números no campo de ID
    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    'direciona os atalhos relacionados ao modulo 
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside Txt_Id clicks Localizar with no Enabled or Visible check, unlike the
        ' form-level shortcut.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub


    ' Os campos receberão Foco 
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        ' Sigla and Descricao select all their text on focus, except while a shortcut or search is
        ' running.
        If ibln_control_search Then sender.SelectAll()
    End Sub

    'Tratamento quando o campo perde o foco para que as primeiras letras de cada palavra sejam maiúsculas
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Descricao is wired to this handler, so Sigla is never title-cased. Title-casing is
        ' skipped while the flag is cleared.
        If ibln_control_search Then
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
#End Region

#Region "Métodos Públicos"

    'localiza o registro pelo código e pelo tipo de navegação
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim iint_Search As Integer = -1

        ' The flag is cleared so the Txt_Id.Focus call below does not run GotFocus or LostFocus
        ' logic, which would overwrite idbl_Ctrl_Ids or start a nested search.
        ibln_control_search = False
        'Busca o registro
        iint_Search = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' A result of -1 skips all handling, including the button refresh.
        If iint_Search > -1 Then
            ' A result of 1 means Search has filled Txt_Id, so the new id becomes the baseline.
            If iint_Search = 1 Then
                'Atribui o valor da chave primária
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

            ElseIf iint_Search = 0 Then
                ' A result of 0 resets Txt_Id to 0 and focuses it, but only when it is enabled.
                If Txt_Id.Enabled Then
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If
            End If
            'habilita e desabilita os botões
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If
        ' When a criterion is set, Txt_Id is disabled again whatever the search returned.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            'desabilita o ID para não ser manipulado
            Txt_Id.Enabled = False
        End If
        ' The flag is restored only after the search and the focus change, so the GotFocus raised
        ' by the focus change above ran with the flag cleared.
        ibln_control_search = True
    End Sub

#End Region

End Class
