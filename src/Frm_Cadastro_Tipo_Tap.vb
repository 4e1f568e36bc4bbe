Option Explicit On
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pad_Pesq
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Dic.Mod_Structure_Table

''' <summary>
''' Formulário de Tipo de Tap.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Tap

    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' This is the code last loaded, or the one held when Txt_Id got focus, and is used to skip
    ''' repeat lookups.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the code and voltage field events are ignored while the form changes fields
    ''' itself.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    Private istr_Method_Exclude_Form_List As String = ""
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty

    '/// Lista com o array que contém o Controle ITextBox e o nome do campo
    Private ICtrl_Fields_Control_Search() As Control = Nothing
    Private idtb_Tabela As New DataTable
    Private idts_Dados As New DataSet
    ''' <summary>
    ''' This is a scratch row that is reused for each level added to the grid table.
    ''' </summary>
    Private idtr_Registros As DataRow
#Region "Métodos Construtores"
    ''' <summary>
    ''' Contrutor Sobrecarregado.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        '/// Inicializa os componentes.
        InitializeComponent()
        '/// Obtém o modelo da tabela principal.
        Me.istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' The view name is the table name with its backticks removed, prefixed with vw_, and
        ' quoted again. A table `x` gives `vw_x`. It becomes an empty string when that view does
        ' not exist.
        Me.istr_View_Name = "`" & "vw_" & Me.istr_Table_Name.Replace("`", "") & "`"
        '/// Existe View? Caso não exista, recebe uma String Vazia.
        If Not Mod_Structure_Table.Valid_Table_Exists(Me.istr_View_Name, "") Then Me.istr_View_Name = String.Empty
        '/// Verifica se existe alguma variável passada pelo formulário de origem
        If Not IsNothing(Parameters_Forms) Then
            ' A missing method name or owner criterion becomes an empty string, so the later Trim
            ' calls always receive a string.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            '/// Costumer ID...
            Me.istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            If Parameters_Forms.Id > 0 Then
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                '/// Inicializa Cabeçalho de Barra de ferramentas.
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If
        '/// Inicializa variáveis com os Controles.
        ' Initialize_Controls runs here on the UI thread, so ICtrl_Fields_Control_Search is set
        ' before Load runs.
        Initialize_Controls()
    End Sub
#End Region

#Region "Rotinas"
    Private Sub Initialize_Controls()
        '/// Inicializacao de Objetos Controls 
        '/// Objeto que contém os campos da tabela principal
        Me.ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, Me.istr_Table_Name.Replace("`", ""), SS_All, "", False)
        '/// Formatação das caixas de Valor em Decimal(18, 2)
        Falcon_Dic.Clas_Objetos.Set_Format_Field_Decimal(Me, Me.istr_Table_Name)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Tap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '/// Seta o CloneWindow.
        If Not Owner Is Nothing Then Icon = Owner.Icon
        ' With no owner criterion, the form opens in the default registration mode. With one, the
        ' code box is locked.
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            '/// Modo de Registro Padrão sem vínculo. (Dono)
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            '/// Se o Formulário tiver vínculo (Dono), desabilita a caixa de texto com o Id da tabela principal.
            Txt_Id.Enabled = False
        End If
        '// Caso tenha Id em Tela, Carrega o Registro.
        If Me.idbl_Ctrl_Ids > 0 Then Me.Localizar(Me.idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        ' //// Inicializa o datagrid com os níveis. 08/03/2015
        '/// Verifica se já foi carregado o datagrid de Níveis.
        If Me.idts_Dados.Tables.Count = 0 Then
            '/// Inicializa os Níveis.
            Inicializa_dgw_Niveis()
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Tap_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '/// Seta o Foco para o Form Principal.
        If Not Owner Is Nothing Then Owner.BringToFront()
        ' The form disposes itself once it has closed.
        Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Tap_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '/// Esta sessão pode ser usada para antes de fechar o formulário proceder alguma alteração
        '/// ao locais que se relaciona. Ex.: Buscar o Id, Razão_Social do Cliente; Funcionário..
        '/// Retira o Form da Lista de Forms do Sistema para relacionamento, caso exista...
        If Not Owner Is Nothing AndAlso Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            ' The owner method is called by name with this form as its argument. The name comes
            ' from Parameters_Forms.Method_Exclude_Form_List, and the call is skipped when that
            ' name is blank.
            CallByName(Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

#Region "Métodos de Teclado"
    Private Sub Frm_Cadastro_Tipo_Tap_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        ' Ctrl Up - Primeiro Registro...
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        ' Ctrl Left - Anterior...
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        ' Ctrl right - Próximo...
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        ' Ctrl Down - Último...
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        ' Ctrl F3 - Localizar, Personalizado.
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyPreview is on in the designer, so these shortcuts reach the form before the focused
    ''' control.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Tap_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.Control Then
            ' The flag is off while a shortcut runs, so focus moves caused by PerformClick do not
            ' start a lookup from Txt_Id. It is set back at 755.
            Me.ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                    '/// Sobrescreve Select All Campos Texto...
                Case Keys.N
                    ' Ctrl + N ...
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    ' Ctrl + S ...
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    ' Ctrl + E ...
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    ' Ctrl + L ...
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    ' Ctrl + I ...
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    ' Ctrl + B ...
                    e.SuppressKeyPress = True
                    '/// Sobrescreve Find do Dataset
                Case Keys.P
                    ' Ctrl + P ...
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.C
                    ' Ctrl + C ...
                Case Keys.D
                    ' Ctrl + D ...
                Case Keys.F
                    ' Ctrl + F ...
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled, Ctrl+F acts as Novo. Otherwise it closes the form,
                    ' the same as Esc at 798.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                Case Keys.G
                    ' Ctrl + G ...
                Case Keys.H
                    ' Ctrl + H ...
                Case Keys.M
                    ' Ctrl + M ...
                Case Keys.O
                    ' Ctrl + O ...
            End Select

            Me.ibln_control_search = True
        Else
            If Not e.Alt AndAlso Not e.Shift Then
                Me.ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        ' F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        ' F3 Pesquisa Padrão.
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5
                        '// F5 - Atualizar 
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        ' F6 Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        ' F7 Imprimir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        ' F8 Excluir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10
                        ' F10 
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        ' F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        ' F12 ...
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        ' Esc ...
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter, Keys.Return
                        ' Enter ...
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True
                        ' Enter moves focus forward like Tab and wraps past the last control.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                        ' F4
                    Case Keys.F9
                        ' F9
                End Select
                Me.ibln_control_search = True
            End If
        End If
    End Sub

