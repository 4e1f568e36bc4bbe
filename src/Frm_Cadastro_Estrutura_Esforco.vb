' Maintains the records of one table through a Windows form. The constructor sets the table name,
' an optional view name and the caller's parameters, and Load searches any Id passed in. Toolbar
' buttons and their Ctrl and function-key shortcuts call shared routines to search, step through,
' save, reactivate, delete, print, mark as default, audit and open the Bdgd dialog. Localizar
' loads each record with ibln_control_search off, so the focus and text handlers of Txt_Id and
' Txt_Valor don't start lookups or rebuild Txt_Descricao while code fills the form.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Rel.mod_Impressao

''' <summary>
''' Entry form for structure strengths. Table and view names come from the form name, and the
''' description is always derived from the value.
''' </summary>
Partial Public Class Frm_Cadastro_Estrutura_Esforco

#Region "DECLARAÇÕES GLOBAIS"

    ''' <summary>
    ''' Criterion text from the caller, passed to Search and Search_Table_Dinamic. When it is
    ''' non-empty, Txt_Id is disabled in Load and after each search.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the caller's Id until Load searches it. After that, it holds the value Txt_Id had on
    ''' GotFocus or after a successful search, and Txt_Id_LostFocus skips the lookup when the text
    ''' still matches it.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While it is False, the focus and TextChanged handlers do nothing. KeyDown and Localizar
    ''' clear it so clicks, focus moves and fills done in code don't trigger lookups, reformatting
    ''' or description rebuilds.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of the owner method called late-bound from FormClosing with this form. An empty name
    ''' means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted view name, or empty when the view is missing. When it is set, searches and
    ''' the search control list use it instead of the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled by Initialize_Controls in New, on the UI thread.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#Region "PROPRIEDADES PARA RECEBER PARÂMETROS"
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        InitializeComponent()
        ' Example: if Normalize_Table_Name returns abc, the table is `abc` and the view candidate
        ' is `vw_abc`. If that view is missing, the name is cleared and everything reads from
        ' `abc`.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' IIf returns Object, which this late-bound code converts to String on assignment.
            ' Nothing becomes an empty string, so the Trim.Length checks read it as not set.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is kept for Load to search, and only then is the toolbar set up
            ' for the criterion owner.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' The search control list comes from the view when one exists, otherwise from the table,
        ' named without backticks. Decimal field formats are then set using the quoted table name.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
        Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

#End Region

#Region "FORMULÁRIO"

    Private Sub Frm_Cadastro_Estrutura_Esforco_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The owner's icon is reused. Only an owner whose name contains the list-form prefix
        ' causes centering, followed by a 30-pixel shift down.
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without a criterion owner, the buttons get the rule chosen by the Excluir caption. With
        ' one, Txt_Id is disabled so the Id can't be typed.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' A positive caller Id is searched with broad navigation, after all controls are ready.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Estrutura_Esforco_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' The owner is raised before the form disposes itself, and a disposed form can't be shown
        ' again.
        If Not IsNothing(Me.Owner) Then
            Me.Owner.BringToFront()
        End If
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Estrutura_Esforco_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Late-bound: the owner must have a public method with this name that accepts this form,
        ' or CallByName throws.
        If Not IsNothing(Me.Owner) Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>Atalhos Globais de Teclado keyUp</summary>
    Private Sub Frm_Cadastro_Estrutura_Esforco_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        'BAIXO: down
        'CIMA: up
        'ESQUERDA: left
        'DIREITA: right
        If e.Control() = True Then
            ' Ctrl plus an arrow clicks the first, previous, next or last button when it is
            ' enabled, and Ctrl+F3 clicks search when it is enabled and visible. Holding Alt or
            ' Shift skips all of these.
            If e.Shift() = False AndAlso e.Alt() = False Then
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
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub

    ''' <summary>Atalhos Globais de Teclado</summary>
    Private Sub Frm_Cadastro_Estrutura_Esforco_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then
            ' Off during the shortcut so focus moves caused by the clicked button don't search
            ' from Txt_Id or rebuild the description. It is turned back on after the Select.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A only swallows the key. The empty cases C, D, G, H, M and O leave the key
                ' unsuppressed for the focused control.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                ' Ctrl+B opens the Bdgd dialog when its button is enabled and visible.
                Case Keys.B
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                    End If
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Closes the form only while Fechar is enabled. Otherwise it starts a new
                    ' record through Novo when possible, the same as Escape below.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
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

            End Select
            ibln_control_search = True
        Else
            ' Without modifiers, F2, F3, F6, F7, F8 and F10 mirror new, search, save, print,
            ' delete and default. F5, F11 and F12 are swallowed, and F4 and F9 pass through.
            If e.Alt = False AndAlso e.Shift = False Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F10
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
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' The flag is turned on before the focus move, so the LostFocus of the
                        ' control being left does run. This is how Enter in Txt_Id loads the typed
                        ' Id, or Enter in Txt_Valor formats the value.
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

#End Region

