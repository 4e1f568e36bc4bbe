' Shows a grid of records for the table whose name is derived from the form's own name. It loads
' that grid only when the form has an owner and was opened with an id. Load sets the table name
' first and then clicks the load menu item in code, so the shared table name is ready before the
' grid is filled. The load runs behind a waiting window, using a criterion taken from the owner.
' Other toolbar and menu handlers filter, export or print the list, or open a movement form with a
' replace, remove or install rule.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_DataGrid
Imports Falcon_Sup
Imports Falcon_Rel

Partial Public Class Frm_Lista_Eq_Compensador_Reativo

    '****************************************** Declaração de Variáveis ***************************************************************
    Private idbl_id As Double = 0
    ''' <summary>
    ''' Empty until Load normalizes the form name into it; the load and print handlers read it, so
    ''' they depend on Load having run first.
    ''' </summary>
    Private istr_table_name As String = String.Empty

    ''' <summary>
    ''' Holds the parameters object exactly as passed; it stays Nothing when the form is built
    ''' without parameters.
    ''' </summary>
    Private icls_Parameters_Forms As Clas_Forms.Call_Forms = Nothing

    '****************************************** Declaração dos Construtores ***********************************************************
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        '***********************************************************************
        'Chamada do método padrão.
        '***********************************************************************
        InitializeComponent()

        '***********************************************************************
        'carrega variáveis
        '***********************************************************************
        'Variável para receber valores parametrizados
        If Not IsNothing(Parameters_Forms) Then
            ' Only assigned when parameters were given, so the field and idbl_id keep their
            ' defaults otherwise.
            icls_Parameters_Forms = Parameters_Forms
            ' With no parameters idbl_id stays 0, and the load handler then does nothing, leaving
            ' the grid empty after Load clears its columns.
            idbl_id = Parameters_Forms.Id
        End If
    End Sub

    '****************************************** Declaração dos Métodos Privados********************************************************

    Private Sub Frm_Lista_Eq_Compensador_Reativo_Load(sender As Object, e As EventArgs) Handles Me.Load
        '***********************************************************************
        'Carrega nome da tabela
        '***********************************************************************
        istr_table_name = Mod_Head.Normalize_Table_Name(Me.Name)

        '***********************************************************************
        'Carregando a tela
        '***********************************************************************
        If Not Owner Is Nothing Then
            '***********************************************************************
            'Carrega propriedades do form
            '***********************************************************************
            Icon = Owner.Icon

            '***********************************************************************
            'Carrega propriedades do form
            '***********************************************************************
            Clas_Main.Center_Form_By_Owner(Me, Owner)
            ' Shifts the window 100 pixels down after centering it on the owner, so it does not
            ' sit exactly over the calling window.
            Top = Top + 100

            '***********************************************************************
            'Limpa coluns
            '***********************************************************************
            Dwg_Eq_Compensador_Reativo.Columns.Clear()

            '***********************************************************************
            'Força a ação para carregar dados 
            '***********************************************************************
            Tsp_Eq_Compensador_Reativo_Tsddb_Opcao_Tsmi_Carregar.PerformClick()

        Else
            '***********************************************************************
            'Fecha classe para corrigir erro de load
            '***********************************************************************
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs after every close path, including the one Load takes when there is no owner, so the
    ''' owner check is needed here too.
    ''' </summary>
    Private Sub Frm_Lista_Eq_Compensador_Reativo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        '***********************************************************************
        'Carrega informações da tela chamadora
        '***********************************************************************
        If Not Owner Is Nothing Then Owner.BringToFront()
        ' Disposing here releases the form as soon as it closes, so an instance cannot be shown
        ' again after being closed.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closing routes through FormClosed, which raises the owner and disposes this form.
    ''' </summary>
    Private Sub Tsp_Eq_Compensador_Reativo_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Eq_Compensador_Reativo_Tsb_Fechar.Click
        '***********************************************************************
        'Fecha a tela de listagem
        '***********************************************************************
        Me.Close()
    End Sub

    ''' <summary>
    ''' One handler serves four quantity buttons; the sender tells the shared filter routine which
    ''' button was clicked, and it receives this form's grid and toolstrip as one-element arrays.
    ''' </summary>
    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
            Tsp_Eq_Compensador_Reativo_Tsb_Qtd_Distribuidora.Click,
            Tsp_Eq_Compensador_Reativo_Tsb_Qtd_Rural.Click,
            Tsp_Eq_Compensador_Reativo_Tsb_Qtd_Outros.Click,
            Tsp_Eq_Compensador_Reativo_Tsb_Qtd_Urbano.Click
        '***********************************************************************
        'Executa o filtro dos componentes
        '***********************************************************************
        Mod_DataGrid.Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, {Dwg_Eq_Compensador_Reativo}, {Tsp_Eq_Compensador_Reativo})
    End Sub

    ''' <summary>
    ''' Reached both from the menu and from Load through PerformClick, so reloading by hand repeats
    ''' the initial fill.
    ''' </summary>
    Private Sub Tsp_Eq_Compensador_Reativo_Tsddb_Opcao_Tsmi_Carregar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Eq_Compensador_Reativo_Tsddb_Opcao_Tsmi_Carregar.Click
        ' Guards against a form opened without an id (idbl_id = 0), in which case no waiting
        ' window appears and no query runs.
        If idbl_id > 0 Then

            '***********************************************************************
            'Variável de tela para forçar a execução do loading
            '***********************************************************************
            Dim lfrm_Aguarde = New Frm_Aguarde("Aguarde carregando, " & Mod_Structure_Table.Get_Table_Comment(istr_table_name).ToLower & ",...")
            ' The Finally block closes the waiting window even if loading throws, so it never
            ' stays open over the list.
            Try
                ' Shown modelessly with this form as owner while the grid load runs on the same
                ' thread; the load uses the table name, a criterion built from the owner for that
                ' table, the totalize method constant, the flag True and the status-bar progress
                ' control.
                lfrm_Aguarde?.Show(Me)

                '***********************************************************************
                'Carrega dados do grid
                '***********************************************************************
                Load_Sub_Tables_DataGridView(istr_table_name,
                                               {Dwg_Eq_Compensador_Reativo},
                                               Mod_Criterios.Get_Criterion_Sub_Table_Dependecy(Owner, istr_table_name),
                                               CO_Method_DataGriwView_Sub_Tables_Totalize,
                                               True,
                                               Sts_Barra_Progresso)

            Finally
                '***********************************************************************
                'Fecha a tela de loading
                '***********************************************************************
                lfrm_Aguarde?.Close()
                ' Clearing the local after Close keeps the Finally block free of any further use
                ' of the closed window.
                lfrm_Aguarde = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Hands the grid as it stands to the shared export routine, so any active filter shapes what
    ''' is exported.
    ''' </summary>
    Private Sub Tsp_Eq_Compensador_Reativo_Tsddb_Opcao_Tsmi_Exportar_Click(sender As Object, e As EventArgs) Handles Tsp_Eq_Compensador_Reativo_Tsddb_Opcao_Tsmi_Exportar.Click
        '***********************************************************************
        'Exporta cadastro para o excel
        '***********************************************************************
        Export_DataGridView(Dwg_Eq_Compensador_Reativo)
    End Sub

    ''' <summary>
    ''' Prints by table name against the BD_Falcon integration rather than from the grid, so it does
    ''' not depend on what the grid currently shows.
    ''' </summary>
    Private Sub Tsp_Eq_Compensador_Reativo_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Eq_Compensador_Reativo_Tsddb_Opcao_Tsmi_Imprimir.Click
        '***********************************************************************
        'Imprime cadastro
        '***********************************************************************
        Imprimir_Listagem_Cadastros(Me, Clas_Main.Integracao.BD_Falcon, istr_table_name)
    End Sub

    ''' <summary>
    ''' Opens the movement form for the selected record with the replace rule; it is shown
    ''' modelessly, so this list stays usable while it is open.
    ''' </summary>
    Private Sub Tsp_Eq_Compensador_Reativo_Tsddb_Opcao_Tsmi_Trocar_Click(sender As Object, e As EventArgs) Handles Tsp_Eq_Compensador_Reativo_Tsddb_Opcao_Tsmi_Trocar.Click
        ' Needs a selected row; the first selected row's "id" cell is converted with CLng, so the
        ' grid must contain a column named id.
        If Dwg_Eq_Compensador_Reativo.SelectedRows.Count = 0 Then Exit Sub
        '***********************************************************************
        'Executa a regra
        '***********************************************************************
        Dim lfrm_Frm_Movimento_Eq_Compensador_Reativo As New Frm_Movimento_Eq_Compensador_Reativo_Dmv(CLng(Dwg_Eq_Compensador_Reativo.SelectedRows(0).Cells("id").Value), CO_Rule_Mov_Eq_Replace)
        '***********************************************************************
        'Faz a chamada padrão da tela
        '***********************************************************************
        lfrm_Frm_Movimento_Eq_Compensador_Reativo.Show(Me)
    End Sub

    ''' <summary>
    ''' Same flow as replace, but passes the remove rule to the movement form.
    ''' </summary>
    Private Sub Tsp_Eq_Compensador_Reativo_Tsddb_Opcao_Tsmi_Retirar_Click(sender As Object, e As EventArgs) Handles Tsp_Eq_Compensador_Reativo_Tsddb_Opcao_Tsmi_Retirar.Click
        ' With nothing selected the click is ignored and no movement form opens.
        If Dwg_Eq_Compensador_Reativo.SelectedRows.Count = 0 Then Exit Sub
        '***********************************************************************
        'Executa a regra
        '***********************************************************************
        Dim lfrm_Frm_Movimento_Eq_Compensador_Reativo As New Frm_Movimento_Eq_Compensador_Reativo_Dmv(CLng(Dwg_Eq_Compensador_Reativo.SelectedRows(0).Cells("id").Value), CO_Rule_Mov_Eq_Remove)
        '***********************************************************************
        'Faz a chamada padrão da tela
        '***********************************************************************
        lfrm_Frm_Movimento_Eq_Compensador_Reativo.Show(Me)
    End Sub

    ''' <summary>
    ''' Install starts from no existing record, so it passes id 0 and does not need a grid
    ''' selection.
    ''' </summary>
    Private Sub Tsp_Eq_Compensador_Reativo_Tsddb_Opcao_Tsmi_Instalar_Click(sender As Object, e As EventArgs) Handles Tsp_Eq_Compensador_Reativo_Tsddb_Opcao_Tsmi_Instalar.Click
        '***********************************************************************
        'Executa a regra
        '***********************************************************************
        Dim lfrm_Frm_Movimento_Eq_Compensador_Reativo As New Frm_Movimento_Eq_Compensador_Reativo_Dmv(0, CO_Rule_Mov_Eq_Install)
        '***********************************************************************
        'Faz a chamada padrão da tela
        '***********************************************************************
        lfrm_Frm_Movimento_Eq_Compensador_Reativo.Show(Me)
    End Sub

    ''' <summary>
    ''' Header double-clicks arrive with RowIndex -1 and are skipped. Unlike the load handler, the
    ''' criterion here is built from the owner without passing the table name.
    ''' </summary>
    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Dwg_Eq_Compensador_Reativo.CellDoubleClick
        '***********************************************************************
        'Verifica se é o cabeçalho ou outra linha não disponível
        '***********************************************************************
        If e.RowIndex >= 0 Then Mod_Forms.Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Mod_Criterios.Get_Criterion_Sub_Table_Dependecy(Owner))
    End Sub

    ''' <summary>
    ''' Public so it can be reached from outside the form; it passes the sender and this form's
    ''' toolstrip to the shared routine, which totals the fields only when there are any to total.
    ''' </summary>
    Public Sub Dwg_Sub_Tabelas_Totaliza(ByVal sender As Object)
        '***********************************************************************
        'Executa totalização dos campos, se existir
        '***********************************************************************
        Totalize_Sub_Tables_DataGridView_Toolstrip(sender, {Tsp_Eq_Compensador_Reativo})
    End Sub

End Class
