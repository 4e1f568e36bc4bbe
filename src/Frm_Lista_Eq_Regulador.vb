' Shows the regulator equipment records that depend on the owner form's current record. On load it
' needs an owner form. It derives its main table name from the form name, clears the grid columns
' and clicks the Load menu item, which fills the grid with the owner's dependency criterion. The
' toolbar and menu items filter, export and print the grid, or open the movement form to replace,
' remove or install equipment. Double-clicking a row opens that record, and grid totals are shown
' on the same toolbar.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports Falcon_Sys
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Rel

Partial Public Class Frm_Lista_Eq_Regulador
    ''' <summary>
    ''' Record id taken from the caller's parameters; it stays 0 when no parameters are given, and
    ''' then the Load item leaves the grid empty.
    ''' </summary>
    Private idbl_id As Double = 0
    Private istr_table_name As String = String.Empty
    Private icls_Parameters_Forms As Clas_Forms.Call_Forms = Nothing

    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        If Not IsNothing(Parameters_Forms) Then
            ' The parameter object is kept only when one was passed, so this field is Nothing
            ' otherwise.
            icls_Parameters_Forms = Parameters_Forms
            idbl_id = Parameters_Forms.Id
        End If

    End Sub

    ''' <summary>
    ''' Table name, icon, position and grid data all come from here, so the Load click must run
    ''' after istr_table_name is set.
    ''' </summary>
    Private Sub Frm_Lista_Eq_Regulador_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Definindo a tabela principal do formulário 
        istr_table_name = Normalize_Table_Name(Me.Name)

        ' The loading criterion and the double-click criterion are both read from Me.Owner, so an
        ' ownerless instance closes at once instead of loading.
        If Not Owner Is Nothing Then

            Me.Icon = Me.Owner.Icon
            ' Centers on the owner first; the next step then shifts the window 100 pixels down
            ' from that centered position.
            Call Clas_Main.Center_Form_By_Owner(Me, Me.Owner)

            ' -- Ajustando a janela
            Me.Top = Me.Top + 100

            '------------------------
            ' Carregando os campos
            '-----------------------

            '-- dependentes
            Me.Dwg_Eq_Regulador.Columns.Clear()


            '-- Carregando tabela secundárias
            Call Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Carregar.PerformClick()

        Else
            'Caso apareceça janela nula, feche
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' The form disposes itself here, so an instance cannot be shown again after it closes.
    ''' </summary>
    Private Sub Frm_Lista_Eq_Regulador_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Trazer para frente o pai
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()

        Me.Dispose()

    End Sub

    Private Sub Tsp_Eq_Regulador_Tsb_Fechar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Eq_Regulador_Tsb_Fechar.Click

        Me.Close()

    End Sub
    '========================================================================
    '= Filtro dos dados do Grid
    '= TS - Ts_Toolebar
    '= DG - dwg_DataGrid 
    '========================================================================
    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(sender As Object, e As System.EventArgs) _
          Handles Tsp_Eq_Regulador_Tsb_Qtd_Urbano.Click, _
                  Tsp_Eq_Regulador_Tsb_Qtd_Rural.Click, _
                  Tsp_Eq_Regulador_Tsb_Qtd_Distribuidora.Click, _
                  Tsp_Eq_Regulador_Tsb_Qtd_Outros.Click


        ' Passing sender lets the shared filter routine tell which of the four quantity buttons
        ' was clicked.
        Call Tsp_Sub_Tables_Filter_Tsb_Filter_Click( _
            sender, _
            New DataGridView() {Dwg_Eq_Regulador}, _
            New ToolStrip() {Tsp_Eq_Regulador})

    End Sub

    Private Sub Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Carregar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Carregar.Click

        ' With the default id of 0 this handler does nothing, even though Load calls it.
        If idbl_id > 0 Then

            ' The wait text uses the lowercased comment of the form's table.
            Dim objFrmAguarde As New Frm_Aguarde("Aguarde carregando, " & Get_Table_Comment(istr_table_name, "").ToLower & ",...")

            Try
                ' Shown owned by this form so the wait window stays above it during the load.
                objFrmAguarde.Show(Me)

                '-- Preparando o grid com critério 
                Call Load_Sub_Tables_DataGridView( _
                    istr_table_name, _
                    New DataGridView() {Dwg_Eq_Regulador}, _
                    Get_Criterion_Sub_Table_Dependecy(Me.Owner, istr_table_name, False, True), _
                    Clas_Objetos.CO_Method_DataGriwView_Sub_Tables_Totalize, _
                    True, Sts_Barra_Progresso, "", False, -1, False)

            Finally
                ' Being in Finally, the wait window closes even when loading the grid throws.
                objFrmAguarde.Close()
                objFrmAguarde = Nothing
            End Try

        End If

    End Sub

    Private Sub Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Exportar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Exportar.Click
        ' Exportando os dados do grid

        Export_DataGridView(Dwg_Eq_Regulador)

    End Sub

    Private Sub Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Imprimir.Click
        ' Imprimindo os dados do grid
        Call Imprimir_Listagem_Cadastros(Me, Clas_Main.Integracao.BD_Falcon, istr_table_name, "", False)
    End Sub


    Private Sub Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Trocar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Trocar.Click
        ' Without a selected row there is no "id" cell to read. CLng also fails on an empty cell
        ' value, so only rows carrying an id can be replaced or removed.
        If Dwg_Eq_Regulador.SelectedRows.Count = 0 Then Exit Sub
        ' Chamada do forms
        Dim objFrmFunc As New Frm_Movimento_Eq_Regulador_Dmv(CLng(Dwg_Eq_Regulador.SelectedRows.Item(0).Cells("id").Value), _
                                                             Clas_Objetos.CO_Rule_Mov_Eq_Replace, 0, DateTime.MinValue, 0, 0, 0, "")
        objFrmFunc.Show(Me)
    End Sub

    Private Sub Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Retirar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Retirar.Click
        ' Same guard as for replace; the removal form receives the selected row's id.
        If Dwg_Eq_Regulador.SelectedRows.Count = 0 Then Exit Sub
        ' Chamada do forms
        Dim objFrmFunc As New Frm_Movimento_Eq_Regulador_Dmv(CLng(Dwg_Eq_Regulador.SelectedRows.Item(0).Cells("id").Value), _
                                                             Clas_Objetos.CO_Rule_Mov_Eq_Remove, 0, DateTime.MinValue, 0, 0, 0, "")
        objFrmFunc.Show(Me)
    End Sub

    ''' <summary>
    ''' Install needs no existing record, so it passes id 0 and does not check for a selection.
    ''' </summary>
    Private Sub Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Instalar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Instalar.Click
        ' Chamada do forms
        Dim objFrmFunc As New Frm_Movimento_Eq_Regulador_Dmv(0, Clas_Objetos.CO_Rule_Mov_Eq_Install, 0, DateTime.MinValue, 0, 0, 0, "")
        objFrmFunc.Show(Me)
    End Sub

    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dwg_Eq_Regulador.CellDoubleClick

        '========================================================================
        '= Duplo clique para carrgar o cadastro com o ID
        '========================================================================
        If e.RowIndex >= 0 Then
            ' RowIndex is -1 for header clicks, which are ignored. The criterion is built with an
            ' empty table name, unlike the load, which passes this form's table.
            Call Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Get_Criterion_Sub_Table_Dependecy(Me.Owner, "", False, True))
        End If


    End Sub

    Public Sub Dwg_Sub_Tabelas_Totaliza(sender As Object)

        ' Totals for the given grid are written onto the regulator toolstrip; sender must be a
        ' DataGridView or the CType fails.
        Call Totalize_Sub_Tables_DataGridView_Toolstrip( _
            CType(sender, DataGridView), _
            New ToolStrip() {Tsp_Eq_Regulador})

    End Sub


End Class
