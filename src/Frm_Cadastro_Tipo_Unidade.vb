' Drives a Windows Forms record-maintenance screen for one database table: the constructor derives
' the table and optional view names and builds the search-field map, Load opens the record passed
' in by the caller, and the toolbar and keyboard shortcuts route into Mod_Query for save, delete,
' default and search. Localizar is the shared entry point for loading a record. Both the toolbar
' navigation and the Id box's LostFocus lead into it. The flag ibln_control_search is cleared
' while searches and shortcuts run, so that focus changes they cause do not start another search.
' A group sub-table block is handled by Clas_Objetos helpers that find its controls by name.
Imports Falcon_Dic

Partial Public Class Frm_Cadastro_Tipo_Unidade

    ''' <summary>
    ''' Non-empty only when the caller supplied a criterion owner; it filters searches and, when
    ''' set, keeps Txt_Id disabled.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the Id of the box that last gained focus (or the last record found), so the LostFocus
    ''' handlers only search when the value really changed.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While False, the focus handlers skip their select-all, search and capitalization work; every
    ''' path that clears it sets it back to True.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, invoked late-bound when this form closes; empty means no
    ''' call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Stored with surrounding backticks, e.g. a normalized name N becomes `N`; handlers strip them
    ''' when they need a bare name.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Either `vw_N` for table `N`, or empty when that view does not exist, in which case searches
    ''' fall back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled by Initialize_Controls in the constructor.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing

    ''' <summary>
    ''' Parameters_Forms may be Nothing, which leaves every option at its default and opens the form
    ''' with no record loaded.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()

        'Recupera nome da tabela referente ao Form
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Name.ToString) & "`"
        ' The backticks are removed before the prefix is added, so `N` yields `vw_N`, not
        ' `vw_`N``.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        ' Nothing values from the caller are turned into empty strings so later Trim calls cannot
        ' fail.
        If Not IsNothing(Parameters_Forms) Then
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is kept, and Load acts on that value, so an Id of 0 or less opens
            ' the form in its blank state.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Inicia os controles Field_Control_Search antes do Load, que chama Localizar logo em seguida.
        Initialize_Controls()
    End Sub

    ''' <summary>
    ''' Uses the view's columns when the view exists, otherwise the table's, matching the source
    ''' that Localizar searches.
    ''' </summary>
    Private Sub Initialize_Controls()
        'Pega a View ou a Tabela para inicializar os controles do form
        Me.ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    ''' <summary>
    ''' Runs after the constructor, so the field map is already built when Localizar is called at
    ''' the end.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Unidade_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Definir o icone da tela pelo menu pai
        If Not Owner Is Nothing Then
            Icon = Owner.Icon
            ' Forms opened from a list form are centred over it and nudged 30 pixels down so the
            ' list stays partly visible.
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                Top += 30
            End If
        End If

        ' Without a criterion owner the toolbar gets the default rule for the delete caption; with
        ' one, the Id cannot be edited.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'Desativar o botão Exluir.
            'Quando está em modo consulta, inicializa com excluir desabilitado
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        'Localiza o registro
        If idbl_Ctrl_Ids > 0 Then
            ' Broad navigation is used to open the exact record handed over by the caller.
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Unidade_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then Owner.BringToFront()
        ' Disposes the form explicitly once closed, after the owner has been brought back to the
        ' front.
        Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Unidade_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            ' The owner must expose a public method with this name that accepts one argument; it
            ' receives this form so it can drop it from its list.
            CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key maps to first, previous, next and last record, and Ctrl+F3 to search.
    ''' Each button is clicked only if it is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Unidade_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up ' Primeiro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left ' Anterior
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right ' Próximo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down ' Último
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3 ' Pesquisar Criterioso
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' The search flag is cleared before any shortcut click so that focus moving off Txt_Id during
    ''' the action does not also run a search; it is set back to True at the end of each branch.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Unidade_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            'Quando CONTROL extendido está precionado desliga a trava de pesquisa automatica  
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N ' controlN = Cadastro
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S ' controlS = Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E ' controlE = Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L ' controlL = Listar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I ' controlI = Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P ' controlP = Padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F ' ctrlF = Fechar
                    e.SuppressKeyPress = True
                    ' If Close is disabled the shortcut acts as New instead, so Ctrl+F (and Esc
                    ' below) either closes the form or resets it.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick() 'CTRL+F (NOVO)
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick() 'CTRL+F (FECHAR)
                    End If
                ' These keys fall through with no action and no suppression, so the focused
                ' control still receives them.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            'Depois de fazer a pesquisa detectada pelo control reseta o controle novamente
            ibln_control_search = True
        Else
            ' Plain function keys reach this branch only when neither Alt nor Shift is held, so
            ' Alt- and Shift-combinations pass through untouched.
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick() 'ESC (NOVO)
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick() 'ESC (FECHAR)
                        End If
                    ' The flag is turned back on before focus moves, so Enter makes the control
                    ' being left run its LostFocus search, as Tab would.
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
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Ativar o Botão Salvar
        'Quando está em modo de inclusão, inicializa com salvar habilitado
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is read after the rule call above, with the mnemonic '&' removed and
        ' lower-cased, and compared to CO_Rule_New to choose whether focus goes to the Id or to
        ' the first data field.
        Select Case sender.Text.ToString.ToLower.Replace("&", "")
            Case Clas_Objetos.CO_Rule_New
                If Txt_Id.Enabled Then Txt_Id.Focus() ' sinaliza o primeiro controle 
            Case Else
                If Txt_Sigla.Enabled Then Txt_Sigla.Focus() ' sinaliza o primeiro controle
        End Select
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_sv_return As Integer = -1
        ' Non-numeric Id text is saved as Id 0.
        Dim ldbl_sv_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' The return value is checked only for 1 and 2; any other value leaves the toolbar as it
        ' is.
        lint_sv_return = Mod_Query.Save(Me, istr_Table_Name, ldbl_sv_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If lint_sv_return = 1 Then 'Registro salvo com sucesso.
            'Trocar para o botão NOVO
            'Quando salva há opção de inserir, inicializa com novo habilitado
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_sv_return = 2 Then ' Registro já existe porém desativado
            'Recupera registro inativo
            If MessageBox.Show("Este registro está desativado." + ControlChars.CrLf + "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' The dialog defaults to No, so pressing Enter keeps the record inactive. The
                ' toolbar changes only if reactivation succeeds.
                If Mod_Query.Save_Reactivate({istr_Table_Name}, ldbl_sv_Id, "", "") Then
                    'Trocar para o botão NOVO
                    'Quando salva há opção de inserir, inicializa com novo habilitado
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Non-numeric Id text is passed as 0. The toolbar changes only when the delete reports
        ' success.
        If Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            'Desativar o botão Exluir.
            'Quando escluiu, bloqueia o botão exluir, mantém com bloqueado
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all five navigation buttons and picks an action by testing the
    ''' lower-cased button name against the manager constants in order, so the first constant
    ''' contained in the name wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim lstr_Name_Sender As String = sender.Name.ToString.ToLower

        If lstr_Name_Sender.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            ' Opens the dynamic search, filtered by the criterion owner; its result comes back
            ' through the default search method named here.
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_Name_Sender.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then 'Próximo Registro
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
        ElseIf lstr_Name_Sender.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then 'Registro Anterior
            ' When the Id text is not numeric, previous starts from 1, whereas next starts from 0.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
        ElseIf lstr_Name_Sender.Contains(Clas_Objetos.CO_Btn_Manager_First) Then 'Primeiro Registro
            ' First and last ignore the current Id and pass 0.
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf lstr_Name_Sender.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then 'Último Registro
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        lstr_Name_Sender = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' The default flag is set only for a numeric Id above 0, so a blank or new record is never
        ' marked.
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the audit trail for the current Id, or for 0 when the text is not numeric.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        'Usar o primary key do objeto 
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

    '***********************************************************************************
    '********************** Inicio dos Objetos Campos *********************************
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        ' Example: GotFocus stored 15; leaving with 15 does nothing, leaving with 20 calls
        ' Localizar(20), and leaving blank writes "0" without searching. Non-numeric text is left
        ' unchanged.
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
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

    ''' <summary>
    ''' Shared by both Id boxes, so idbl_Ctrl_Ids also records the group Id on focus, and the
    ''' sub-table LostFocus compares against it.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus, Txt_Id_Tipo_Unidade_Grupo.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Id_Tipo_Unidade_Grupo.KeyPress
        ' Each key press in either Id box is passed to Integer_Only to restrict what can be typed.
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 in the Id box opens the main search directly. The form's KeyDown also maps F3.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    '//Bloco do grupo do tipo de unidade: o engine procura, navega e preenche o bloco pelo nome dos controles
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Tipo_Unidade_Grupo.Click
        ' The helper works out which sub-table block to search from the sender button itself.
        Clas_Objetos.Search_Sub_Table_Click(Me, sender)
    End Sub

    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Tipo_Unidade_Grupo.Click
        ' Opens the group's own form on the Id typed here; Val turns blank or non-numeric text
        ' into 0.
        Mod_Forms.Call_Form(Me, sender, New Clas_Forms.Call_Forms With {.Id = Val(Txt_Id_Tipo_Unidade_Grupo.Text)})
    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Pri_Tipo_Unidade_Grupo.Click, Btn_Reg_Ant_Tipo_Unidade_Grupo.Click, Btn_Reg_Prox_Tipo_Unidade_Grupo.Click, Btn_Reg_Ult_Tipo_Unidade_Grupo.Click
        ' The block's controls are found from the clicked button's name, so renaming these
        ' controls breaks navigation.
        Clas_Objetos.Navigate_Sub_Tables(sender, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.Name))
    End Sub

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Unidade_Grupo.LostFocus
        ' Searches only for a positive Id that differs from the value captured on GotFocus, and
        ' only when no shortcut or Localizar run is in progress.
        If ibln_control_search AndAlso Val(sender.Text) > 0 AndAlso idbl_Ctrl_Ids <> Val(sender.Text) Then
            Clas_Objetos.Search_Sub_Table_LostFocus(Me, sender, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.Name))
        End If
    End Sub

    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Tipo_Unidade_Grupo.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Btn_Localiza_Tipo_Unidade_Grupo.PerformClick()
        End If
    End Sub

    '//Volta da pesquisa do bloco (CO_Method_Search_Default_Sub_Tables)
    Public Sub Localizar_Sub_Tabelas(Id As Double, Table_Name As String)
        ' Called back by the sub-table search; backticks are stripped because control lookup works
        ' on the bare table name.
        Mod_Query.Search_Sub_Table_Default(Id, Table_Name, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", "")), "", Clas_Objetos.CO_Navigate_Broad)
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Reformats the description's capitalization through Get_First_ToUpper when the field
            ' loses focus, except while a search or shortcut has the flag cleared.
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    '********************** Fim dos Objetos Campos *********************************

    '***********************************************************************************
    '********************** Inicio dos Métodos *********************************

    ' Localizar registro
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        ' Result codes: 1 means a record was found, 0 means a new record, and values below 0 leave
        ' the fields and toolbar untouched.
        Dim lint_localizar As Integer = -1

        'Desliga Control de pesquisa para que o Lost Focus não acione a pesquisa por Id
        ibln_control_search = False

        'Localiza o código
        lint_localizar = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        'Depois de fazer a pesquisa detectada pelo control reseta o controle novamente
        If lint_localizar > -1 Then
            If lint_localizar = 1 Then ' Cadastrado 
                ' Remembers the loaded Id so that leaving Txt_Id without changing it does not
                ' reload the same record.
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf lint_localizar = 0 Then 'Novo
                If Txt_Id.Enabled Then
                    ' Focus moves while the flag is still off, so the focus events raised here do
                    ' not start another search.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            'Ativar o Botão Salvar
            'Os botões foram liberados no Search, porém em modo consulta, libera o Excluir e trava o Salvar.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Disables the Id box again after each search whenever a criterion owner is set.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        'Liga Control de pesquisa
        ibln_control_search = True
    End Sub
    '********************** Fim dos Métodos *********************************

End Class