#Region "PESQUISA E OPERAÇÕES NO CRUD"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is read after Rule_Button_Registration_Default runs. When it equals
        ' CO_Rule_New, Txt_Id gets focus; otherwise Txt_Valor does. No default values are filled
        ' here.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        Else
            If Txt_Valor.Enabled Then
                Txt_Valor.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim Inte_Return As Integer = -1
        ' Non-numeric Id text is saved as 0. A result of 1 refreshes the buttons, and a result of
        ' 2 offers reactivation with No as the default answer. Other results change nothing.
        Dim Doub_id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        Inte_Return = Save(Me, istr_Table_Name, Doub_id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        If Inte_Return = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf Inte_Return = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' Only this form's table goes into the array, and the buttons are refreshed only
                ' when reactivation succeeds.
                If Save_Reactivate(New String() {istr_Table_Name}, Doub_id, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Non-numeric Id text is sent as 0. The buttons are reset with the delete rule only when
        ' Exclude returns True.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim Str_action As String = sender.Name.ToString.ToLower
        ' The lowercased button name picks the action. The search constant is tested first, and
        ' the first constant the name contains wins.
        If Str_action.Contains(CO_Btn_Manager_Search) Then
            'Pesquisa avançada
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf Str_action.Contains(CO_Btn_Manager_Next) Then
            ' With Txt_Id empty, Next searches from 0 and Previous from 1. First and Last always
            ' pass 0 and rely on the navigation type alone.
            Me.Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf Str_action.Contains(CO_Btn_Manager_Previous) Then
            Me.Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf Str_action.Contains(CO_Btn_Manager_First) Then
            Me.Localizar(0, CO_Navigate_First)
        ElseIf Str_action.Contains(CO_Btn_Manager_Last) Then
            Me.Localizar(0, CO_Navigate_Last)
        End If
        Str_action = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            ' A default is set only for a numeric Id above zero.
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' Opens the dialog modally with this form as owner, so this handler waits until the dialog
        ' closes.
        Dim Frm_Bdgd As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        Frm_Bdgd.ShowDialog(Me)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Audit view for the shown record, with non-numeric Id text sent as 0.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

#End Region

#Region "CONTROLES GERAIS"

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            ' Example: with 12 captured on GotFocus, leaving with 12 skips the search and leaving
            ' with 15 runs Localizar(15). Empty text is written back as 0.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Localizar(sender.Text, "") 'Este evento é acionado quando a critica entre controles gerais está sendo executado por uma tecla 
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            ' Captures the Id on entry so LostFocus can tell whether it changed. This is skipped
            ' while code moves focus, which keeps the value Localizar stored.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub


    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Restricts typed characters through Integer_Only.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then
            ' Applied only on focus changes made by the user, so the text Localizar loads into
            ' Txt_Descricao is not rewritten.
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    Private Sub Txt_Valor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Valor.KeyPress
        ' KeyPress fires before the typed character reaches Text, so this Self_Description call
        ' sees the previous text. TextChanged then rebuilds the description with the new value.
        Decimal_Only(sender, e, 19, 2)
        Self_Description()
    End Sub

    Private Sub Txt_Valor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.LostFocus
        If ibln_control_search = True Then
            ' Format_Number_Tag reformats the shown text when focus leaves, and the description is
            ' then rebuilt from that text.
            Format_Number_Tag(sender)
            Self_Description()
        End If
    End Sub

    Private Sub Txt_Valor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.GotFocus
        If ibln_control_search = True Then
            ' The text is replaced by its plain numeric value for editing, and non-numeric text
            ' becomes 0. The assignment raises TextChanged, which also rebuilds the description
            ' while the flag is on.
            sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
            Self_Description()
        End If
    End Sub

    Private Sub Txt_Valor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.TextChanged
        ' Guarded by the flag, so the values Search writes during Localizar don't rebuild the
        ' description while the search runs.
        If ibln_control_search = True Then
            Self_Description()
        End If
    End Sub

    Private Sub Self_Description()
        ' Zero, negative and non-numeric values all give the fallback text. Under pt-BR, 1234.5 is
        ' shown as 1.234,50 daN because the format uses the current culture's separators.
        If CDbl(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)) > 0 Then
            ' Rounds to two places. For example, 0.004 passes the greater-than-zero test but shows
            ' 0.00 daN.
            Txt_Descricao.Text = Format(CDbl(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)), "#,##0.00") & " daN"
        Else
            Txt_Descricao.Text = "Não informado ou não aplicável"
        End If
        ' Repaints Txt_Descricao at once instead of waiting for the next paint cycle.
        Txt_Descricao.Refresh()
    End Sub

    ''' <summary>
    ''' Localiza um registro apontado por sua chave primária e executa outros controles necessários
    ''' </summary>
    ''' <param name="Id">Chave primária do registro que será trazido</param>
    ''' <param name="Navigate_Type">Tipo de navegação: vazio, próximo, anterior, primeiro ou último</param>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Inte_Return As Integer = -1
        ibln_control_search = False
        ' The flag stays off for the whole search, so fields filled and focus moved by Search and
        ' by the code below don't re-enter the focus or TextChanged handlers.
        Inte_Return = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' A result of -1 changes nothing. A result of 1 stores the shown Id so an unchanged Txt_Id
        ' won't search again. A result of 0 resets Txt_Id to 0 and focuses it if it is enabled.
        ' Any result above -1 refreshes the buttons.
        If Inte_Return > -1 Then
            If Inte_Return = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf Inte_Return = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Applied again after the button refresh, so Txt_Id always ends up disabled when a
        ' criterion owner is set.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ibln_control_search = True
    End Sub

#End Region

End Class
