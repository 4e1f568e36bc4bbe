' A data-entry form for one table, plus an optional view whose name is built from the table name.
' The constructor resolves the table and view names and reads the optional parameters: an owner
' criterion, a starting id, and a method to call on the owner when the form closes. It then
' collects the search controls before Load runs. Keyboard handlers and toolbar buttons feed a few
' library calls, each keyed by the table name and the numeric value of Txt_Id. Localizar is the
' single lookup path, used by Load, the navigation buttons and Txt_Id losing focus.
' ibln_control_search and idbl_Ctrl_Ids are the shared state that keeps those focus events from
' starting extra searches.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Rel

''' <summary>
''' Data-entry form for one table. The table and optional view names come from the form name. The
''' controls used by searches are collected in the constructor.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Unc_Movimento
    ''' <summary>
    ''' Holds the owner criterion, or an empty string when none was given. When it is non-empty,
    ''' Txt_Id is disabled and the criterion is passed to both Search and Search_Table_Dinamic.
    ''' </summary>
    Private istr_Criterion_Owner                                                      As String = ""
    ''' <summary>
    ''' Holds the last id this form knows about: first the id from the parameters, then the id seen
    ''' when Txt_Id gained focus, then the id of the last record Search found. Txt_Id_LostFocus
    ''' compares against it so that leaving the box with an unchanged value does not search again.
    ''' </summary>
    Private idbl_Ctrl_Ids                                                             As Double = 0
    ''' <summary>
    ''' Gates the Txt_Id and text-field focus handlers, which act only while this is True. It is set
    ''' False during key handling and during Localizar, so focus changes caused by PerformClick or
    ''' by Search do not start nested searches or rewrite text.
    ''' </summary>
    Private ibln_control_search                                                       As Boolean = True
    ''' <summary>
    ''' Name of a method that FormClosing calls on the owner through CallByName, passing this form
    ''' as the argument. An empty value means nothing is called.
    ''' </summary>
    Private istr_Method_Exclude_Form_List                                             As String = ""
    ''' <summary>
    ''' Table name wrapped in backticks. For example, if the normalized form name is abc, this holds
    ''' `abc`.
    ''' </summary>
    Private istr_Table_Name                                                           As String = ""
    ''' <summary>
    ''' View name built as `vw_` plus the bare table name, e.g. `vw_abc`. It is left empty when that
    ''' view does not exist, and every consumer falls back to the table in that case.
    ''' </summary>
    Private istr_View_Name                                                            As String = ""
    ''' <summary>
    ''' Filled once by Initialize_Controls in the constructor and passed to every Search call in
    ''' Localizar, so it must exist before Load can look up a record.
    ''' </summary>
    Private ICtrl_Fields_Control_Search()                                             As Control = Nothing

    ''' <summary>
    ''' The order matters here. The names are resolved first because both the parameter handling and
    ''' Initialize_Controls read them, and the controls are collected last, before Load can call
    ''' Localizar.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()

        'Normalizar o Nome da tabela e View apartir do Nome do Formulario.
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' The backticks added on the line above are stripped first, so the result is `vw_abc`
        ' rather than `vw_`abc``.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        'Verificar se vai usar a view!
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            ' An empty view name makes Initialize_Controls and Localizar use the table instead.
            istr_View_Name = ""
        End If

        'Verificar se recebeu parametros!
        If Not IsNothing(Parameters_Forms) Then
            'Metodo para ser processado antes do Fechameto da janela!
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            'Criterio descrito separado por virgula para pode dar busca direcionada!
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            'Verificar se existe ID de edição vindo como parametro. Neste caso pra ja localizar o registro!
            If Parameters_Forms.Id > 0 Then
                ' The id is only stored here; the lookup itself is done by Load through Localizar
                ' once the form is shown.
                idbl_Ctrl_Ids = Parameters_Forms.Id

                'Tratamento para o botão salvar fique correto!
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Instanciar o objeto Controls antes do Load!
        ' Localizar reads the array this call fills.
        Initialize_Controls()
    End Sub

    ''' <summary>
    ''' Chooses the same source that Localizar searches, the view when it exists and otherwise the
    ''' table, so the collected controls and the searched source agree. The backticks are removed
    ''' for this call, whereas Localizar passes the names with their backticks.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

#Region "Form Events"
    ''' <summary>
    ''' On load, the form copies the owner's icon and adjusts the toolbar and Txt_Id according to
    ''' the criterion. It then opens the record whose id came in the parameters.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Unc_Movimento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon

            ' Centering happens only when the owner's name contains the list prefix constant.
            ' After centering, the form is moved 30 pixels lower.
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without a criterion the toolbar is reset, using the Excluir button text as the rule
        ' name. With a criterion, Txt_Id is disabled so the id cannot be typed by hand.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' A starting id above 0 is looked up with broad navigation; an id of 0 leaves the form
        ' empty.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub

    ''' <summary>
    ''' FormClosed raises the owner back to the front and then disposes this form.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Unc_Movimento_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        'Verificar qual o fomulario anterior da pilha!
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' FormClosing runs before FormClosed, so the owner's method receives this form before Dispose
    ''' is called. The call is late-bound by name, and it is made only when both an owner and a
    ''' method name exist.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Unc_Movimento_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Me.Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub
#End Region

#Region "Form KeyDown"
    ''' <summary>
    ''' Ctrl plus an arrow key is handled only when neither Alt nor Shift is held. Each arrow clicks
    ''' its navigation button, and only if that button is enabled. Ctrl+F3 is also handled here,
    ''' because the Ctrl branch of KeyDown has no F3 case.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Unc_Movimento_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        '##> CTRL + [seta]
        If e.Control Then
            If Not e.Alt Then
                If Not e.Shift Then
                    Select Case e.KeyCode
                        Case Keys.Up                                            '##> Touch -> [CTRL]+[seta_cima] Menu no Topo 
                            'Chamar Evento do botão!
                            e.SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                        Case Keys.Left                                          '##> Touch -> [CTRL]+[seta_esquerda]
                            'Chamar Evento do botão!
                            e.SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                        Case Keys.Right                                         '##> Touch -> [CTRL]+[seta_direita]
                            'Chamar Evento do botão!
                            e.SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                        Case Keys.Down                                          '##> Touch -> [CTRL]+[seta_baixo] Menu a baixo 
                            'Chamar Evento do botão!
                            e.SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                        Case Keys.F3                                            '##> Touch -> [CTRL]+[f3]
                            'Chamar Evento do botão!
                            e.SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End Select
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' ibln_control_search is cleared while a shortcut runs, so any focus change caused by
    ''' PerformClick does not fire a Txt_Id lookup; it is set back to True after the Select. Ctrl+A
    ''' and Ctrl+B are suppressed and do nothing. Ctrl with C, D, G, H, M or O is matched but not
    ''' suppressed, so those keys still reach the focused control.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Unc_Movimento_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        'Tratar OUTRAS CONDIÇÕES!

        '##> CTRL + [KEY]
        If e.Control Then
            'Desligar o Search!
            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.A                                                 '##> Touch -> [A]
                    'Combinação usada como padrão!
                    e.SuppressKeyPress = True

                Case Keys.N                                                 '##> Touch -> [N]
                    'Chamar Evento do botão!
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S                                                 '##> Touch -> [S]
                    'Chamar Evento do botão!
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E                                                 '##> Touch -> E
                    'Chamar Evento do botão!
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L                                                 '##> Touch -> L
                    'Chamar Evento do botão!
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I                                                 '##> Touch -> [CTRL]+[i]
                    'Chamar Evento do botão!
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B                                                 '##> Touch -> B
                    e.SuppressKeyPress = True

                Case Keys.P                                                 '##> Touch -> P
                    'Chamar Evento do botão!
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.F                                                 '##> Touch -> [CTRL]+[f] FECHAR / [CTRL]+[SHIFT]+[F]
                    'Chamar Evento do botão!
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled, Ctrl+F clicks Novo instead, if Novo is enabled and
                    ' visible; otherwise it closes the form.
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                Case Keys.C                                                 '##> Touch -> C

                Case Keys.D                                                 '##> Touch -> D

                Case Keys.G                                                 '##> Touch -> G

                Case Keys.H                                                 '##> Touch -> [CTRL]+[h] Menu AJUDA 

                Case Keys.M                                                 '##> Touch -> M

                Case Keys.O                                                 '##> Touch -> O

            End Select

            'Ligar o Search!
            ibln_control_search = True
        ElseIf Not e.Alt Then
            '##> [Keys]
            If Not e.Shift Then
                'Desligar o Search!
                ibln_control_search = False

                ' Function keys are handled only when no modifier key is held. F4 and F9 pass
                ' through unchanged, while F5, F11 and F12 are swallowed without any action.
                Select Case e.KeyCode
                    Case Keys.F2                                            ''##> Touch -> [F2] Novo 
                        e.SuppressKeyPress = True
                        'Chamar Evento do botão!
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3                                            ''##> Touch -> [F3] Procurar 
                        e.SuppressKeyPress = True
                        'Chamar Evento do botão!
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    Case Keys.F4                                            ''##> Touch -> [F4]  

                    Case Keys.F5                                            ''##> Touch -> [F5]  
                        'Combinação usada como padrão!
                        e.SuppressKeyPress = True

                    Case Keys.F6                                            ''##> Touch -> [F6] Salvar 
                        e.SuppressKeyPress = True
                        'Chamar Evento do botão!
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    Case Keys.F7                                            ''##> Touch -> [F7] Imprimir 
                        e.SuppressKeyPress = True
                        'Chamar Evento do botão!
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Keys.F8                                            ''##> Touch -> [F8] Excluir 
                        e.SuppressKeyPress = True
                        'Chamar Evento do botão!
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F9                                            ''##> Touch -> [F9]  

                    Case Keys.F10                                           ''##> Touch -> [F10] Padrão 
                        e.SuppressKeyPress = True
                        'Chamar Evento do botão!
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    Case Keys.F11                                           ''##> Touch -> [F11] Tela Inteira 
                        e.SuppressKeyPress = True

                    Case Keys.F12                                           ''##> Touch -> [F12] 
                        e.SuppressKeyPress = True

                    Case Keys.Escape                                        ''##> Touch -> [Esc]/Fechar
                        'Chamar Evento do botão!
                        e.SuppressKeyPress = True
                        ' Esc follows the same rule as Ctrl+F: it clicks Novo while Fechar is
                        ' disabled, and closes the form otherwise.
                        If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' The flag is set back to True before the focus moves because
                    ' SelectNextControl raises LostFocus at once. This lets Enter on Txt_Id
                    ' trigger the lookup the same way Tab does.
                    Case Keys.Return                                        ''##> Touch -> [ENTER]  
                        ibln_control_search = True
                        'Substituir por TAB - Focus next Control
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                End Select

                'Ligar o Search!
                ibln_control_search = True
            End If
        End If
    End Sub
#End Region

#Region "ToolStrip"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        'Fechar Formulário
        Me.Close()
    End Sub

    ''' <summary>
    ''' After the default rule runs with the Novo text, focus goes to Txt_Id when the sender's text,
    ''' lowercased and without &amp;, equals CO_Rule_New. Otherwise it goes to Txt_Sigla. Either
    ''' field receives focus only if it is enabled.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        'Setar foco
        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled = True Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled = True Then Txt_Sigla.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Saves the form's fields against the table. A result of 1 resets the toolbar, and 2 offers to
    ''' reactivate the record, with No as the default button. Any other result leaves the form
    ''' unchanged.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim iint_Result_Operation                           As Integer = -1
        ' Non-numeric text becomes 0; for example "12" gives 12 and an empty box gives 0.
        Dim idbl_Id                                         As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        iint_Result_Operation = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, idbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If iint_Result_Operation = 1 Then                                           '##> Sucesso
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_Result_Operation = 2 Then                                       '##> Registro Desativado
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?",
                                Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                MessageBoxButtons.YesNo,
                                MessageBoxIcon.Question,
                                MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' The toolbar is reset only when reactivation reports success.
                If Falcon_Dic.Mod_Query.Save_Reactivate({istr_Table_Name}, idbl_Id, "", "") Then
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset with the Excluir text only when Exclude reports success. An id that
        ' is not numeric is sent as 0.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            '##> Sucesso
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons and dispatches on the lowercased button name. The tests run
    ''' in order and the first constant found in the name wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
                                                                                               Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        If sender.Name.ToString.ToLower.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then                       '##> Botão Pesquisar
            Call Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf sender.Name.ToString.ToLower.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then                     '##> Botão Proximo
            ' Next starts from the current id, or from 0 when Txt_Id is not numeric.
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf sender.Name.ToString.ToLower.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then                 '##> Botão Anterior
            ' Previous falls back to 1 rather than 0 when Txt_Id is not numeric.
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf sender.Name.ToString.ToLower.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then                    '##> Botão Primeiro
            ' First and Last pass id 0, because the navigation type alone decides the record.
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf sender.Name.ToString.ToLower.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then                     '##> Botão Ultimo
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints using the table name and the fixed argument 1.
        Call Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' The default record is set only for a positive numeric id; text, 0 or negative values do
        ' nothing.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit for the current id, or for 0 when Txt_Id
        ' is not numeric.
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub
#End Region