#End Region

#Region "Barra de Opções do Formulário"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        '/// Fecha o formulário.
        Close()
    End Sub

    ''' <summary>
    ''' Limpa os campos de cadastro para um novo registro [Novo].
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        '/// Modo de Registro Padrão.
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The button text is compared with its access-key ampersand removed and in lower case, so
        ' "&Novo" becomes "novo".
        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            If Txt_Valor.Enabled = True Then Txt_Valor.Focus()
        Else
            If Txt_Id.Enabled = True Then Txt_Id.Focus()
        End If
        ' The levels shown belong to the record left. They are cleared, so saving the new record
        ' does not move them to it.
        If idts_Dados.Tables.Count > 0 Then idts_Dados.Tables(0).Rows.Clear()
        '/// Inicializa com um registro em branco o datagrid de Níveis.
        Adiciona_Linha_Nova_nivel(1, CType(Txt_Id.Text, Double))
    End Sub

    ''' <summary>
    ''' Salva um novo registro ou realiza alterações de um registro já existente [Salvar].
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lng_Return_Used_By As Integer = -1
        Dim dbl_All_Update_Delete_Columns As Double = 0
        dbl_All_Update_Delete_Columns = CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double)
        '/// Salva o registro.
        lng_Return_Used_By = Mod_Query.Save(Me, Me.istr_Table_Name, dbl_All_Update_Delete_Columns, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' Levels are deleted and saved only when Save returns 1. The reactivation path at 863
        ' leaves the grid unsaved.
        If lng_Return_Used_By = 1 Then
            '/// Exclui os que estão marcados para exclusão por questões de auditoria.
            Excluir_Eliminados_Nivel(CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double))
            '/// Salva os Níveis.
            Salvar_Nivel(CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double))

            '/// Modo de Registro Padrão.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lng_Return_Used_By = 2 Then
            '/// Retora 2 quando o registro está desativado.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                '/// Caso seja necessário reativar o cadastro 
                If Mod_Query.Save_Reactivate({Me.istr_Table_Name}, dbl_All_Update_Delete_Columns, "", "") Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exclui o registro atual do banco de dados [Excluir].
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        '/// Exclui o registro da tabela principal.
        If Mod_Query.Exclude(Me, Me.istr_Table_Name, CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double), "", "", True) Then
            '/// Modo de Registro Padrão.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' Localiza um registro através de uma janela de consulta [Localizar].
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                                                                                        Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                                                                                        Tsp_Barra_Opcoes_Tsb_Anterior.Click,
                                                                                                                        Tsp_Barra_Opcoes_Tsb_Ultimo.Click,
                                                                                                                        Tsp_Barra_Opcoes_Tsb_Primeiro.Click
        '/// Verifica qual o botão selecionado.
        Dim istr_Button_Name As String = sender.Name.ToString.ToLower
        '/// Personalizado...
        If istr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            '/// Pesquisa
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf istr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            '/// Próximo.
            Me.Localizar(CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double), Clas_Objetos.CO_Navigate_Next)
        ElseIf istr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            '/// Anterior.
            Me.Localizar(CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Double), Clas_Objetos.CO_Navigate_Previous)
        ElseIf istr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            '/// Primeiro.
            Me.Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf istr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            '/// Último.
            Me.Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        istr_Button_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        '/// Realiza a impressão do formulário.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' IsNumeric is checked first, so the late-bound comparison with 0 sees numeric text.
        If IsNumeric(Txt_Id.Text) AndAlso Txt_Id.Text > 0 Then
            '/// Seta o registro padrão na base de dados.
            Mod_Query.Set_Default_Registry(Me.istr_Table_Name, Txt_Id.Text, "", "")
        End If
    End Sub

    ''' <summary>
    ''' Visualiza detalhes sobre o registro atual [Details].
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As System.Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        '/// Realiza a auditoria pegando o código do id = "id_Registro_recebe". 
        Visualize_Audit(Me, Me.istr_Table_Name, CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double), "")
    End Sub
