' Lists the records of one table that depend on a parent record of the owning form, in a grid with
' totals, export, print and drill-down. The constructor keeps the caller's parameters and id. The
' Load handler derives the table name from the form's name and fires the load menu item, and that
' handler fills the grid only when the id is positive. The form works only when shown with an
' owner; without one it closes itself as soon as it loads.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Mod_Criterios
Imports Falcon_Dic.Mod_DataGrid
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Lista_Un_Regulador

    ''' <summary>
    ''' Parent record id taken from the caller's parameters. It stays 0 when none are given, and any
    ''' value not above zero makes the load handler skip loading entirely.
    ''' </summary>
    Private idbl_id As Double = 0
    ''' <summary>
    ''' Set once in Load from the form's name and reused by the load, print and wait-message calls,
    ''' so renaming the form changes which table is read.
    ''' </summary>
    Private istr_table_name As String = String.Empty
    Private icls_Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing

    ''' <summary>
    ''' Parameters are optional, so the form can be built with none; the id then stays 0 and the
    ''' grid is never filled.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If Not IsNothing(Parameters_Forms) Then
            icls_Parameters_Forms = Parameters_Forms
            idbl_id = Parameters_Forms.Id
        End If

    End Sub


    ''' <summary>
    ''' Owner is read here rather than in the constructor because it is only assigned once the form
    ''' is shown.
    ''' </summary>
    Private Sub Frm_Lista_Un_Regulador_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Inicializa as variaveis
        istr_table_name = Normalize_Table_Name(Me.Name)

        ' Define propriedades do formulario
        If Not Me.Owner Is Nothing Then

            Me.Icon = Me.Owner.Icon

            Center_Form_By_Owner(Me, Me.Owner)

            '====================================================
            ' Ajusta a posição do forms de filtro e de lista abaixo do formulario de formulario
            Me.Top = Me.Top + 100

            ' Limpa as colunas do dataGridView
            Dwg_Un_Regulador.Columns.Clear()

            ' Chama o item de menu carregar do menu opção
            Tsp_Un_Regulador_Tsddb_Opcao_Tsmi_Carregar.PerformClick()
        Else
            ' Closing here also raises FormClosed, which disposes the form.
            Me.Close()
        End If
        '====================================================

    End Sub

    Private Sub Frm_Lista_Un_Regulador_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        '=========================================================
        ' Destroi o forms da memória do computador
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        ' The form is disposed on close, so a closed instance cannot be shown again and callers
        ' must build a new one.
        Me.Dispose()
        '=========================================================

    End Sub


    Private Sub Tsp_Un_Regulador_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Un_Regulador_Tsb_Fechar.Click
        Me.Close()

    End Sub


    ''' <summary>
    ''' One handler serves all four quantity buttons. The sender tells the shared routine which
    ''' button was pressed, and the grid and toolstrip are passed as one-element arrays.
    ''' </summary>
    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Un_Regulador_Tsb_Qtd_Urbano.Click, Tsp_Un_Regulador_Tsb_Qtd_Rural.Click,
                                                                                                                   Tsp_Un_Regulador_Tsb_Qtd_Distribuidora.Click, Tsp_Un_Regulador_Tsb_Qtd_Outros.Click
        '=======================================================================
        ' Permite que seja incluido colunas conforme a dependencia inicial de acesso
        Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, {Dwg_Un_Regulador}, {Tsp_Un_Regulador})
    End Sub

    Private Sub Tsp_Un_Regulador_Tsddb_Opcao_Tsmi_Carregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Un_Regulador_Tsddb_Opcao_Tsmi_Carregar.Click

        '=============================================
        ' Verifica se existe determinada pesquisa
        If idbl_id > 0 Then
            '=========================================================
            ' FORMATA OBJETO(S) CADASTRO(S)
            Dim lfrm_Aguarde As Falcon_Sup.Frm_Aguarde = New Falcon_Sup.Frm_Aguarde("Aguarde carregando, " & Get_Table_Comment(istr_table_name, "").ToLower & ",...")

            ' The Finally block closes the wait form even if loading throws, so it never stays
            ' open over this form.
            Try
                If Not lfrm_Aguarde Is Nothing Then
                    lfrm_Aguarde.Show(Me)
                End If

                ' The criterion is built from the owner form, which ties the listed rows to the
                ' owner's current record.
                Load_Sub_Tables_DataGridView(istr_table_name, {Dwg_Un_Regulador}, _
                                             Get_Criterion_Sub_Table_Dependecy(Me.Owner, istr_table_name, True, True), _
                                             CO_Method_DataGriwView_Sub_Tables_Totalize,
                                             True, Sts_Barra_Progresso, "", False, -1, False)

            Finally
                If Not lfrm_Aguarde Is Nothing Then
                    lfrm_Aguarde.Close()
                End If
                lfrm_Aguarde = Nothing
            End Try

        End If
    End Sub

    Private Sub Tsp_Un_Regulador_Tsddb_Opcao_Tsmi_Exportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Un_Regulador_Tsddb_Opcao_Tsmi_Exportar.Click
        '=============================================================================
        ' Exporta o contendo do datagridview para um arquivo excel
        Export_DataGridView(Dwg_Un_Regulador)

    End Sub
    Private Sub Tsp_Un_Regulador_Tsddb_Opcao_Tsmi_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Un_Regulador_Tsddb_Opcao_Tsmi_Imprimir.Click
        '==============================================================
        ' Realiza a impressão da listagem

        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_table_name, "", False)

    End Sub

    ''' <summary>
    ''' RowIndex is -1 for the column header, so double-clicks on the header are ignored and only
    ''' data rows open the detail form.
    ''' </summary>
    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dwg_Un_Regulador.CellDoubleClick
        '=========================================================================================
        ' Efetua a chamada do formuláio de detalhamento
        If Not e.RowIndex < 0 Then
            '=========================================================================================
            ' Efetua a chamada do formuláio de detalhamento
            Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Get_Criterion_Sub_Table_Dependecy(Me.Owner, Normalize_Table_Name(sender.Name), False, True))

        End If
    End Sub


    ''' <summary>
    ''' Public so code outside this form can call it, passing the grid as sender; the totals are
    ''' written to this form's toolstrip.
    ''' </summary>
    Public Sub Dwg_Sub_Tabelas_Totaliza(sender As Object)
        '=======================================================================================================
        ' Totaliza as colunas do DataGridview de acordo com o tipos da colunas
        Totalize_Sub_Tables_DataGridView_Toolstrip(sender, {Tsp_Un_Regulador})

    End Sub


End Class