#Region "Dados Cadastrais"
    ''' <summary>
    ''' A lookup runs only when the value is above 0 and differs from the id recorded on GotFocus.
    ''' For example, entering with 5 and leaving with 5 does nothing, while leaving with 7 calls
    ''' Localizar(7). A blank box becomes "0". Non-numeric text such as "abc" is neither searched
    ''' nor changed.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then Localizar(CDbl(sender.Text), "")
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            Call sender.SelectAll()

            ' Records the id on entry so that LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then                                                 '##> Touch -> [f3]
            'Chamar Evento do botão!
            e.SuppressKeyPress = True
            ' Inside Txt_Id, F3 clicks Localizar without the enabled and visible checks that the
            ' form-level F3 case makes.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' The whole text is selected on entry, but only while searching is switched on, so focus moves
    ''' made by Localizar leave the selection alone.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) _
                                        Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then
            Call sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is reformatted on leaving, through Get_First_ToUpper; Txt_Sigla has no
    ''' LostFocus handler.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) _
                                        Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Searching is switched off for the whole call, so the Focus call below and the field updates
    ''' made by Search do not re-enter the focus handlers. The lookup uses the view when one exists
    ''' and the table otherwise, with the criterion and the navigation type. A result of 1 records
    ''' the id now shown in Txt_Id, 0 clears Txt_Id, and values below 0 skip the toolbar reset.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim iint_Result_Search                                                      As Integer = -1

        '##> Desligar o Search!
        ibln_control_search = False

        iint_Result_Search = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        '##> 1 - Registro encontrado / 0 - Registro não encontrado
        If iint_Result_Search > -1 Then
            If iint_Result_Search = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf iint_Result_Search = 0 Then
                If Txt_Id.Enabled Then
                    ' The number 0 is converted to the text "0".
                    Txt_Id.Text = 0
                    ' This focus happens while searching is off, so GotFocus does not overwrite
                    ' idbl_Ctrl_Ids, which keeps its previous value.
                    Txt_Id.Focus()
                End If
            End If
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' This runs after every lookup, whatever its result, so Txt_Id stays disabled whenever a
        ' criterion is set, whatever the toolbar call above did to it.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        '##> Ligar o Search!
        ibln_control_search = True
    End Sub
End Class
