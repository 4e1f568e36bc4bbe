' Lists low-voltage segment records in a grid, for the record chosen in the owner form. The
' constructor keeps the caller's parameters and id. Load takes the table name from the form's
' name, places the form against its owner and clicks the Load menu item, which fills the grid only
' when the id is positive. With no owner, the form closes at once. Toolbar buttons pass this
' form's single grid and toolstrip to shared filter, export, print and totalize helpers.
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel

Partial Public Class Frm_Lista_Segmento_Baixa_Tensao

#Region "Inicio"

    'Instanciacao dos Objetos.
    Private idbl_id As Double = 0
    ''' <summary>
    ''' Set in Load from the form's name, so loading, printing and the wait caption all rely on Load
    ''' having run first.
    ''' </summary>
    Private istr_table_name As String = String.Empty
    Private icls_Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing


    ''' <summary>
    ''' With no parameters the id stays 0, so the Load menu item does nothing and the grid stays
    ''' empty.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If Not IsNothing(Parameters_Forms) Then
            icls_Parameters_Forms = Parameters_Forms
            idbl_id = Parameters_Forms.Id
        End If
    End Sub


    Private Sub Frm_Lista_Segmento_Baixa_Tensao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Define o Nome da Tabela da Classe para as Funcoes 
        istr_table_name = Normalize_Table_Name(Me.Name)

        ' Icon, position and loading all need the owner, and the load criterion is also built from
        ' it.
        If Not Me.Owner Is Nothing Then
            'Herda os Icones do Formulario Pai.
            Me.Icon = Me.Owner.Icon

            Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)

            ' After centering on the owner, moves the form down 100 pixels.
            Me.Top = Me.Top + 100

            'Limpa todas as Colunas do DataGridView.
            Me.Dwg_Segmento_Baixa_Tensao.Columns.Clear()

            ' PerformClick runs the menu item's own handler, so the first load and a manual reload
            ' share one path.
            Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Carregar.PerformClick()

        Else
            Me.Close()
        End If
    End Sub


    Private Sub Frm_Lista_Segmento_Baixa_Tensao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        ' Disposes the form as soon as it closes.
        MyBase.Dispose()
    End Sub


#End Region

    Private Sub Tsp_Segmento_Baixa_Tensao_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Segmento_Baixa_Tensao_Tsb_Fechar.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' One handler for four buttons: the shared helper gets the clicked button as sender, together
    ''' with the grid and toolstrip arrays.
    ''' </summary>
    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(sender As Object, e As EventArgs) Handles Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros.Click, Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora.Click, Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural.Click, Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano.Click
        'Cria uma Matris com todos DataGriviews para utilizar no Filtro.
        Dim Dwg() As DataGridView = {Dwg_Segmento_Baixa_Tensao}

        'Cria uma Matris com todas Barras de Opcoes para utilizar no Filtro.
        Dim Tsp() As ToolStrip = {Tsp_Segmento_Baixa_Tensao}

        Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, Dwg, Tsp)
    End Sub


    Private Sub Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Carregar_Click(sender As Object, e As EventArgs) Handles Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Carregar.Click
        If idbl_id > 0 Then
            'Chama a Tela de Aguarde
            Dim Frm_Dialog As New Frm_Aguarde("Aguarde carregando, " & Get_Table_Comment(istr_table_name, "").ToLower & ",...")
            ' Finally closes the wait dialog even when building the criterion or loading throws.
            Try
                If Not Frm_Dialog Is Nothing Then Frm_Dialog.Show(Me)

                Dim DataGridView() As DataGridView = {Dwg_Segmento_Baixa_Tensao}
                ' The criterion is built from the owner form and this table's name.
                Dim Criterio_sub_Tabela As String = Get_Criterion_Sub_Table_Dependecy(Me.Owner, istr_table_name, False, True)

                'Carrega os Dados do DataGridView
                Load_Sub_Tables_DataGridView(istr_table_name, DataGridView, Criterio_sub_Tabela, CO_Method_DataGriwView_Sub_Tables_Totalize, True, Me.Sts_Barra_Progresso, "", False, -1, False)

            Finally
                'Fecha o Formulario de Aguarde.
                If Not Frm_Dialog Is Nothing Then
                    Frm_Dialog.Close()
                End If
                Frm_Dialog = Nothing
            End Try
        End If
    End Sub


    Private Sub Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Exportar_Click(sender As Object, e As EventArgs) Handles Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Exportar.Click
        Export_DataGridView(Dwg_Segmento_Baixa_Tensao)
    End Sub


    Private Sub Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Imprimir.Click
        Imprimir_Listagem_Cadastros(Me, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, istr_table_name, "", False)
    End Sub


    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dwg_Segmento_Baixa_Tensao.CellDoubleClick
        ' RowIndex is -1 for a header double-click, which is ignored.
        If e.RowIndex >= 0 Then
            ' The table name here comes from the clicked grid's own name, not from
            ' istr_table_name.
            Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Get_Criterion_Sub_Table_Dependecy(Me.Owner, Falcon_Sup.Mod_Head.Normalize_Table_Name(sender.Name), False, True))
        End If
    End Sub


    Public Sub Dwg_Sub_Tabelas_Totaliza(sender As Object)
        ' Expects sender to be a DataGridView; any other object makes this cast fail.
        Dim Dwg As DataGridView = sender
        Dim Tsp() As ToolStrip = {Tsp_Segmento_Baixa_Tensao}

        Totalize_Sub_Tables_DataGridView_Toolstrip(Dwg, Tsp)

        sender = Dwg
    End Sub

End Class
