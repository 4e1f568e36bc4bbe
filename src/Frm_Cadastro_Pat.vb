Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Pat

#Region "Declaração de Variáveis Locais"

    'Vars dos parâmetros de busca que virá um form de listagem
    Dim istr_Criterion_Owner As String = String.Empty             'Criterio de busca que de objetos que que chamaram o formulário
    Dim idbl_Ctrl_Ids As Double = 0                               'Pega as ids dos controles de textos existentes
    ''' <summary>
    ''' Cleared while a shortcut, a search or a navigation runs, so that the LostFocus handlers do
    ''' not start a second lookup of the same record when focus moves as a side effect. Every path
    ''' that clears it sets it back to True at the end.
    ''' </summary>
    Dim ibln_control_search As Boolean = True                     'Controle usado para evitar duas buscas seguidadas do mesmo registro, devido a propriedade lostfocus dos tipbox
    Dim istr_Method_Exclude_Form_List As String = String.Empty    'Quando tiver um método na tela de filtro para excluir forumlário da tela de filtros ela é preenchido
    Dim istr_Table_Name As String = String.Empty                  'Nome da Tabela 
    Dim istr_View_Name As String = String.Empty                   'Nome da View
    Dim ICtrl_Fields_Control_Search() As Control = Nothing        'Lista de controles a busca
    Dim ICtrl_Life_Fields_Control_Search() As Control = Nothing   'Lista de controles a busca banco vida
#End Region

#Region "Eventos do Formulario"

    Public Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        ' Esta chamada é necessária pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' The view name is the table name with the backticks stripped and "vw_" prepended; "`x`"
        ' gives "`vw_x`".
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' When no such view exists, the name is emptied, and every search then falls back to the
        ' table.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' Nothing is turned into "" so the later .Trim calls on these fields cannot fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)


            ' Only a positive Id is kept as the current id, and only then is the toolbar
            ' restricted by the owner's criterion.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id

                'Se  tiver essa variável preenchida, não pode adicionar nenhum registro
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Neste momento vamos criar uma Thread e add a tarefa de inicialização dos obejtos de campo
        Dim ithd_initialize_cpl_ctls As New System.Threading.Thread(AddressOf Initialize_Controls) With {.IsBackground = True}
        ' ICtrl_Fields_Control_Search and ICtrl_Life_Fields_Control_Search stay Nothing until this
        ' thread finishes. As a background thread it does not keep the process alive after the
        ' form's thread ends.
        ithd_initialize_cpl_ctls.Start()
    End Sub
    Private Sub Initialize_Controls()

        ' Uses the view when one exists, otherwise the table, without backticks in both cases.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
        ' This second control list covers only the order fields inside Gbx_Pat_Det, bound to the
        ' order table of the BD_Vida database.
        ICtrl_Life_Fields_Control_Search = Get_Fields_Control(Gbx_Pat_Det, Clas_Objetos.Integration_Config_Other_Database.DB_Vida_Table_Ordem, SS_All, Clas_Main.Integracao.BD_Vida, True)

        Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

    ''' <summary>
    ''' Inicializa os valores padrões
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Initialize_Value_Default()
        'Inicializando os valores defaut

        Txt_Id_Ordem_Bd_Vida.Text = "0"
        Txt_Id_Pat.Text = "0"

        Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Regiao, Get_Control_Fields_Sub_Tables(Gbx_Pat_Det, Txt_Id_Regiao.Name, True, "", True, True, False, False, ""), Nothing, "")
    End Sub

    Private Sub Frm_Cadastro_Pat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Owner Is Nothing Then
            Icon = Owner.Icon

            ' Forms opened from a list form are centred on it and shifted 30 pixels down.
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Owner)
                Top += 30
            End If

        End If

        If (istr_Criterion_Owner.Trim.Length = 0) Then
            'Quando o formulário é iniciado por conta própria, o botão Excluir fica inicialmente desabilitado
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False   'Desativa o campo Id caso o form tenha sido aberto a partir de um botão de outra tela
        End If

        ' The start date comes from Get_Date_Hour_MySQL rather than the local clock, and the end
        ' picker is then derived from it with offset 0.
        Dtp_Dt_Inicio.Value = Clas_MySQL.Get_Date_Hour_MySQL
        Get_Period_Between_DateTimePicker(Dtp_Dt_Inicio, Dtp_Dt_Termino, 0)
        Load_Dwg_Pat_Det()
    End Sub

    Private Sub Frm_Cadastro_Pat_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not IsNothing(Owner) Then
            Owner.BringToFront()
        End If

        Dispose()
    End Sub

    Private Sub Frm_Cadastro_Pat_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Late-bound call: the owner must expose a public method with this name that accepts one
        ' argument. Otherwise a missing-member exception is raised while the form closes.
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+arrow navigation runs on KeyUp. KeyPreview is on, so the form sees these keys before
    ''' the focused control does.
    ''' </summary>
    Private Sub Frm_Cadastro_Pat_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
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
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub
    Private Sub Frm_Cadastro_Pat_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ' Searches on LostFocus are off while the shortcut runs and are turned back on at
            ' 1338.
            ibln_control_search = False
            'Eventos de teclas de aceleração com CTRL
            Select Case e.KeyCode

                ' Reserved shortcut: it only swallows the key so the focused control never
                ' receives it.
                Case Keys.A
                    'Nome do Botão da barra de tarefas
                    '.name Botão de manutenção
                    'ctrl + A
                    e.SuppressKeyPress = True

                Case Keys.N
                    'Nome do Botão da barra de tarefas
                    'tsb_Novo
                    'ctrl + N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.S
                    'Nome do Botão da barra de tarefas
                    'tsb_Salvar
                    'ctrl + S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.E
                    'Nome do Botão da barra de tarefas
                    'tsb_Excluir
                    'ctrl + E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.L
                    'Nome do Botão da barra de tarefas
                    'tsb_Localizar
                    'ctrl + L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I 'Imprimir
                    'Nome do Botão da barra de tarefas
                    'tsb_Impresssao
                    'ctrl + I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B

                    e.SuppressKeyPress = True
                Case Keys.P

                    e.SuppressKeyPress = True
                Case Keys.F

                    'tsb_Fechar
                    'ctrl + F
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled, Ctrl+F acts as Novo instead of closing the form.
                    ' Escape does the same at 1410.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' Cases with no body neither suppress nor act, so keys such as Ctrl+C still reach
                ' the focused control.
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H
                Case Keys.M

                Case Keys.O

            End Select
            ibln_control_search = True
        ElseIf Not (e.Alt OrElse e.Shift) Then
            ibln_control_search = False
            'Eventos de teclas de aceleração Padrões
            Select Case e.KeyCode
                Case Keys.F2
                    'Nome do Botão da barra de tarefas
                    'tsb_Novo
                    'F2
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.F3
                    'Nome do Botão da barra de tarefas
                    'tsb_Localizar
                    'F3
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.F5
                    '.name Botão de manutenção
                    'F5
                    e.SuppressKeyPress = True

                Case Keys.F6
                    'Nome do Botão da barra de tarefas
                    'tsb_Salvar
                    'F6
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.F7
                    'Nome do Botão da barra de tarefas
                    'tsb_Impresssao
                    'F7
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.F8
                    'Nome do Botão da barra de tarefas
                    'tsb_Excluir
                    'F8
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If


                Case Keys.F10
                    e.SuppressKeyPress = True

                Case Keys.F11
                    e.SuppressKeyPress = True

                Case Keys.F12
                    e.SuppressKeyPress = True



                Case Keys.Escape
                    'Nome do Botão da barra de tarefas
                    'tsb_Fechar ou tsb_Novo
                    'ESC
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' The flag is set to True before moving focus, so the LostFocus of the control
                ' being left runs its lookup on Enter, unlike the other keys.
                Case Keys.Enter
                    'Passa para o próximo controle
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                Case Keys.F4

                Case Keys.F9


            End Select
            ibln_control_search = True
        End If

    End Sub
#End Region

#Region "Eventos de Botões da Tela"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        'Fecha
        Me.Close()
    End Sub


    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Rotina [Novo] do form
        'Habilita botões e campos caso estejam desabilitados
        'Rotina para novo devido a visibilidade de certos controles a partir de parâmetros de segurança, 
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)

        ' After the rule call, the button's text (lower-cased, without "&") decides the branch.
        ' When it no longer equals CO_Rule_New, the defaults are reset, focus goes to the
        ' description and the grid is reloaded. Otherwise focus goes to Txt_Id.
        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            Initialize_Value_Default()

            If Txt_Descricao.Enabled Then
                Txt_Descricao.Focus()
            End If

            Load_Dwg_Pat_Det()
        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim iint_result_save As Integer = -1
        ' A non-numeric Txt_Id is saved with id 0.
        Dim idbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)


        ' Save returns 1 after an insert and 2 when the record exists but is deactivated. Any
        ' other value leaves the toolbar as it is.
        iint_result_save = Mod_Query.Save(Me, istr_Table_Name, idbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If iint_result_save = 1 Then 'Insert


            ' The hidden Txt_Id_Pat keeps the id of the current asset; "0" means none.
            Txt_Id_Pat.Text = Txt_Id.Text


            'Bloqueia o menu de opções inserir, salvar, e exluir
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_result_save = 2 Then
            ' No is the default button, so pressing Enter does not reactivate the record.
            If MessageBox.Show("Este registro está desativado." + vbCrLf + "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, idbl_Id, "", "") Then
                    'Bloqueia o menu de opções inserir, salvar, e exluir
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If


    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        'Rotina [Excluir] do form
        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then

            'Bloqueia o menu de opções inserir, salvar, e exluir
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub


    ''' <summary>
    ''' One handler serves five buttons and dispatches on the lower-cased button name. The tests run
    ''' in order, so a name containing two of the constants takes the first branch that matches.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        'Rotina [Localizar] do form
        Dim istr_Btn_Name As String = sender.Name.ToString.ToLower

        If istr_Btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            'Chama o formulário de pesquisa, passando parâmetros como nome da tabela ou view, título do formulário e criterio padrão de busca
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf istr_Btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            '[Próximo Registro]

            'Localiza o primeiro registro do posterior ao registro atual
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)

        ElseIf istr_Btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            '[Registro Anterior]

            'Localiza o primeiro registro do anterior ao registro atual
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)

        ElseIf istr_Btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            '[Primeiro Registro]

            Localizar(0, Clas_Objetos.CO_Navigate_First)

        ElseIf istr_Btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            '[Último Registro]

            Localizar(0, Clas_Objetos.CO_Navigate_Last)

        End If

        istr_Btn_Name = Nothing
    End Sub


    ''' <summary>
    ''' The detail row goes to the "&lt;table&gt;_det" table, keyed by Txt_Id. The grid is reloaded
    ''' only after an insert.
    ''' </summary>
    Private Sub Tsp_Barra_Sub_Opcoes_Tsb_Incluir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Sub_Opcoes_Tsb_Incluir.Click
        'Rotina [Incluir] do form
        Dim iint_result_save As Integer = -1

        'Chamando função sub tabela
        iint_result_save = Mod_Query.Save_Det(Gbx_Pat_Det, istr_Table_Name.Replace("`", "") & "_det", Txt_Id.Text, Clas_Main.Integracao.BD_Falcon, True)

        'Validando Resultados
        If iint_result_save = 1 Then 'Insert
            'Carrega o DataGrid
            Load_Dwg_Pat_Det(Txt_Id.Text)
        End If
    End Sub


    Private Sub Tsp_Barra_Sub_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Sub_Opcoes_Tsb_Excluir.Click
        'Rotina [Excluir] da sub tabela
        Dim idbl_Id_Sub_Tables As Double = 0
        Dim idwg As DataGridView = Dwg_Pat_Det

        If idwg.SelectedRows.Count > 0 Then
            ' Only the last row of the grid can be removed. GetLastRow(None) gives the index of
            ' the last row. With 5 rows and the current index 2, the last index is 4, so deletion
            ' is refused and the plural message is shown because 3 < 4. With the current index 3,
            ' the singular message is shown.
            If (idwg.CurrentRow.Index < idwg.Rows.GetLastRow(DataGridViewElementStates.None)) Then
                'There are rows below current row
                MessageBox.Show("Você não pode excluir este registro, por que existe" & IIf(idwg.CurrentRow.Index + 1 < idwg.Rows.GetLastRow(DataGridViewElementStates.None), "m", "") & " outro" & IIf(idwg.CurrentRow.Index + 1 < idwg.Rows.GetLastRow(DataGridViewElementStates.None), "s", "") & " registro" & IIf(idwg.CurrentRow.Index + 1 < idwg.Rows.GetLastRow(DataGridViewElementStates.None), "s", "") & " posterior" & _
                 IIf(idwg.CurrentRow.Index + 1 < idwg.Rows.GetLastRow(DataGridViewElementStates.None), "es", "") & " a este!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else

                ' The grid must have a column named "id".
                idbl_Id_Sub_Tables = idwg.SelectedRows(0).Cells("id").Value

                ' The criterion built from Txt_Id limits the deletion to details of the current
                ' asset.
                If Mod_Query.Exclude(Me, istr_Table_Name.Replace("`", "") & "_det", idbl_Id_Sub_Tables, Clas_Main.Integracao.BD_Falcon, Mod_Business_Rules.Get_Criterion_Patrimony(Txt_Id.Text), False) Then

                    Load_Dwg_Pat_Det(Txt_Id.Text)
                End If
            End If
        Else
            MessageBox.Show("Você precisa selecionar um registro na grade para conseguir excluir!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        idwg = Nothing
    End Sub
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Ordem_Bd_Vida.Click, Btn_Localiza_Regiao.Click, Btn_Localiza_Tipo_Patrimonio.Click
        'Configuração inicial

        If Valid_Table_Life(Mod_Head.Normalize_Table_Name(sender.Name)) Then

            'Chama o fomulário de pesquisa passando um parâmetro de busca por módulo 
            Search_Sub_Table_Click(Me, sender, Clas_Objetos.get_CO_Criterion_Acoc_Order_Life(Dtp_Dt_Inicio, Dtp_Dt_Termino), Clas_Main.Integracao.BD_Vida, "", False)
        Else
            'Se não for valido o esquema de busca procurar pela classe execute a busca sem view ou tabela
            Search_Sub_Table_Click(Me, sender, "", "", "", False)
        End If

    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Pri_Regiao.Click, Btn_Reg_Ant_Regiao.Click, Btn_Reg_Prox_Regiao.Click, Btn_Reg_Ult_Regiao.Click, Btn_Reg_Ult_Tipo_Patrimonio.Click, Btn_Reg_Pri_Tipo_Patrimonio.Click, Btn_Reg_Prox_Tipo_Patrimonio.Click, Btn_Reg_Ant_Tipo_Patrimonio.Click
        ' One handler serves both the region and the asset-type navigation buttons, with fields
        ' taken from Gbx_Pat_Det.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name, False, "", True, True, False, False, ""), "", "", Nothing)
    End Sub
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Regiao.Click, Btn_Cadastro_Tipo_Patrimonio.Click

        Dim strCtrl_Id() As Control
        Dim txt As TextBox = Nothing
        Dim Call_Form As New Clas_Forms.Call_Forms

        ' The id text box is found by swapping CO_Button_Registration for CO_TextBox_Id in the
        ' button's name, so both controls must follow the same naming. When several controls
        ' match, the last one wins.
        strCtrl_Id = Me.Controls.Find(sender.Name.ToString.Replace(Clas_Objetos.CO_Button_Registration, Clas_Objetos.CO_TextBox_Id), True)

        For Each Ctrls As TextBox In strCtrl_Id
            If TypeOf Ctrls Is TextBox Then
                txt = Ctrls
            End If
        Next

        ' A matching text box must exist, or txt is Nothing here. A non-numeric id is sent as 0.
        Call_Form.Id = IIf(IsNumeric(txt.Text), txt.Text, 0)

        Mod_Forms.Call_Form(Me, sender, Call_Form)

    End Sub


#End Region

#Region "Eventos de Controles do Formulário de Manutenção"

    Private Sub Txt_Id_Ordem_Bd_Vida_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Ordem_Bd_Vida.LostFocus
        If ibln_control_search Then
            ' A lookup runs only for a positive id that differs from the value recorded when the
            ' box got focus.
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 AndAlso Not idbl_Ctrl_Ids = CDbl(sender.Text) Then
                Search_Sub_Table_LostFocus(Me, sender, ICtrl_Life_Fields_Control_Search, "", "")
            End If
        End If
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' A positive id that changed loads that record. An empty box is reset to "0", and 0 or
            ' a non-numeric value does nothing.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then
                    Localizar(sender.Text)
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus, Txt_Id_Regiao.GotFocus, Txt_Id_Tipo_Patrimonio.GotFocus, Txt_Id_Ordem_Bd_Vida.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the id on entry; the LostFocus handlers compare against it to skip repeated
            ' searches.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Id_Regiao.KeyPress, Txt_Id_Tipo_Patrimonio.KeyPress, Txt_Id_Ordem_Bd_Vida.KeyPress
        ' Integer_Only receives the typed character and decides which keys reach the id boxes.
        Mod_Head.Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_Ordem_Bd_Vida_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Ordem_Bd_Vida.KeyDown
        Dim btn As Button = Nothing

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 finds the search button by swapping CO_TextBox_Id for CO_Button_Search in the
            ' box's name. If no button is found, btn is passed as Nothing.
            Dim strCtrl_Id() As Control = Me.Controls.Find(sender.Name.ToString.Replace(Clas_Objetos.CO_TextBox_Id, Clas_Objetos.CO_Button_Search), True)

            For Each Ctrls As Button In strCtrl_Id
                If TypeOf Ctrls Is Button Then
                    btn = Ctrls
                End If
            Next

            CallByName(Me, Clas_Objetos.CO_Method_Button_Search_Sub_Tables, CallType.Method, btn, e)
        End If

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Dtp_Dt_Inicio_LostFocus(sender As Object, e As EventArgs) Handles Dtp_Dt_Inicio.LostFocus
        Get_Period_Between_DateTimePicker(Dtp_Dt_Inicio, Dtp_Dt_Termino, 0)

    End Sub

    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Termino.ValueChanged, Dtp_Dt_Inicio.ValueChanged
        ' Every value change, including those set in code at load, sends a Right key to move to
        ' the next date segment.
        SendKeys.Send("{Right}")
    End Sub

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Regiao.LostFocus, Txt_Id_Tipo_Patrimonio.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 AndAlso Not idbl_Ctrl_Ids = CDbl(sender.Text) Then
                Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), "", "")
            End If
        End If
    End Sub

    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Regiao.KeyDown, Txt_Id_Tipo_Patrimonio.KeyDown
        Dim btn As Button = Nothing

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Dim strCtrl_Id() As Control = Me.Controls.Find(sender.Name.ToString.Replace(Clas_Objetos.CO_TextBox_Id, Clas_Objetos.CO_Button_Search), True)

            For Each Ctrls As Button In strCtrl_Id
                If TypeOf Ctrls Is Button Then
                    btn = Ctrls
                End If
            Next

            CallByName(Me, Clas_Objetos.CO_Method_Button_Search_Sub_Tables, CallType.Method, btn, e)
        End If

    End Sub
