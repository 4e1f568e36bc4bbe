Partial Public Class Frm_Lista_Un_Seccionador

#Region "Declaração Variáveis"

    '-> Propriedades desta janela
    Dim idbl_id As Double = Nothing
    ''' <summary>
    ''' This is filled in Load and used by load, print and the wait message.
    ''' </summary>
    Dim istr_table_name As String = String.Empty
    Dim icls_Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing

#End Region

#Region "Inicializar"

    ''' <summary>
    ''' Parameters are optional; without them idbl_id stays 0 and nothing is loaded.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        '->  Esta chamada, é requerida pelo Windows Form Designer.
        InitializeComponent()

        '-> Verificar se ouve alguma passagem de parametros
        If Not IsNothing(Parameters_Forms) Then

            '-> Converte o parameters form
            icls_Parameters_Forms = CType(Parameters_Forms, Falcon_Dic.Clas_Forms.Call_Forms)

            '-> Pega o id enviado
            idbl_id = Parameters_Forms.Id

        End If

    End Sub

    ''' <summary>
    ''' The table name comes from the form's Name, so renaming the form changes which table is
    ''' loaded. Without an Owner the form closes at once, because the load criterion is taken from
    ''' the Owner. Columns are cleared before loading so that the load builds them again.
    ''' </summary>
    Private Sub Frm_Lista_Un_Seccionador_Load(sender As Object, e As EventArgs) Handles Me.Load

        '-> Coloca o nome correto da tabela
        istr_table_name = Falcon_Sup.Mod_Head.Normalize_Table_Name(Name)

        '-> Verifica se existe um formulário pai
        If Not IsNothing(Owner) Then

            '-> Icona 
            Icon = Owner.Icon

            '-> Centralizar o formulário
            Call Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)

            '-> Ajustar a posição do formulário
            Top = Top + 100

            '-> Reset o datagrid view
            Dwg_Un_Seccionador.Columns.Clear()

            '-> Carrega dos dados
            Tsp_Un_Seccionador_Tsddb_Opcao_Tsmi_Carregar.PerformClick()

        Else

            '-> Fecha o janela
            Me.Close()

        End If

    End Sub

#End Region

#Region "Finalizar"

    ''' <summary>
    ''' The Owner is brought to the front before the form is disposed.
    ''' </summary>
    Private Sub Frm_Lista_Un_Seccionador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        '-> Traz a janela principal para frente
        If Not IsNothing(Owner) Then

            '-> Apresente o folmuário
            Owner.BringToFront()

        End If

        '-> Libera os formulários
        Me.Dispose()

    End Sub

#End Region

#Region "Barra de Opções"

#Region "Barra de Acesso Rápido"

#Region "Botão Fechar"

    Private Sub Tsp_Un_Seccionador_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Seccionador_Tsb_Fechar.Click

        '-> Fecha o janela
        Me.Close()

    End Sub

#End Region

#Region "Botão Filtrar"

    ''' <summary>
    ''' One handler serves all four group buttons; the shared routine gets the sender to tell which
    ''' button was clicked.
    ''' </summary>
    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Seccionador_Tsb_Qtd_Rural.Click, Tsp_Un_Seccionador_Tsb_Qtd_Urbano.Click, Tsp_Un_Seccionador_Tsb_Qtd_Outros.Click, Tsp_Un_Seccionador_Tsb_Qtd_Distribuidora.Click

        '-> Chama o procedimento de filtro
        Call Falcon_Dic.Mod_DataGrid.Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, _
         New DataGridView() {Dwg_Un_Seccionador}, _
         New ToolStrip() {Tsp_Un_Seccionador})

    End Sub

#End Region

#Region "Botão Opcão"

#Region "Menu - Carregar"

    ''' <summary>
    ''' An id of 0 (no parameters passed to New) leaves the grid empty and the wait window is never
    ''' shown.
    ''' </summary>
    Private Sub Tsp_Un_Seccionador_Tsddb_Opcao_Tsmi_Carregar_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Seccionador_Tsddb_Opcao_Tsmi_Carregar.Click

        '-> Verifica se existe dados
        If idbl_id > 0 Then

            '-> Variáveis
            Dim Form_Aguarde As New Falcon_Sup.Frm_Aguarde("Aguarde carregando, " & Falcon_Dic.Mod_Structure_Table.Get_Table_Comment(istr_table_name, "").ToLower & ",...")

            Try
                '-> Apresentar formulário
                If Not IsNothing(Form_Aguarde) Then Form_Aguarde.Show(Me)

                '-> Carrega os dados
                Call Falcon_Dic.Mod_DataGrid.Load_Sub_Tables_DataGridView(istr_table_name, _
                 New DataGridView() {Dwg_Un_Seccionador}, _
                 Falcon_Dic.Mod_Criterios.Get_Criterion_Sub_Table_Dependecy(Owner, istr_table_name, False, True), _
                 Falcon_Dic.Clas_Objetos.CO_Method_DataGriwView_Sub_Tables_Totalize, _
                 True, Sts_Barra_Progresso, "", False, -1, False)

            Finally
                '-> Fecha o formulário
                If Not IsNothing(Form_Aguarde) Then Form_Aguarde.Close()

                '-> Reset variáveis
                Form_Aguarde = Nothing
            End Try

        End If

    End Sub

#End Region

#Region "Menu - Exportar"

    Private Sub Tsp_Un_Seccionador_Tsddb_Opcao_Tsmi_Exportar_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Seccionador_Tsddb_Opcao_Tsmi_Exportar.Click

        '-> Chama o procedimento
        Call Falcon_Dic.Mod_DataGrid.Export_DataGridView(Dwg_Un_Seccionador)

    End Sub

#End Region

#Region "Menu - Imprimir"

    Private Sub Tsp_Un_Seccionador_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Seccionador_Tsddb_Opcao_Tsmi_Imprimir.Click

        '-> Imprimi o relatório
        Call Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, istr_table_name, "", False)

    End Sub

#End Region

#End Region

#End Region

#End Region

#Region "Manipulação do Cadastro"

#Region "Datagrid"

    ''' <summary>
    ''' Header double-clicks give RowIndex -1 and are ignored. The table name here comes from the
    ''' grid's Name, not the form's.
    ''' </summary>
    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dwg_Un_Seccionador.CellDoubleClick

        '-> Verifica se tem dados
        If e.RowIndex >= 0 Then

            '-> Chamada para o procedimento
            Call Mod_Forms.Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Falcon_Dic.Mod_Criterios.Get_Criterion_Sub_Table_Dependecy(Owner, Falcon_Sup.Mod_Head.Normalize_Table_Name(sender.Name), False, True))

        End If

    End Sub

#End Region

#Region "Datagrid Totalização"

    ''' <summary>
    ''' This is Public and not called anywhere in this class. It passes the grid and this toolbar to
    ''' the shared totalization routine.
    ''' </summary>
    Public Sub Dwg_Sub_Tabelas_Totaliza(ByVal sender As Object)

        '-> Chama o procedimento da totalização
        Call Falcon_Dic.Mod_DataGrid.Totalize_Sub_Tables_DataGridView_Toolstrip(CType(sender, DataGridView), New ToolStrip() {Tsp_Un_Seccionador})

    End Sub

#End Region

#End Region

End Class
