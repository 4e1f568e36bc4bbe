' Shows, in a child window, the notable points linked to a record of the form that opened it. The
' id comes from the Call_Forms parameters in the constructor, and the table name is derived from
' the form's own name on Load. Load then clicks the Load menu item, which fills the grid through a
' shared loader while a wait window is shown. The filter buttons, export, print, double-click and
' totals all hand the grid and toolstrip to shared helpers.
#Region "Imports..."

Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Dic.Mod_DataGrid
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sys
Imports Falcon_Dic.Mod_Criterios
Imports Falcon_Dic.Mod_Structure_Table
Imports System.ComponentModel
#End Region

Partial Public Class Frm_Lista_Ponto_Notavel

#Region "Atributos..."

    ''' <summary>
    ''' Record id from the caller. It stays 0 when no parameters are given, and then the Load item
    ''' queries nothing because it requires a value greater than zero.
    ''' </summary>
    Private idbl_id As Double = 0.0
    ''' <summary>
    ''' Empty until Load sets it. From then on it drives the query, the wait caption and printing.
    ''' </summary>
    Private istr_table_name As String = String.Empty

    Private icls_Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing

#End Region

#Region "Construtor..."

    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é requerida pelo designer.
        Call InitializeComponent()

        If Not IsNothing(Parameters_Forms) Then
            icls_Parameters_Forms = Parameters_Forms
            idbl_id = Parameters_Forms.Id
        End If
    End Sub

#End Region

#Region "Métodos de manipulação..."

    Private Sub Frm_Lista_Ponto_Notavel_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        istr_table_name = Normalize_Table_Name(Me.Name)

        ' An owner is required because the load criteria read Owner. A form shown without one
        ' closes at once.
        If Not Owner Is Nothing Then
            Me.Icon = Owner.Icon
            Center_Form_By_Owner(Me, Owner)
            ' Moves the centered form 100 pixels lower than its owner's center.
            Me.Top = Me.Top + 100

            With Dwg_Ponto_Notavel

                .Columns.Clear()

            End With

            ' Runs the same load path as the user's menu item.
            Tsp_Ponto_Notavel_Tsddb_Opcao_Tsmi_Carregar.PerformClick()

        Else

            Me.Close()

        End If
    End Sub

    Private Sub Frm_Lista_Ponto_Notavel_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()

        ' Disposing on close means this instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub Tsp_Ponto_Notavel_Tsb_Fechar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Ponto_Notavel_Tsb_Fechar.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' All four quantity buttons share this handler. The clicked button is passed on as sender,
    ''' with the single grid and toolstrip wrapped in arrays.
    ''' </summary>
    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(sender As Object, e As EventArgs) Handles Tsp_Ponto_Notavel_Tsb_Qtd_Outros.Click, Tsp_Ponto_Notavel_Tsb_Qtd_Distribuidora.Click, Tsp_Ponto_Notavel_Tsb_Qtd_Rural.Click, Tsp_Ponto_Notavel_Tsb_Qtd_Urbano.Click

        Dim Dwg_Sub_Tabelas As DataGridView() = {Dwg_Ponto_Notavel}
        Dim Tsp_Sub_Tabelas As ToolStrip() = {Tsp_Ponto_Notavel}
        Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, Dwg_Sub_Tabelas, Tsp_Sub_Tabelas)

    End Sub

    Private Sub Tsp_Ponto_Notavel_Tsddb_Opcao_Tsmi_Carregar_Click(sender As Object, e As EventArgs) Handles Tsp_Ponto_Notavel_Tsddb_Opcao_Tsmi_Carregar.Click

        Dim Str_Criterio As String = String.Empty

        If idbl_id > 0 Then

            Dim frm_Espera = New Frm_Aguarde("Aguarde carregando, " & Get_Table_Comment(istr_table_name).ToLower & ",...")
            If Not frm_Espera Is Nothing Then
                frm_Espera.Show(Me)
            End If

            Try

                ' The owner is matched by type name. The mutual-use company form gets a criterion
                ' built from the id, and any other owner gets the dependency criterion for this
                ' table.
                If Owner.Name = GetType(Frm_Cadastro_Empresa_Usuo_Mutuo).Name Then

                    Str_Criterio = CO_Criterion_Notable_Point_Mutual_Use(idbl_id)

                Else

                    Str_Criterio = Get_Criterion_Sub_Table_Dependecy(Owner, istr_table_name)

                End If

                Load_Sub_Tables_DataGridView(istr_table_name, {Dwg_Ponto_Notavel}, Str_Criterio, CO_Method_DataGriwView_Sub_Tables_Totalize, False, Sts_Barra_Progresso)

            Finally
                If Not frm_Espera Is Nothing Then
                    frm_Espera.Close()
                End If
                frm_Espera = Nothing
            End Try
        End If
    End Sub

    Private Sub Tsp_Ponto_Notavel_Tsddb_Opcao_Tsmi_Exportar_Click(sender As Object, e As EventArgs) Handles Tsp_Ponto_Notavel_Tsddb_Opcao_Tsmi_Exportar.Click

        Export_DataGridView(Dwg_Ponto_Notavel)

    End Sub

    Private Sub Tsp_Ponto_Notavel_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Ponto_Notavel_Tsddb_Opcao_Tsmi_Imprimir.Click

        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_table_name)

    End Sub

    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dwg_Ponto_Notavel.CellDoubleClick

        ' A header double-click gives a RowIndex of -1 and is ignored.
        If Not e.RowIndex < 0 Then

            ' This criterion is taken from the owner alone, without the table name used in the
            ' load.
            Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Get_Criterion_Sub_Table_Dependecy(Owner))

        End If
    End Sub

    Public Sub Dwg_Sub_Tabelas_Totaliza(sender As Object)

        ' The sender must be a DataGridView, otherwise CType throws InvalidCastException.
        Dim dwg = CType(sender, DataGridView)
        Dim tsp As ToolStrip() = {Tsp_Ponto_Notavel}

        Totalize_Sub_Tables_DataGridView_Toolstrip(dwg, tsp)

        sender = dwg

    End Sub
#End Region

End Class
