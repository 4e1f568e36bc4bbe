Partial Public Class Frm_Lista_Barramento
    'Variáveis referentes ao funcionamento do sistema
    Private idbl_id As Double = 0  'Id do Registro
    Private istr_table_name As String = String.Empty  'Nome da tabela
    Private icls_Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing

    'Construtor do Formulário
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Essa chamada é requerida pelo designer.
        InitializeComponent()

        ' Inicialize também quaisquer itens adicionados após a InitializeComponent().
        If IsNothing(Parameters_Forms) = False Then
            Me.icls_Parameters_Forms = Parameters_Forms

            'Passagem de Parâmetros
            Me.idbl_id = Parameters_Forms.Id
        End If
    End Sub

    'Carrega o Formulário
    Private Sub Frm_Lista_Barramento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Recupera nome da Tabela no Dicionário
        istr_table_name = Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name)

        If IsNothing(Me.Owner) = False Then 'Está Form Principal ?
            'Carrega Icone do Sistema
            Me.Icon = Me.Owner.Icon

            'Centraliza Formulário de acordo com a tela MDI
            Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
            Me.Top = Me.Top + 100

            'Limpa Grade
            Me.Dwg_Barramento.Columns.Clear()

            'Carrega Lista
            Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Carregar.PerformClick()
        Else
            Me.Close()
        End If
    End Sub

    'Fecha o Formulário
    Private Sub Frm_Lista_Barramento_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        'Libera os processos do Formulário
        If IsNothing(Me.Owner) = False Then Me.Owner.BringToFront()
        Me.Dispose()
    End Sub

    'Barra de Opção do Formulário
    Private Sub Tsp_Barramento_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barramento_Tsb_Fechar.Click
        Me.Close()
    End Sub

    'Executa Filtro
    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(sender As Object, e As EventArgs) Handles Tsp_Barramento_Tsb_Qtd_Urbano.Click, Tsp_Barramento_Tsb_Qtd_Rural.Click, Tsp_Barramento_Tsb_Qtd_Distribuidora.Click, Tsp_Barramento_Tsb_Qtd_Outros.Click
        Dim dwgs() As DataGridView = {Me.Dwg_Barramento}
        Dim tsps() As ToolStrip = {Me.Tsp_Barramento}

        'Chama Pela Biblioteca de Uso Geral
        Falcon_Dic.Mod_DataGrid.Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, dwgs, tsps)
    End Sub

    'Barra de Opção
    Private Sub Tsp_Barramento_Tsddb_Opcao_Tsmi_Carregar_Click(sender As Object, e As EventArgs) Handles Tsp_Barramento_Tsddb_Opcao_Tsmi_Carregar.Click
        'Inicializa a tela
        If Me.idbl_id > 0 Then
            Dim frm_Aguarde As Falcon_Sup.Frm_Aguarde = New Falcon_Sup.Frm_Aguarde("Aguarde carregando, " + Falcon_Dic.Mod_Structure_Table.Get_Table_Comment(Me.istr_table_name).ToLower + ",...")
            Try
                frm_Aguarde?.Show(Me)

                'Valida se tem Formulários que são dependentes deles
                Falcon_Dic.Mod_DataGrid.Load_Sub_Tables_DataGridView(Me.istr_table_name, {Me.Dwg_Barramento}, Falcon_Dic.Mod_Criterios.Get_Criterion_Sub_Table_Dependecy(Me.Owner, Me.istr_table_name), Falcon_Dic.Clas_Objetos.CO_Method_DataGriwView_Sub_Tables_Totalize, False, Me.Sts_Barra_Progresso)

            Finally
                frm_Aguarde?.Close()
                frm_Aguarde = Nothing
            End Try
        End If
    End Sub

    'Exporta Dados
    Private Sub Tsp_Barramento_Tsddb_Opcao_Tsmi_Exportar_Click(sender As Object, e As EventArgs) Handles Tsp_Barramento_Tsddb_Opcao_Tsmi_Exportar.Click
        Call Falcon_Dic.Mod_DataGrid.Export_DataGridView(Me.Dwg_Barramento)
    End Sub

    'Imprimir Relatório
    Private Sub Tsp_Barramento_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barramento_Tsddb_Opcao_Tsmi_Imprimir.Click
        'Chama Função de Impressão
        Call Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, Me.istr_table_name)
    End Sub

    'Obtem evento para próximas rotinas
    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dwg_Barramento.CellDoubleClick
        'Valida se tem linha selecionada
        If e.RowIndex < 0 Then Exit Sub

        'Chama Função do Formulário
        Call Mod_Forms.Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Falcon_Dic.Mod_Criterios.Get_Criterion_Sub_Table_Dependecy(Me.Owner))
    End Sub

    ''Totaliza Dados
    Public Sub Dwg_Sub_Tabelas_Totaliza(ByVal sender As Object)
        Dim Dwg_Temp As DataGridView = CType(sender, DataGridView)

        Call Falcon_Dic.Mod_DataGrid.Totalize_Sub_Tables_DataGridView_Toolstrip(Dwg_Temp, {Me.Tsp_Barramento})

        sender = Dwg_Temp
    End Sub
End Class
