' Lists the rows of one sub-table for a parent record whose Id comes from the constructor
' parameters. On Load it takes its table name from the form's own name. With an owner, it takes
' the owner's icon, centres itself 100 pixels lower, clears the grid's columns and clicks the Load
' menu item. Without an owner, it closes. The toolstrip and menu then filter, export, print or
' totalize that one grid, and closing disposes the form and brings the owner back to the front.
Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Sup

Partial Public Class Frm_Lista_Segmento_Media_Tensao
    ''' <summary>
    ''' Parent record id; it stays 0 when no parameters are passed, and the Load handler then loads
    ''' nothing because it requires a value above 0.
    ''' </summary>
    Private idbl_id As Double = 0
    Dim istr_table_name As String = String.Empty
    Dim icls_Parameters_Forms As Clas_Forms.Call_Forms = Nothing
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()
        If Not IsNothing(Parameters_Forms) Then
            icls_Parameters_Forms = Parameters_Forms
            idbl_id = Parameters_Forms.Id
        End If
    End Sub
    Private Sub Frm_Lista_Segmento_Media_Tensao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loading, printing and the double-click criterion all use this name, so renaming the form
        ' changes which table they use.
        istr_table_name = Normalize_Table_Name(Me.Name)
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
            Me.Top += 100
            ' Existing columns are removed before the Load item is clicked, so the grid is rebuilt
            ' from the table instead of keeping old columns.
            Dwg_Segmento_Media_Tensao.Columns.Clear()
            Me.Tsp_Segmento_Media_Tensao_Tsddb_Opcao_Tsmi_Carregar.PerformClick()
        Else
            ' The dependency criterion is built from the owner, so without one the form closes
            ' instead of loading.
            Me.Close()
        End If
    End Sub
    Private Sub Frm_Lista_Segmento_Media_Tensao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not IsNothing(Me.Owner) Then
            Me.Owner.BringToFront()
        End If
        Me.Dispose()
    End Sub
#Region "TOOLSTRIP"
    Private Sub Tsp_Segmento_Media_Tensao_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Segmento_Media_Tensao_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(sender As Object, e As EventArgs) Handles Tsp_Segmento_Media_Tensao_Tsb_Km_Urbano.Click, _
                                                                                                   Tsp_Segmento_Media_Tensao_Tsb_Km_Rural.Click, _
                                                                                                   Tsp_Segmento_Media_Tensao_Tsb_Km_Distribuidora.Click, _
                                                                                                   Tsp_Segmento_Media_Tensao_Tsb_Km_Outros.Click
        ' All four km buttons share this handler, and sender tells the shared routine which one
        ' was clicked.
        Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, {Dwg_Segmento_Media_Tensao}, {Tsp_Segmento_Media_Tensao})
    End Sub
#End Region
#Region "TOOLSTRIP DROPDOWNBUTTON"
    Private Sub Tsp_Segmento_Media_Tensao_Tsddb_Opcao_Tsmi_Carregar_Click(sender As Object, e As EventArgs) Handles Tsp_Segmento_Media_Tensao_Tsddb_Opcao_Tsmi_Carregar.Click
        Dim lfrm_aguarde As Frm_Aguarde
        If idbl_id > 0 Then
            lfrm_aguarde = New Frm_Aguarde("Aguarde carregando, " & Get_Table_Comment(istr_table_name).ToLower & ",...")
            Try
                If Not IsNothing(lfrm_aguarde) Then
                    lfrm_aguarde.Show(Me)
                End If
                ' The Finally block closes the wait form even if this call throws, so it never
                ' stays open over the owner.
                Load_Sub_Tables_DataGridView(istr_table_name, {Dwg_Segmento_Media_Tensao}, Get_Criterion_Sub_Table_Dependecy(Me.Owner, istr_table_name),
                                             Clas_Objetos.CO_Method_DataGriwView_Sub_Tables_Totalize, True, Sts_Barra_Progresso)
            Finally
                If Not IsNothing(lfrm_aguarde) Then
                    lfrm_aguarde.Close()
                End If
                lfrm_aguarde = Nothing
            End Try
        End If
    End Sub

    Private Sub Tsp_Segmento_Media_Tensao_Tsddb_Opcao_Tsmi_Exportar_Click(sender As Object, e As EventArgs) Handles Tsp_Segmento_Media_Tensao_Tsddb_Opcao_Tsmi_Exportar.Click
        Export_DataGridView(Dwg_Segmento_Media_Tensao)
    End Sub
    Private Sub Tsp_Segmento_Media_Tensao_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Segmento_Media_Tensao_Tsddb_Opcao_Tsmi_Imprimir.Click
        Imprimir_Listagem_Cadastros(Me, Clas_Main.Integracao.BD_Falcon, istr_table_name)
    End Sub
#End Region
#Region "DATAGRVIEW"

    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dwg_Segmento_Media_Tensao.CellDoubleClick
        ' A RowIndex of -1 is the column header, so double-clicks there are ignored.
        If e.RowIndex >= 0 Then
            Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Get_Criterion_Sub_Table_Dependecy(Me.Owner, Normalize_Table_Name(sender.Name)))
        End If
    End Sub
    ''' <summary>
    ''' Passes this form's toolstrip to the shared totalize routine; sender is the grid whose totals
    ''' are shown.
    ''' </summary>
    Public Sub Dwg_Sub_Tabelas_Totaliza(sender As Object)
        Totalize_Sub_Tables_DataGridView_Toolstrip(sender, {Tsp_Segmento_Media_Tensao})
    End Sub
#End Region
End Class
