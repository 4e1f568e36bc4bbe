' Windows Forms registration screen for one table, whose name comes from the form's Name, with a
' matching "vw_" view used for lookups when that view exists. The constructor resolves the table
' and view names and reads the caller's parameters: criterion owner, starting Id and the owner
' method to call on closing. It also captures the controls that Search fills. Toolbar buttons and
' keyboard shortcuts lead into Localizar (lookup and navigation), Save, Exclude, printing,
' default-record and audit helpers. While shortcuts and Localizar run, ibln_control_search is
' False so focus changes they cause start no nested lookups, and idbl_Ctrl_Ids keeps the last
' loaded or focused Id so leaving a field unchanged does not search again.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Mod_Head

Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Dic.Clas_Pesquisa

Partial Public Class Frm_Cadastro_Pn_Estrutura_Material
#Region "Variáveis"
    'Id criterio externo
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Starts as the Id passed by the caller, then is overwritten when a lookup finds a record and
    ''' whenever any Id field gets focus; the LostFocus handlers compare against it to skip repeated
    ''' searches.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gates the focus, LostFocus and DoubleClick handlers; it is set False while key shortcuts and
    ''' Localizar run and set back to True when they finish.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the Owner form, called by name with this form as argument when closing;
    ''' empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Stored wrapped in backticks; callers that need the bare name strip them with Replace.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty 'Nome da Tabela
    ''' <summary>
    ''' Either the backticked "vw_" name of the table or empty when no such view exists; empty makes
    ''' lookups fall back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty 'Nome da View
    ''' <summary>
    ''' Filled once by Initialize_Controls and handed to Search on every Localizar call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#End Region

#Region "Construtor"
    ''' <summary>
    ''' Parameters_Forms is optional; without it the form opens empty with no criterion and no owner
    ''' callback.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        '  Esta chamada é necessária para o designer.
        InitializeComponent()
        '  Adicione qualquer inicialização após a chamada de InitializeComponent().
        'Normaliza nome da Tabela
        istr_Table_Name = "`" + Normalize_Table_Name(Me.Name) + "`"
        ' Worked example: a table name of "`abc`" has its backticks removed and becomes
        ' "`vw_abc`".
        istr_View_Name = "`vw_" + istr_Table_Name.Replace("`", "") + "`"
        'Verifica Se view Existe
        If Not Valid_Table_Exists(istr_View_Name) Then
            istr_View_Name = String.Empty
        End If
        '###############################################
        'Parametros de Entrada
        If Not IsNothing(Parameters_Forms) Then
            'Chave Estrangeira ou Primaria
            istr_Method_Exclude_Form_List = CStr(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List))
            ' Nothing is turned into "" so the later Trim.Length checks on the criterion never run
            ' on Nothing.
            istr_Criterion_Owner = CStr(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))
            ' Only a positive Id is kept; Load then runs a broad Localizar with it, and only in
            ' that case is the criterion toolbar rule applied.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner) 'Inicializa regra de Controle
            End If
        End If
        ' Initialize_Controls runs on the UI thread here, so ICtrl_Fields_Control_Search is
        ' assigned before Load. Localizar passes this array to Search.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Picks the bare view name when a view was found, otherwise the bare table name, so the
        ' fields match the source that Localizar queries.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", ""))))
    End Sub

    ''' <summary>
    ''' Fills default values into the unit and group Id fields; the Novo click path calls it before
    ''' focusing Txt_Sigla.
    ''' </summary>
    Private Sub Initialize_Value_Default()
        Fill_Fields_Value_Default(Txt_Id_Pn_Unidade_Material, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Pn_Unidade_Material.Name), Nothing)
        Fill_Fields_Value_Default(Txt_Id_Pn_Grupo_Material, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Pn_Grupo_Material.Name), Nothing)
    End Sub
#End Region