#End Region

#Region "Métodos do Formulário de Manutenção"

    ''' <summary>
    ''' Localiza um registro cuja chave primária seja igual ao parâmetro informado
    ''' </summary>
    ''' <param name="Id">Id a ser procurado no banco de dados</param>
    ''' <remarks>
    ''' </remarks>
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        'Rotina para localizar um registro por seu Id
        Dim iint_result_search As Integer = -1

        ' Filling the controls moves focus, so searches on LostFocus stay off until 1752.
        ibln_control_search = False

        ' The result is -1 on failure, 0 when nothing was found and 1 when a record was loaded. On
        ' -1 the toolbar is left untouched.
        iint_result_search = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If iint_result_search > -1 Then
            If iint_result_search = 1 Then
                ' The loaded id is stored so leaving Txt_Id does not search the same record again.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
                Txt_Id_Pat.Text = idbl_Ctrl_Ids

                Load_Dwg_Pat_Det(Txt_Id.Text)
            ElseIf iint_result_search = 0 AndAlso Txt_Id.Enabled Then
                ' With no match, the id returns to 0, but only when the box can be edited.
                Txt_Id.Text = 0
                Txt_Id.Focus()

            End If
            'Bloqueia o menu de opções inserir, salvar, e exluir
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Txt_Id is locked after every search, whatever the result, when the form was opened with
        ' an owner's criterion.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True
    End Sub

    ''' <summary>
    ''' Sobrecarga da função de pesquisa para a localizar o registro em sub-tabelas.
    ''' </summary>
    ''' <param name="Id">Id a ser procurado no banco de dados</param>
    ''' <param name="Table_Name">Tabela que será realizada a pesquisa</param>
    ''' <remarks>
    ''' </remarks>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        'Rotina para localizar um registro por seu Id nas tabelas de detalhamento

        If Not Valida_Schema_Life(Table_Name) Then

            ' Region fields sit inside Gbx_Pat_Det. Other sub-tables are matched across the whole
            ' form.
            If Table_Name.ToLower.Trim.Replace("`", "") = CO_Table_Regiao.ToLower.Trim.Replace("`", "") Then
                Mod_Query.Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Gbx_Pat_Det, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), "", Clas_Objetos.CO_Navigate_Broad, "", "", Nothing)
            Else
                Mod_Query.Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), "", Clas_Objetos.CO_Navigate_Broad, "", "", Nothing)
            End If
        Else
            ' The BD_Vida prefix is removed, so "<BD_Vida>.tabela" becomes "tabela". The lookup
            ' then uses the life-database control list and the period criterion.
            Table_Name = Table_Name.Replace(Clas_Main.Integracao.BD_Vida & ".", "")
            Mod_Query.Search_Sub_Table_Default(Id, Table_Name, ICtrl_Life_Fields_Control_Search, Clas_Objetos.get_CO_Criterion_Acoc_Order_Life(Dtp_Dt_Inicio, Dtp_Dt_Termino), Clas_Objetos.CO_Navigate_Broad, Clas_Main.Integracao.BD_Vida, "", Nothing)
        End If
    End Sub

    Public Sub Load_Dwg_Pat_Det(Optional Id As Double = 0)
        Dim strCriterio As String = String.Empty

        'Montando o criterio de busca
        strCriterio = Mod_Criterios.Get_Criterion_Sub_Table_Dependecy(Me, Mod_Head.Normalize_Table_Name(Dwg_Pat_Det.Name), False, True)

        ' The grid's name, normalized, is used as the detail table name. The criterion is built
        ' from the form's current field values.
        Mod_DataGrid.Load_Sub_Tables_DataGridView(Mod_Head.Normalize_Table_Name(Dwg_Pat_Det.Name), {Dwg_Pat_Det}, strCriterio, "", False, Nothing, "", False, -1, False)

    End Sub
#End Region


End Class
