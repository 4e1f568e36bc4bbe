' Lists the rows of one sub-table that depend on the record open in the owner form, and offers
' filtering, export, printing and opening a row on double-click. The constructor stores the
' caller's Call_Forms and its Id. Load derives the table name from the form name, places the form
' over its owner and fires the load menu item. That handler reads the Id, table name and Owner, so
' loading runs only after Load has set them up.
#Region "Imports"
Imports Falcon_Dic.Mod_Base
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sys.Mod_DataTable
Imports Falcon_Dic.Mod_Criterios
Imports Falcon_Dic.Mod_DataGrid
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms

#End Region

Partial Public Class Frm_Lista_Un_Compensador_Reativo

#Region "Funções"
    ''' <summary>
    ''' Hands the grid sender and this form's only toolstrip to the shared routine, which refreshes
    ''' the totals shown on that toolstrip.
    ''' </summary>
    Public Sub Dwg_Sub_Tabelas_Totaliza(sender As Object)
        Totalize_Sub_Tables_DataGridView_Toolstrip(sender, {Tsp_Un_Compensador_Reativo})
    End Sub
#End Region

#Region "Algumas declarações e atributos"
    ''' <summary>
    ''' Stays 0 unless a Call_Forms is given, and the load handler skips any value not greater than
    ''' 0.
    ''' </summary>
    Dim idbl_id As Double = 0
    ''' <summary>
    ''' Set on Load from the form name, then reused for loading, for the wait message and for
    ''' printing.
    ''' </summary>
    Dim istr_table_name As String = String.Empty
    Dim icls_Parameters_Forms As Call_Forms = Nothing
#End Region

#Region "Construtor"
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        Call InitializeComponent()

        ' Without parameters the form still opens, but its Id stays 0, so the grid is never
        ' filled.
        If Not IsNothing(Parameters_Forms) Then
            icls_Parameters_Forms = Parameters_Forms
            idbl_id = Parameters_Forms.Id
        End If
    End Sub

#End Region

#Region "Load"
    Private Sub Frm_Lista_Un_Compensador_Reativo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        istr_table_name = Normalize_Table_Name(Me.Name)

        ' The load criterion and the double-click criterion are both built from Owner, so a form
        ' without one closes at once.
        If Not IsNothing(Owner) Then
            Me.Icon = Owner.Icon
            Center_Form_By_Owner(Me, Owner)
            Me.Top = Me.Top + 100

            ' Columns are cleared so the loader rebuilds them for this table.
            Dwg_Un_Compensador_Reativo.Columns.Clear()

            Call Tsp_Un_Compensador_Reativo_Tsddb_Opcao_Tsmi_Carregar.PerformClick()
        Else
            Me.Close()
        End If
    End Sub

#End Region

#Region "FormClosed"
    Private Sub Frm_Lista_Un_Compensador_Reativo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not IsNothing(Owner) Then
            Owner.BringToFront()
        End If
        Call MyBase.Dispose()
    End Sub

#End Region

#Region "Untilitáros"
    Private Sub Tsp_Un_Compensador_Reativo_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Compensador_Reativo_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' One handler serves the four quantity buttons, and the shared filter routine tells them apart
    ''' by sender.
    ''' </summary>
    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Compensador_Reativo_Tsb_Qtd_Outros.Click,
                                                                                                  Tsp_Un_Compensador_Reativo_Tsb_Qtd_Urbano.Click,
                                                                                                  Tsp_Un_Compensador_Reativo_Tsb_Qtd_Rural.Click,
                                                                                                  Tsp_Un_Compensador_Reativo_Tsb_Qtd_Distribuidora.Click
        Call Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, {Dwg_Un_Compensador_Reativo}, {Tsp_Un_Compensador_Reativo})
    End Sub

#End Region

#Region "Carregar"
    Private Sub Tsp_Un_Compensador_Reativo_Tsddb_Opcao_Tsmi_Carregar_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Compensador_Reativo_Tsddb_Opcao_Tsmi_Carregar.Click
        If idbl_id > 0 Then
            Dim frm As New Frm_Aguarde("Aguarde carregando, " + Get_Table_Comment(istr_table_name, "").ToLower + ",...")
            Try
                frm?.Show(Me)

                Call Load_Sub_Tables_DataGridView(istr_table_name, {Dwg_Un_Compensador_Reativo}, Get_Criterion_Sub_Table_Dependecy(Owner, istr_table_name, False, True), CO_Method_DataGriwView_Sub_Tables_Totalize, True, Sts_Barra_Progresso, "", False, -1, False)

            Finally
                ' Running in Finally means the wait window closes even if loading throws.
                frm?.Close()
                frm = Nothing
            End Try
        End If
    End Sub

#End Region

#Region "Export"
    Private Sub Tsp_Un_Compensador_Reativo_Tsddb_Opcao_Tsmi_Exportar_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Compensador_Reativo_Tsddb_Opcao_Tsmi_Exportar.Click
        Export_DataGridView(Dwg_Un_Compensador_Reativo)
    End Sub

#End Region

#Region "Imprimir"
    Private Sub Tsp_Un_Compensador_Reativo_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Compensador_Reativo_Tsddb_Opcao_Tsmi_Imprimir.Click
        Call Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_table_name, "", False)
    End Sub

#End Region

#Region "DataGridView"
    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dwg_Un_Compensador_Reativo.CellDoubleClick
        ' A RowIndex of -1 is the header row, so a double-click there opens nothing.
        If e.RowIndex >= 0 Then
            Call Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Get_Criterion_Sub_Table_Dependecy(Owner, "", False, True))
        End If
    End Sub

#End Region

End Class
