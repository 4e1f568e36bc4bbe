' Keeps records of one table whose name comes from the form's own name, reading through a matching
' "vw_" view when one exists and writing to the table itself. The constructor works out the table
' and view names and takes the owner criterion, the close callback name and a starting Id from the
' optional Call_Forms argument. It then builds the list of controls that Search fills. Load sets
' up the toolbar and, if a starting Id was given, loads that record through Localizar. Toolbar
' buttons and keyboard shortcuts lead to Save, Exclude, Search_Table_Dinamic, Localizar and
' printing. ibln_control_search is switched off during programmatic work, so the focus handlers do
' not search or reformat in the middle of it.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Forms.Call_Forms
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Tipo_Controle_Iluminacao
    '-------------------------------------------------------------------------------------
    'Variaveis de Escopo Local
    '--------------------------------------------------------------------------------------
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the Id of the last loaded record, or the number Txt_Id held when it gained focus.
    ''' Txt_Id_LostFocus compares against it, so leaving the field without changing the number does
    ''' not search again. The constructor seeds it with the starting Id.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While False, the focus handlers of Txt_Id, Txt_Sigla and Txt_Descricao do nothing. KeyDown
    ''' and Localizar set it to False while they work and back to True at the end.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the Owner form that FormClosing calls by name, passing this form. An
    ''' empty value means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Holds the table name wrapped in backticks. Callers that need the bare name strip the
    ''' backticks with Replace.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Left empty when the view does not exist. Every read then falls back to istr_Table_Name
    ''' through the Trim.Length = 0 tests.
    ''' </summary>
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Filled by Initialize_Controls in the constructor and passed to Search.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    '-------------------------------------------------------------------------------------
    'Construtor do Form
    '--------------------------------------------------------------------------------------
    Public Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        ' This call is required by the designer.
        InitializeComponent()
        '-------------------------------------------------------------------------------------
        'Inicializa variaveis padrões
        '--------------------------------------------------------------------------------------
        istr_Table_Name = "`" + Normalize_Table_Name(Me.Name) + "`"
        ' The backticks are removed before the prefix is added. For example, a normalized name abc
        ' gives the table `abc` and the view `vw_abc`, not `vw_`abc``.
        istr_View_Name = "`vw_" + istr_Table_Name.Replace("`", "") + "`"
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        '-------------------------------------------------------------------------------------
        'Trata conteúdo recebido
        '--------------------------------------------------------------------------------------
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing becomes an empty string here, so the later .Trim calls on these fields
            ' cannot hit a null reference.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is kept as the record to open on Load. The toolbar is adjusted
            ' for the owner criterion only in this case, even when a criterion was passed with Id
            ' 0.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        '-------------------------------------------------------------------------------------
        'Inicializa controles especiais
        '--------------------------------------------------------------------------------------
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()
        ' Uses the view name if the constructor kept it, otherwise the table name, both without
        ' backticks. It must run after the view check, because it reads istr_View_Name.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Controle_Iluminacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form takes the owner's icon. When the owner's name contains the list prefix, the
        ' form is centered on the owner and moved 30 pixels down.
        If Not (Me.Owner Is Nothing) Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without an owner criterion, the toolbar is reset to the Excluir-button state. With a
        ' criterion, Txt_Id is disabled so the Id cannot be typed in.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Opens the starting Id taken in the constructor, using the broad navigation mode.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Controle_Iluminacao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not (Me.Owner Is Nothing) Then
            Me.Owner.BringToFront()
        End If
        ' The form disposes itself after raising the owner to the front.
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Controle_Iluminacao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not (Me.Owner Is Nothing) Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' CallByName binds late. If the owner has no accessible method with this name, an
                ' exception is raised while the form is closing.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Controle_Iluminacao_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        ' Ctrl without Alt or Shift: Up, Left, Right and Down click First, Previous, Next and
        ' Last, and F3 clicks Localizar. A button is clicked only if it is enabled, and for
        ' Localizar also visible.
        If e.Control Then
            If Not e.Alt Then
                If Not e.Shift Then
                    Select Case e.KeyCode
                        Case Keys.Up
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                            End If
                        Case Keys.Left
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                            End If
                        Case Keys.Right
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                            End If
                        Case Keys.Down
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                            End If
                        Case Keys.F3
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                    End Select
                End If
            End If
        End If
    End Sub

    '-------------------------------------------------------------------------------------
    'Eventos de Entrada de teclado no Form
    '--------------------------------------------------------------------------------------
    Private Sub Frm_Cadastro_Tipo_Controle_Iluminacao_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then
            ' The flag is cleared so focus changes caused by PerformClick do not start an Id
            ' lookup. Ctrl+A and Ctrl+B are swallowed with no action. C, D, G, H, M and O match
            ' empty cases and are neither suppressed nor acted on.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True

                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                Case Keys.F
                    e.SuppressKeyPress = True
                    ' With Close disabled, Ctrl+F acts as New, if New is enabled and visible.
                    ' Otherwise it closes the form. Escape below follows the same rule.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H

                Case Keys.M
                Case Keys.O
                    ' e outras teclas de atalho
            End Select
            ibln_control_search = True

        Else
            ' Keys without Ctrl, Alt or Shift act as function-key shortcuts. Any key pressed with
            ' Alt or Shift falls through untouched.
            If Not e.Alt Then
                If Not e.Shift Then
                    ibln_control_search = False
                    Select Case e.KeyCode
                        Case Keys.F2 ' Tecla de atalho Incluir
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If

                        Case Keys.F3 ' Tecla de atalho Localizar
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If

                        Case Keys.F5
                            ' F5, F11 and F12 are suppressed and do nothing. F4 and F9 match empty
                            ' cases and pass through.
                            e.SuppressKeyPress = True

                        Case Keys.F6 ' Tecla de atalho Salvar
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                            End If

                            ' e outras teclas de atalho
                        Case Keys.F7 ' Tecla de atalho Imprimir
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                            End If

                        Case Keys.F8 ' Tecla de atalho Excluir
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                            End If

                        Case Keys.F10 ' Tecla de atalho Padrão
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                            End If

                        Case Keys.F11
                            e.SuppressKeyPress = True

                        Case Keys.F12
                            e.SuppressKeyPress = True

                        Case Keys.Escape ' Tecla de atalho Sair
                            e.SuppressKeyPress = True
                            If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                    Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                End If
                            Else
                                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                            End If

                        Case Keys.Enter
                            ' The flag is turned back on before focus moves. That way
                            ' Txt_Id_LostFocus still runs its lookup when Enter leaves the Id
                            ' field. SelectNextControl wraps around after the last control.
                            ibln_control_search = True
                            e.SuppressKeyPress = True
                            Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                        Case Keys.F4
                        Case Keys.F9
                    End Select
                    ' Restored for every key, including keys that match no case.
                    ibln_control_search = True
                End If
            End If
        End If
    End Sub

    '-------------------------------------------------------------------------------------
    'Eventos de Recursos da Barra de Ferramenta
    '--------------------------------------------------------------------------------------
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' After the toolbar reset, the button's text without the & accelerator is compared to
        ' CO_Rule_New. A match focuses Txt_Id; any other text focuses Txt_Sigla, each only if
        ' enabled.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        Else
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_Operation As Integer = -1
        ' Text that is not numeric becomes 0. For example, "12" gives 12 and "" gives 0.
        Dim dbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        int_Operation = Save(Me, istr_Table_Name, dbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' Save result 1 resets the toolbar. Result 2 asks whether to reactivate, with No as the
        ' default button, and resets the toolbar only if Save_Reactivate succeeds. Any other
        ' result leaves the form as it is.
        If int_Operation = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf int_Operation = 2 Then
            If MessageBox.Show("Este registro está desativado." + vbNewLine + "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                If Save_Reactivate({istr_Table_Name}, dbl_Id, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True.
        If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons. The lowercased control name is tested against each
        ' CO_Btn_Manager constant in turn, and the first match wins.
        Dim str_Name_Control As String = sender.Name.ToString.ToLower

        If str_Name_Control.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf str_Name_Control.Contains(CO_Btn_Manager_Next) Then
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf str_Name_Control.Contains(CO_Btn_Manager_Previous) Then
            ' When Txt_Id is not numeric, Previous starts from 1 while Next starts from 0. First
            ' and Last pass 0 and rely on the navigation type.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf str_Name_Control.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)

        ElseIf str_Name_Control.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)

        End If

        str_Name_Control = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints using the table name and the fixed argument 1.
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit for the current Id, or for 0 when the
        ' text is not numeric.
        Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

    '-------------------------------------------------------------------------------------
    'Eventos do Controle TxT Id
    '--------------------------------------------------------------------------------------
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' IIf returns an Object, so the comparison with 0 is late-bound. For example, if the
            ' field held 5 on focus and now holds 7, Localizar(7) runs; if it still holds 5,
            ' nothing happens. Empty text is replaced with "0". Other non-positive or non-numeric
            ' text is left as typed.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                'Se o Id que estou saindo for Zero, significa que estou cadastrando um novo ... não tem que pesquisar ainda.
                If Not idbl_Ctrl_Ids = Convert.ToDouble(sender.text) Then
                    Localizar(Convert.ToDouble(sender.Text), "")
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the Id on entry, so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Each typed character goes through Integer_Only.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' Unlike the form-level F3, this click does not check whether Localizar is enabled or
        ' visible.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    '-------------------------------------------------------------------------------------
    'Eventos dos outros Campos para a normalização
    '--------------------------------------------------------------------------------------
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        ' Selects all text on entry, so typing replaces the whole field. It is skipped while the
        ' flag is off.
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Only Txt_Descricao is wired to this handler, so Txt_Sigla keeps its text as typed.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If

    End Sub

    '-------------------------------------------------------------------------------------
    'Rotina de Pesquisa
    '--------------------------------------------------------------------------------------
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim int_result_operation As Integer = -1

        ' The flag is cleared so focus moves and text changes made while Search fills the controls
        ' do not re-enter Localizar through Txt_Id_LostFocus.
        ibln_control_search = False

        ' Reads from the view when it exists, otherwise from the table. The search is limited by
        ' the owner criterion and the navigation type.
        int_result_operation = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 leaves the toolbar and the Id alone. A result of 1 stores the Id now
        ' shown. A result of 0 resets Txt_Id to "0" and focuses it if it is enabled. The toolbar
        ' is reset for every result of 0 or more.
        If int_result_operation > -1 Then
            If int_result_operation = 1 Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf int_result_operation = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Txt_Id is disabled again after each search whenever an owner criterion applies, whatever
        ' Search did to it.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If


        ' Re-enables the focus handlers once the search has finished.
        ibln_control_search = True

    End Sub

End Class