#Region "Formulário"
    ''' <summary>
    ''' Takes the owner's icon, and when the owner's name contains the list-form prefix it centers
    ''' on the owner and then moves 30 pixels down. It then applies the default button rule or locks
    ''' Id, and loads the starting record.
    ''' </summary>
    Private Sub Frm_Cadastro_Pn_Estrutura_Material_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Owner Is Nothing Then
            Me.Icon = Owner.Icon
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top += 30
            End If
        End If
        'Verifica Se Carregamento Foi Pela Variavel Criterio (Bloqueio de Informação)
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            ' With a criterion owner the Id field is locked so the user cannot type another
            ' record's Id.
            Txt_Id.Enabled = False
        End If
        If idbl_Ctrl_Ids > 0 Then
            ' Runs only when the constructor received a positive Id; the lookup uses the broad
            ' navigation type.
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Pn_Estrutura_Material_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If
        ' Disposes the form after bringing the owner forward, so nothing may use this instance
        ' after FormClosed.
        Dispose()
    End Sub

    Private Sub Frm_Cadastro_Pn_Estrutura_Material_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Form List
        If Not Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' CallByName resolves the owner's method at runtime; the owner receives this form
                ' before it closes.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key (without Alt or Shift) clicks First, Previous, Next or Last, and
    ''' Ctrl+F3 clicks Localizar. Each runs only if the button is enabled, and F3 also needs the
    ''' button to be visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Pn_Estrutura_Material_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt Then
                If Not e.Shift Then
                    Select Case e.KeyCode()
                        Case Keys.Up
                            e.SuppressKeyPress = True
                            'Primeiro
                            If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                            End If
                        Case Keys.Left
                            e.SuppressKeyPress = True
                            'Anterior
                            If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                            End If
                        Case Keys.Right
                            e.SuppressKeyPress = True
                            'Proximo
                            If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                            End If
                        Case Keys.Down
                            e.SuppressKeyPress = True
                            'Ultimo
                            If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                            End If
                        Case Keys.F3
                            e.SuppressKeyPress = True
                            'Localizar
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                    End Select
                End If
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Pn_Estrutura_Material_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ' Cleared during every Ctrl shortcut so LostFocus handlers fired while a clicked
            ' button moves focus do not start lookups.
            ibln_control_search = False
            Select Case e.KeyCode()
                ' Ctrl+A and Ctrl+B are only swallowed; Ctrl with C, D, G, H, M or O is listed but
                ' does nothing.
                Case Keys.A
                    e.SuppressKeyPress = True

                Case Keys.N
                    e.SuppressKeyPress = True
                    'Novo
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    'Salvar
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    'Excluir
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    'Localizar
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    'Imprimir
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.P
                    e.SuppressKeyPress = True
                    'Padrao
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    ' When Fechar is disabled, Ctrl+F acts as Novo; when it is enabled, Fechar is
                    ' clicked without checking visibility.
                    e.SuppressKeyPress = True
                    'Fechar /Novo
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        'Novo
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        'Fechar
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ' Set back to True after every Ctrl key, whether or not the key had an action.
            ibln_control_search = True
        ElseIf Not e.Alt Then
            If Not e.Shift Then
                ' Plain keys (no Ctrl, Alt or Shift) are handled with the flag off for the same
                ' reason as the Ctrl branch.
                ibln_control_search = False
                Select Case e.KeyCode()
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        'Novo
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        'Localizar
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Keys.F5
                        ' F5, F11 and F12 are only swallowed; F4 and F9 are listed but do nothing.
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        e.SuppressKeyPress = True
                        'Salvar
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        'Imprimir
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        'Excluir
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        'Padrao
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True

                    Case Keys.Escape
                        ' Escape follows the same rule as Ctrl+F: Novo when Fechar is disabled,
                        ' otherwise close.
                        e.SuppressKeyPress = True
                        'Novo/Fechar
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            'Novo
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            'Fechar
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' The flag is turned on before focus moves so the LostFocus handler of the
                        ' field being left can still run its lookup.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        ' Enter moves to the next tab stop, including nested controls, wrapping
                        ' past the last one, much like Tab.
                        SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub
#End Region


#Region "Botões Navegação"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        ' Closing raises FormClosing (owner callback) and then FormClosed (bring owner forward and
        ' dispose).
        Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)
        'focus
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            Initialize_Value_Default()
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Save returns 1 on success and 2 when the record exists but is disabled; any other value
        ' leaves the form unchanged.
        Dim int_Insert_Completed As Integer = -1
        ' A non-numeric Id is passed as 0.
        Dim dbl_Id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        'Grava Dados
        int_Insert_Completed = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, dbl_Id)
        If int_Insert_Completed = 1 Then
            'Voltar Botões Padrao
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf int_Insert_Completed = 2 Then
            ' The default button is No, so pressing Enter does not reactivate the record.
            If MessageBox.Show("Este registro está desativado." + vbCrLf + "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The reactivation receives the table name inside a one-element array, together
                ' with the same Id that was saved.
                If Save_Reactivate(New String() {istr_Table_Name}, dbl_Id) Then
                    'Voltar Botões Padrao
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric Id is passed as 0; the buttons are reset only when Exclude returns True.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))) Then
            'Voltar Botões Padrao
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons and chooses its action by checking the lowercased button
    ''' name against each constant in turn; the first constant found wins, so a name containing two
    ''' of them takes the earlier branch.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim str_Btn As String = sender.Name.ToString.ToLower
        If str_Btn.Contains(CO_Btn_Manager_Search) Then
            ' The search button runs a dynamic search on the table with the default search method
            ' and the current criterion.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "")
        ElseIf str_Btn.Contains(CO_Btn_Manager_Next) Then
            'Próximo
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf str_Btn.Contains(CO_Btn_Manager_Previous) Then
            'Anterior
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf str_Btn.Contains(CO_Btn_Manager_First) Then
            'Primeiro
            Localizar(0, CO_Navigate_First)
        ElseIf str_Btn.Contains(CO_Btn_Manager_Last) Then
            'Útlimo
            Localizar(0, CO_Navigate_Last)
        End If
        str_Btn = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the listing for this table from the Falcon database.
        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric Id above zero is marked as default; for "0" or "abc" nothing happens.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text))
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Shows the audit for the current Id, using 0 when the field is not numeric.
        visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
    End Sub

    ''' <summary>
    ''' Shared by the three sub-table search buttons; the helper gets the button as sender.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Localiza_Pn_Unidade_Material.Click, Btn_Localiza_Pn_Grupo_Material.Click, Btn_Localiza_Material_Almox.Click
        Search_Sub_Table_Click(Me, sender)
    End Sub

    Private Sub Btn_Cadastro_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cadastro_Pn_Unidade_Material.Click, Btn_Cadastro_Pn_Grupo_Material.Click
        Dim objForm As New Call_Forms
        Dim Txt_Id As TextBox = Nothing

        ' Finds the matching Id field by putting the TextBox Id prefix in place of the
        ' registration button prefix in the button's name, searching nested controls; the last
        ' TextBox found is used.
        Dim objCtrl() As Control = Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
        For intCount = 0 To objCtrl.Length - 1
            Dim objButton As TextBox = objCtrl(intCount)
            If TypeOf objButton Is TextBox Then
                Txt_Id = objButton
            End If
        Next
        ' The Id goes to the called form through Call_Forms.Id; a form built like this one loads
        ' that record when Id is above zero.
        objForm.Id = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        Call_Form(Me, sender, objForm)
    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Reg_Ult_Pn_Unidade_Material.Click, Btn_Reg_Pri_Pn_Unidade_Material.Click, Btn_Reg_Prox_Pn_Unidade_Material.Click, Btn_Reg_Ant_Pn_Unidade_Material.Click, Btn_Reg_Ult_Pn_Grupo_Material.Click, Btn_Reg_Pri_Pn_Grupo_Material.Click, Btn_Reg_Prox_Pn_Grupo_Material.Click, Btn_Reg_Ant_Pn_Grupo_Material.Click, Btn_Reg_Ult_Material_Almox.Click, Btn_Reg_Pri_Material_Almox.Click, Btn_Reg_Prox_Material_Almox.Click, Btn_Reg_Ant_Material_Almox.Click
        ' The sub-table navigation buttons pass their own name so the helper can find the fields
        ' that belong to that sub-table.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, CStr(sender.name)))
    End Sub

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Pn_Unidade_Material.LostFocus, Txt_Id_Pn_Grupo_Material.LostFocus, Txt_Id_Material_Almox.LostFocus
        ' A lookup runs only when the flag is on, the text is a positive number, and the value
        ' differs from the one saved on GotFocus. Example: entering a field holding 5 and leaving
        ' it with 5 runs no lookup.
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.Text) Then
                    Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, CStr(sender.name)))
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Id_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        'Controle de Busca Habilitado
        If ibln_control_search Then
            'Busca Sent
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Localizar(CDbl(sender.Text))
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Pn_Unidade_Material.GotFocus, Txt_Id_Pn_Grupo_Material.GotFocus, Txt_Id_Material_Almox.GotFocus, Txt_Id.GotFocus
        ' Selects the text and saves the current value into idbl_Ctrl_Ids; the main and sub-table
        ' Id fields share this one field, so it holds whichever Id field was focused last.
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    ''' <summary>
    ''' Each Id field passes typed characters through Integer_Only.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id_Pn_Unidade_Material.KeyPress, Txt_Id_Pn_Grupo_Material.KeyPress, Txt_Id_Material_Almox.KeyPress, Txt_Id.KeyPress
        'Apenas Numeros Inteiros
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id_Pn_Unidade_Material.KeyDown, Txt_Id_Pn_Grupo_Material.KeyDown, Txt_Id_Material_Almox.KeyDown
        Dim btn_Button As Button = Nothing
        ' F3 in a sub-table Id field finds the search button by putting the search-button prefix
        ' in place of the TextBox Id prefix, then calls the method named by
        ' CO_Method_Button_Search_Sub_Tables on this form by name.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Dim objCtrl() As Control = Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
            For intCount = 0 To objCtrl.Length - 1
                Dim objButton As Button = objCtrl(intCount)
                If TypeOf objButton Is Button Then
                    btn_Button = objButton
                End If
            Next
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, btn_Button, e)
        End If
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 in the main Id field clicks Localizar without checking whether it is enabled or
        ' visible.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            'Localizar
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    'Ão receber foco inteiro o texto selecionado 
    Private Sub Other_Fields_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        ' Select-all on focus is skipped while a shortcut or lookup is filling fields.
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Descricao.DoubleClick
        If ibln_control_search Then
            ' Double-clicking the description rewrites it through Get_First_ToUpper with False.
            sender.text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
#End Region

#Region "Métodos"
    ''' <summary>
    ''' Queries the view when one exists, otherwise the table. Search returns 1 when a record is
    ''' loaded and 0 when none is found; -1 leaves the buttons as they are.
    ''' </summary>
    Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim int_location_Completed As Integer = -1
        ' Off during the search so fields filled by Search do not fire their own lookups.
        ibln_control_search = False
        int_location_Completed = Search(Me, ICtrl_Fields_Control_Search, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name)), Id, istr_Criterion_Owner, Navigate_Type)
        If int_location_Completed > -1 Then
            If int_location_Completed = 1 Then
                ' Saves the loaded Id so the next LostFocus on Txt_Id with the same value does not
                ' search again.
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf int_location_Completed = 0 Then
                If Txt_Id.Enabled Then
                    ' When nothing is found, Id is reset to "0" and focused, but only if the field
                    ' is enabled.
                    Txt_Id.Text = "0"
                    Txt_Id.Focus()
                End If
            End If
            'Voltar Botões Padrao
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If
        ' Whenever a criterion owner is set, Id is left disabled after every lookup, including
        ' after the button rule above.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ibln_control_search = True
    End Sub

    Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        ' Strips backticks from Table_Name to find that sub-table's controls, then runs a broad
        ' lookup with no criterion.
        Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", "")), "", CO_Navigate_Broad)
    End Sub
#End Region

End Class