#End Region

#Region "Controles de Campo"

    Private Sub Txt_Id_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.LostFocus
        If Me.ibln_control_search Then
            '/// Caso já não tenha sido feita uma pesquisa.
            '/// Pesquisa pelo código, qualquer alteração.
            If IIf(IsNumeric(CType(sender, System.Windows.Forms.Control).Text), CType(sender, System.Windows.Forms.Control).Text, 0) > 0 Then
                ' The lookup runs only when the typed code differs from the one recorded when the
                ' box got focus.
                If Not Me.idbl_Ctrl_Ids = CType(sender, System.Windows.Forms.Control).Text Then
                    Me.Localizar(CType(sender, System.Windows.Forms.Control).Text)
                End If
            ElseIf CType(sender, System.Windows.Forms.Control).Text.Trim.Length = 0 Then
                ' An empty code box is reset to "0" so later numeric conversions of Txt_Id
                ' succeed.
                CType(sender, System.Windows.Forms.Control).Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.GotFocus
        If Me.ibln_control_search Then
            '/// Seleciona texto para substituição.
            sender.SelectAll()
            ' This records the code on entry so LostFocus can tell whether it changed. Non-numeric
            ' text counts as 0.
            Me.idbl_Ctrl_Ids = IIf(IsNumeric(CType(sender, System.Windows.Forms.Control).Text), CType(sender, System.Windows.Forms.Control).Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Call Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

#Region "Qualquer Outro Campo Que Não Seja Código"
    ''' <summary>
    ''' Seleciona tudo da caixa de textos.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus
        If Me.ibln_control_search Then
            sender.SelectAll() '/// Seleciona tudo da caixa de texto.
        End If
    End Sub

#End Region

#Region "Métodos Específicos de Captura"

    Private Sub Txt_Valor_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Valor.KeyPress, Txt_Secundaria_Ini.KeyPress, Txt_Secundaria_Fim.KeyPress, Txt_Primaria_Ini.KeyPress, Txt_Primaria_Fim.KeyPress
        If Me.ibln_control_search Then
            ' KeyPress fires before the character reaches the box, so this call sees the old text.
            ' TextChanged builds the description again once the text has changed.
            Call Mod_Head.Decimal_Only(sender, e, 19, 2)
            Self_Description()
        End If
    End Sub

    Private Sub Txt_Valor_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Valor.LostFocus, Txt_Secundaria_Ini.LostFocus, Txt_Secundaria_Fim.LostFocus, Txt_Primaria_Ini.LostFocus, Txt_Primaria_Fim.LostFocus
        If Me.ibln_control_search Then
            Call Mod_Head.Format_Number_Tag(CType(sender, TextBox))
            Self_Description()
        End If
    End Sub

    Private Sub Txt_Valor_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Valor.GotFocus, Txt_Secundaria_Ini.GotFocus, Txt_Secundaria_Fim.GotFocus, Txt_Primaria_Ini.GotFocus, Txt_Primaria_Fim.GotFocus
        If Me.ibln_control_search Then
            ' A formatted value is replaced by its plain Double text for editing, so "0,00"
            ' becomes "0". Non-numeric text becomes 0.
            sender.Text = CType(IIf(IsNumeric(sender.Text), sender.Text, 0), Double)
            sender.SelectAll() '/// Seleciona tudo da caixa de texto.
        End If
    End Sub

    Private Sub Txt_Valor_TextChanged(sender As Object, e As System.EventArgs) Handles Txt_Valor.TextChanged, Txt_Secundaria_Ini.TextChanged, Txt_Secundaria_Fim.TextChanged, Txt_Primaria_Ini.TextChanged, Txt_Primaria_Fim.TextChanged
        If Me.ibln_control_search Then
            Self_Description()
        End If
    End Sub
#End Region

#End Region

#Region "Métodos de Pesquisa"
    Private Sub Self_Description()
        Dim istr_Descricao As String = ""
        ' The description is built from the four range boxes, skipping any part that is zero or
        ' not numeric. A joining word is added only when text already precedes it. For example,
        ' 11400, 13800, 220 and 127 give "T.P. de 11400 até 13800 - T.S. 220 / 127 V". With only
        ' the last box filled, 127 gives "127 V".
        If IIf(IsNumeric(Txt_Primaria_Ini.Text), Txt_Primaria_Ini.Text, 0) > 0 Then
            istr_Descricao = "T.P. de " & CType(IIf(IsNumeric(Txt_Primaria_Ini.Text), Txt_Primaria_Ini.Text, 0), Double)
        End If
        If IIf(IsNumeric(Txt_Primaria_Fim.Text), Txt_Primaria_Fim.Text, 0) > 0 Then
            istr_Descricao &= IIf(istr_Descricao.Trim <> "", " até ", "") & CType(IIf(IsNumeric(Txt_Primaria_Fim.Text), Txt_Primaria_Fim.Text, 0), Double)
        End If
        If IIf(IsNumeric(Txt_Secundaria_Ini.Text), Txt_Secundaria_Ini.Text, 0) > 0 Then
            istr_Descricao &= IIf(istr_Descricao.Trim <> "", " - T.S. ", "") & CType(IIf(IsNumeric(Txt_Secundaria_Ini.Text), Txt_Secundaria_Ini.Text, 0), Double)
        End If
        If IIf(IsNumeric(Txt_Secundaria_Fim.Text), Txt_Secundaria_Fim.Text, 0) > 0 Then
            istr_Descricao &= IIf(istr_Descricao.Trim <> "", " / ", "") & CType(IIf(IsNumeric(Txt_Secundaria_Fim.Text), Txt_Secundaria_Fim.Text, 0), Double) & " V"
        End If
        ' This always overwrites the description box, which is read-only in the designer.
        Txt_Descricao.Text = istr_Descricao
    End Sub

#Region "Métodos Segurança de Dados"
    ''' <summary>
    ''' Inicia o processo de localização do registro.
    ''' </summary>
    ''' <param name="Id">Primary Key da tabela principal. (Obrigatório)</param>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "Geral")
        Dim Field_List() As String = Nothing
        Dim lngRecord_Count As Integer = -1
        ' With the flag off, the field events do nothing while Search fills the controls. This
        ' stops Txt_Id LostFocus from starting a second lookup and TextChanged from rebuilding the
        ' description from half-loaded fields.
        Me.ibln_control_search = False '/// Controla os eventos :: KeyDown, KeyUp, GotFocus, LostFocus...
        lngRecord_Count = Mod_Query.Search(Me, Me.ICtrl_Fields_Control_Search, Me.istr_Table_Name, Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)
        ' A result of -1 leaves the toolbar and the fields untouched. A result of 1 loads the
        ' record, and 0 means nothing was found.
        If lngRecord_Count > -1 Then
            If lngRecord_Count = 1 Then
                '/// Corrige a formatação de texto para TAG
                Call Format_Number_Tag(Txt_Valor)
                Call Format_Number_Tag(Txt_Primaria_Ini)
                Call Format_Number_Tag(Txt_Primaria_Fim)
                Call Format_Number_Tag(Txt_Secundaria_Ini)
                Call Format_Number_Tag(Txt_Secundaria_Fim)
                ' Keeping the loaded code here lets Txt_Id LostFocus skip a lookup when the code
                ' has not changed.
                Me.idbl_Ctrl_Ids = CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double)
                '/// Carrega os níveis do tipo de tap.
                Carrega_Tipo_Tap_Nivel(Me.idbl_Ctrl_Ids)
            ElseIf lngRecord_Count = 0 Then
                ' The code box is reset only when it is editable. In owner mode it keeps its
                ' value.
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus() '/// Não foi localizado. Seta o Foco para a Caixa de Texto do Código.
                End If
            End If
            '/// Modo de Registro Padrão.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' In owner mode the code box stays disabled whatever the search returned.
        If Me.istr_Criterion_Owner.Trim <> "" Then Txt_Id.Enabled = False

        Me.ibln_control_search = True '/// Controla os eventos :: KeyDown, KeyUp, GotFocus, LostFocus...
    End Sub
