' Lists the records of one sub-table for a parent record, chosen by the Id passed in and by
' criteria read from the owner form. Load takes a table name from the form's own Name, positions
' the form over its owner and fires the load menu item. That item shows a wait form while
' Load_Sub_Tables_DataGridView fills the grid. The toolbar then filters, exports, prints or totals
' that grid, and a double-click on a row opens another form through Mod_Forms. Closing raises the
' owner and disposes the form.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Rel

Partial Public Class Frm_Lista_Ponto_Notavel_Usuo_Mutuo
    ''' <summary>
    ''' Stays 0 unless the constructor gets parameters; the load handler skips loading when this is
    ''' not above 0, so a form built without parameters shows an empty grid.
    ''' </summary>
    Private idbl_id As Double = 0
    ''' <summary>
    ''' Set in Load before the load click is performed, because the wait message, the loading call
    ''' and printing all read it.
    ''' </summary>
    Private istr_table_name As String = String.Empty
    Private icls_Parameters_Forms As Clas_Forms.Call_Forms = Nothing

    ''' <summary>
    ''' Parameters_Forms is optional; when it is Nothing, both fields keep their defaults.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        ' Chamada necessária para o designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        If Not IsNothing(Parameters_Forms) Then
            Me.icls_Parameters_Forms = Parameters_Forms
            Me.idbl_id = Parameters_Forms.Id
        End If
    End Sub

    ''' <summary>
    ''' Everything here depends on Owner: without one the form closes at once instead of loading.
    ''' </summary>
    Private Sub Frm_Lista_Ponto_Notavel_Usuo_Mutuo_Load(sender As Object, e As EventArgs) Handles Me.Load
        '================================================================================
        ' Carrega o formulário com as definições decorrentes do banco de dados
        '================================================================================
        Me.istr_table_name = Normalize_Table_Name(Me.Name)

        If Not Me.Owner Is Nothing Then
            '--------------------------------------------------------------------------------
            ' Define o ícone e centraliza do formulário
            Me.Icon = Me.Owner.Icon

            ' Center first and only then shift down by 100 pixels; shifting before centering would
            ' be overwritten.
            Call Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
            Me.Top = Me.Top + 100
            '--------------------------------------------------------------------------------
            ' Prepara e carrega os cabeçalhos dos dados do formulário
            Me.Dwg_Ponto_Notavel_Usuo_Mutuo.Columns.Clear()

            '--------------------------------------------------------------------------------
            ' Carrega o conteúdo do cadastro
            Me.Tsp_Ponto_Notavel_Usuo_Mutuo_Tsddb_Opcao_Tsmi_Carregar.PerformClick()
        Else
            ' Icon, centering and the load criteria all read Me.Owner, so a form shown without an
            ' owner is closed immediately.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The owner is brought forward before this form is disposed, so focus returns to the form that
    ''' opened it.
    ''' </summary>
    Private Sub Frm_Lista_Ponto_Notavel_Usuo_Mutuo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        '================================================================================
        ' Libera as variáveis e fecha o formulário
        '--------------------------------------------------------------------------------
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If
        '--------------------------------------------------------------------------------
        ' Libera as variáveis
        MyBase.Dispose()
    End Sub

    Private Sub Tsp_Ponto_Notavel_Usuo_Mutuo_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Ponto_Notavel_Usuo_Mutuo_Tsb_Fechar.Click
        '================================================================================
        ' Fecha o formulário
        '================================================================================
        Me.Close()
    End Sub

    ''' <summary>
    ''' One handler serves the four quantity buttons; sender tells the shared routine which button
    ''' was pressed. The grid and tool strip are wrapped in one-element arrays because the routine
    ''' takes arrays.
    ''' </summary>
    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(sender As Object, e As EventArgs) Handles Tsp_Ponto_Notavel_Usuo_Mutuo_Tsb_Qtd_Urbano.Click, Tsp_Ponto_Notavel_Usuo_Mutuo_Tsb_Qtd_Rural.Click, Tsp_Ponto_Notavel_Usuo_Mutuo_Tsb_Qtd_Outros.Click, Tsp_Ponto_Notavel_Usuo_Mutuo_Tsb_Qtd_Distribuidora.Click
        '================================================================================
        ' Descrição:        [Aplica os filtros para os dados carregados]
        '================================================================================
        Dim Dwg_DataGridView As DataGridView() = {Me.Dwg_Ponto_Notavel_Usuo_Mutuo}
        Dim Tsp_ToolStrip As ToolStrip() = {Me.Tsp_Ponto_Notavel_Usuo_Mutuo}

        Call Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, Dwg_DataGridView, Tsp_ToolStrip)
    End Sub

    ''' <summary>
    ''' Run both from Load through PerformClick and from the menu, so reloading repeats the same
    ''' criteria lookup against the owner.
    ''' </summary>
    Private Sub Tsp_Ponto_Notavel_Usuo_Mutuo_Tsddb_Opcao_Tsmi_Carregar_Click(sender As Object, e As EventArgs) Handles Tsp_Ponto_Notavel_Usuo_Mutuo_Tsddb_Opcao_Tsmi_Carregar.Click
        '================================================================================
        ' Carrega o conteúdo do cadastro
        '=====================================================================================
        If Me.idbl_id > 0 Then

            ' The table comment is lower-cased into the message, for example "Aguarde carregando,
            ' " followed by the comment and ",...".
            Dim Aguarde As Frm_Aguarde = New Frm_Aguarde("Aguarde carregando, " + Get_Table_Comment(Me.istr_table_name, "").ToLower + ",...")

            Try
                ' Shown with this form as owner so the wait form stays above it while the grid
                ' loads.
                Call Aguarde.Show(Me)
                '--------------------------------------------------------------------------------
                'Carrega os dados da subtabela
                Load_Sub_Tables_DataGridView(Me.istr_table_name, {Me.Dwg_Ponto_Notavel_Usuo_Mutuo}, _
                                       Get_Criterion_Sub_Table_Dependecy(Me.Owner, Me.istr_table_name, False, False), _
                                       Clas_Objetos.CO_Method_DataGriwView_Sub_Tables_Totalize, False, _
                                       Me.Sts_Barra_Progresso, "", False, -1, False)

            Finally
                ' In Finally so the wait form closes even when loading throws; the exception still
                ' propagates to the caller.
                Call Aguarde.Close()

                Aguarde = Nothing
            End Try
        End If
    End Sub

    Private Sub Tsp_Ponto_Notavel_Usuo_Mutuo_Tsddb_Opcao_Tsmi_Exportar_Click(sender As Object, e As EventArgs) Handles Tsp_Ponto_Notavel_Usuo_Mutuo_Tsddb_Opcao_Tsmi_Exportar.Click
        '================================================================================
        ' Exporta os dados
        '================================================================================
        Call Export_DataGridView(Me.Dwg_Ponto_Notavel_Usuo_Mutuo)
    End Sub

    Private Sub Tsp_Ponto_Notavel_Usuo_Mutuo_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Ponto_Notavel_Usuo_Mutuo_Tsddb_Opcao_Tsmi_Imprimir.Click
        '================================================================================
        ' Imprimir dos dados
        '================================================================================
        Call Imprimir_Listagem_Cadastros(Me, Clas_Main.Integracao.BD_Falcon, Me.istr_table_name, "", False)
    End Sub

    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dwg_Ponto_Notavel_Usuo_Mutuo.CellDoubleClick
        '================================================================================
        ' Identifica o duplo click
        '================================================================================
        If e.RowIndex >= 0 Then

            ' Only data rows count: a header double-click has RowIndex -1 and is ignored. The
            ' criteria are built with an empty table name and the last flag True, unlike the load
            ' call.
            Call Mod_Forms.Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Get_Criterion_Sub_Table_Dependecy(Me.Owner, "", False, True))
        End If
    End Sub

    ''' <summary>
    ''' Public so other code can refresh the tool strip totals; sender is passed through unchanged.
    ''' </summary>
    Public Sub Dwg_Sub_Tabelas_Totaliza(ByVal sender As Object)
        '================================================================================
        ' Totaliza o Datagrid
        '================================================================================
        Call Totalize_Sub_Tables_DataGridView_Toolstrip(sender, {Me.Tsp_Ponto_Notavel_Usuo_Mutuo})
    End Sub
End Class