#End Region

#End Region

#End Region

#Region "Rotinas Específicas"

#Region "Rotinas da grid Tipo Tap Nível"

    Private Sub Carrega_Tipo_Tap_Nivel(pId_Tipo_Tap As Double)
        Dim istr_Sql As String = ""
        Dim rec_Dados As ADODB.Recordset = New ADODB.Recordset

        '/// Monta SQL
        istr_Sql = "SELECT `id`, `id_tipo_tap`, `valor` " &
                   " FROM " & Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Pad_Pesq.istrTabela_Tipo_Tap_Nivel &
                   " WHERE `id_tipo_tap` = " & pId_Tipo_Tap

        Try
            '/// Garante que o datagrid de Níveis já foi inicializado.
            If idts_Dados.Tables.Count = 0 Then Inicializa_dgw_Niveis()
            '/// Prepara nova linha para ser adicionada
            idtr_Registros = idts_Dados.Tables(0).NewRow()
            '/// Limpa todas as linhas
            idtr_Registros.Table.Rows.Clear()
            '/// Executa SQL
            If Query_Consult(istr_Sql, rec_Dados, True, True) Then
                With rec_Dados
                    ' In ADODB, a State of 1 means the recordset is open.
                    If .State = ADODB.ObjectStateEnum.adStateOpen Then
                        If .RecordCount > 0 Then
                            Do Until .EOF
                                idtr_Registros("id") = IIf(IsDBNull(.Fields("id").Value), 0, .Fields("id").Value)
                                idtr_Registros("id_tipo_tap") = IIf(IsDBNull(.Fields("id_tipo_tap").Value), 0, .Fields("id_tipo_tap").Value)
                                idtr_Registros("valor") = IIf(IsDBNull(.Fields("valor").Value), 0, .Fields("valor").Value)

                                ' A DataRow can be added to its table only once, so a fresh row is
                                ' made for each record.
                                idts_Dados.Tables(0).Rows.Add(idtr_Registros)
                                ' AcceptChanges marks the loaded rows as unchanged.
                                idts_Dados.AcceptChanges()
                                .MoveNext()
                                idtr_Registros = idts_Dados.Tables(0).NewRow()
                            Loop
                        Else
                            '/// Adiciona linha em branco.
                            Adiciona_Linha_Nova_nivel(0, Me.Txt_Id.Text)
                        End If
                        .Close()
                    End If
                End With
            End If
        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so the grid may be left part-filled.
            MessageBox.Show("Erro: " & ex.Message, Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            rec_Dados = Nothing
        End Try
    End Sub

    Private Sub Inicializa_dgw_Niveis()

        With Me.Dgw_Niveis
            ' The DataSource is detached and the grid columns are cleared first. The grid then
            ' regenerates its columns from the rebuilt table, and the lookups by name at 1150,
            ' 1158 and 1166 depend on that.
            .DataSource = Nothing
            .Columns.Clear()
        End With

        With Me.idts_Dados
            .Tables.Clear()
            ' The same table instance is reused on every call. Its columns are cleared before
            ' being added again, because adding a column name that already exists throws.
            .Tables.Add(Me.idtb_Tabela)

            With .Tables(0)
                '/// Verifica se exite colunas e as limpa
                If .Columns.Count > 0 Then .Columns.Clear()

                '/// Adiciona colunas
                With .Columns
                    ' All three columns are Double so they match the numeric conversions used when
                    ' saving.
                    .Add("id", GetType(Double))
                    .Add("id_tipo_tap", GetType(Double))
                    .Add("valor", GetType(Double))
                End With
            End With

            '/// DataSource
            Me.Dgw_Niveis.DataSource = .Tables(0)
        End With

        With Me.Dgw_Niveis
            ' Config Colunas

            '# Código
            With .Columns("id")
                .HeaderText = "Código"
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .ReadOnly = True
                .Visible = True
            End With

            '# Tipo Tap
            With .Columns("id_tipo_tap")
                .HeaderText = "Cód.Tipo Tap"
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .ReadOnly = True
                ' This column is hidden but still read by Excluir_Eliminados_Nivel and
                ' Salvar_Nivel.
                .Visible = False
            End With

            '# Valor
            With .Columns("valor")
                .HeaderText = "Tensão (V)"
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ' Only the voltage is editable. Rows can be added only by Novo, by Enter on the
                ' last row or by loading, because the designer disables adding rows.
                .ReadOnly = False
                .Width = 120
                .Resizable = DataGridViewTriState.True
            End With
        End With
    End Sub

    Private Sub Adiciona_Linha_Nova_nivel(pId As Double, pId_Tipo_Tap As Double)

        '/// Prepara nova linha para ser adicionada
        idtr_Registros = idts_Dados.Tables(0).NewRow()

        '/// Coloca valor nas colunas
        idtr_Registros("id") = pId
        idtr_Registros("id_tipo_tap") = pId_Tipo_Tap
        ' The string is converted into the Double column, and in both decimal conventions it
        ' stores zero.
        idtr_Registros("valor") = "0.00"

        '/// Adiciona linha nova
        idts_Dados.Tables(0).Rows.Add(idtr_Registros)
        idts_Dados.AcceptChanges()

    End Sub

    Private Sub dgw_Niveis_DoubleClick(sender As Object, e As EventArgs) Handles Dgw_Niveis.DoubleClick
        ' Removing a row from the bound grid removes its DataRow. The next save then deletes that
        ' level in the database.
        If sender.Rows.Count > 0 Then sender.Rows.Remove(sender.Rows(sender.CurrentRow.Index))
    End Sub

    Private Sub dgw_Niveis_KeyDown(sender As Object, e As KeyEventArgs) Handles Dgw_Niveis.KeyDown
        If e.KeyCode = Keys.Enter Then
            '/// Verifica se é a última linha
            If sender.CurrentRow.Index = (sender.Rows.Count - 1) Then
                '/// Caso seja a última linha, adiciona mais uma linha
                Adiciona_Linha_Nova_nivel(0, Me.Txt_Id.Text)
            End If
        End If
    End Sub

    ''' <summary> 
    ''' Rotina para excluir linhas eliminadas do grid Tipo_Tap_Nivel 
    ''' </summary> 
    ''' <param name="pId_Tipo_Tap"></param> 
    Private Sub Excluir_Eliminados_Nivel(pId_Tipo_Tap As Double)
        Dim idbl_Id_Tipo_Tap As Double = 0
        Dim idbl_Id As Double = 0
        Dim istr_Ids As String = ""
        Dim istr_Sql As String = ""

        '/// Verifica se Id é maior que 0
        If pId_Tipo_Tap > 0 Then

            '/// Monta os ids do grid para fazer um not-in
            With Me.Dgw_Niveis
                '/// Verifica se há linhas
                If .Rows.Count > 0 Then
                    ' Only grid rows whose id and id_tipo_tap are both above zero count as already
                    ' stored. Every other stored level of this tap type is deleted. For example,
                    ' with ids 1, 2 and 4 in the grid and tap type 7, the statement ends with
                    ' WHERE `id_tipo_tap` = 7 AND `id` NOT IN(1,2,4).
                    For i As Long = 0 To (.Rows.Count - 1)
                        '/// Valores das colunas
                        idbl_Id_Tipo_Tap = IIf(IsNumeric(.Rows(i).Cells("id_tipo_tap").Value), .Rows(i).Cells("id_tipo_tap").Value, 0)
                        idbl_Id = IIf(IsNumeric(.Rows(i).Cells("id").Value), .Rows(i).Cells("id").Value, 0)

                        '/// Verifica variável
                        If idbl_Id_Tipo_Tap > 0 And idbl_Id > 0 Then
                            istr_Ids &= IIf(istr_Ids.Trim <> "", ",", "")
                            istr_Ids &= idbl_Id
                        End If
                    Next i
                End If
            End With

            '/// Verifica se há Ids
            If istr_Ids.Trim = "" Then istr_Ids = "0"
            If istr_Ids.Trim <> "" Then
                '/// Monta sql de exclusão
                istr_Sql = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Pad_Pesq.istrTabela_Tipo_Tap_Nivel &
                    " WHERE `id_tipo_tap` = " & pId_Tipo_Tap &
                    " AND `id` NOT IN(" & istr_Ids.Trim & ")"

                '/// Executa exclusão
                Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(istr_Sql)
            End If

        End If
    End Sub

    ''' <summary> 
    ''' Rotina para salvar Tipo_Tap_Nivel 
    ''' </summary> 
    ''' <param name="pId_Tipo_Tap"></param> 
    Private Sub Salvar_Nivel(pId_Tipo_Tap As Double)
        Dim idbl_Id_Tipo_Tap As Double = 0
        Dim idbl_Id As Double = 0
        Dim idbl_Valor As Double = 0
        Dim istr_Sql As String = ""

        If pId_Tipo_Tap > 0 Then
            With Me.Dgw_Niveis
                If .Rows.Count > 0 Then
                    For i As Long = 0 To (.Rows.Count - 1)

                        idbl_Id_Tipo_Tap = IIf(IsNumeric(.Rows(i).Cells("id_tipo_tap").Value), .Rows(i).Cells("id_tipo_tap").Value, 0)
                        idbl_Id = IIf(IsNumeric(.Rows(i).Cells("id").Value), .Rows(i).Cells("id").Value, 0)
                        idbl_Valor = IIf(IsNumeric(.Rows(i).Cells("valor").Value), .Rows(i).Cells("valor").Value, 0)
                        '/// Verifica se é insert ou update
                        If idbl_Id_Tipo_Tap = 0 Or idbl_Id = 0 Then
                            istr_Sql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Pad_Pesq.istrTabela_Tipo_Tap_Nivel & " SET "
                        ElseIf idbl_Id_Tipo_Tap > 0 And idbl_Id > 0 Then
                            istr_Sql = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Pad_Pesq.istrTabela_Tipo_Tap_Nivel & " SET "
                        End If

                        '/// SQL
                        istr_Sql &= "  `id_tipo_tap` = " & pId_Tipo_Tap

                        istr_Sql &= ", `valor` = " & Clas_Main.Set_Double_MySql(idbl_Valor)

                        '/// Ativo e Usuário
                        istr_Sql &= ", `ativo` = " & IIf(Me.Chk_Ativo.Checked = True, 1, 0) & " "
                        istr_Sql &= Mod_Head.Set_User_Table_Name("", "")

                        '/// Update
                        If idbl_Id_Tipo_Tap > 0 And idbl_Id > 0 Then
                            istr_Sql &= "WHERE `id_tipo_tap` = " & idbl_Id_Tipo_Tap & " AND `id` = " & idbl_Id
                        End If

                        '/// Executa gravação
                        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(istr_Sql)
                    Next i
                End If
            End With
        End If
    End Sub


#End Region

#End Region


End Class
