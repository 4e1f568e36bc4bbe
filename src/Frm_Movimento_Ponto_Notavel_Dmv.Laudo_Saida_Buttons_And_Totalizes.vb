' Keeps two sets of grids consistent for notable points: on the removal side, materials to remove
' are checked against report entries, and on the installation side, materials to install are
' checked against requisition entries. The add buttons join the positive material ids from a
' source grid into a comma-separated list. They pass that list, with the text-box id and
' description and the project values, to a loader for the detail grid, then re-total. The remove
' buttons drop the selected detail row and re-total. Expected quantities per material must already
' be in the validation grids, because the update step only changes rows whose id is already
' present.
Imports System.Data.SqlClient

Imports Falcon_Dic.Mod_Scripts_Strings
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.DB_Manipulation
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Global
Imports Falcon_Dic.Clas_Forms

Partial Public Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits System.Windows.Forms.Form

    '//Declara os métodos da classe

#Region "Controles Orientados a Botões e Mudanças de Valores"

    ''' <summary>
    ''' Gathers the ids of the points to remove and loads the matching report details into the
    ''' report grid. It does nothing but show a message when no row has a usable id.
    ''' </summary>
    Private Sub Btn_Adiciona_Ponto_Notavel_Laudo_Dmv_Click(sender As Object, e As EventArgs) Handles Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.Click

        ' Holds the comma-separated id list. For source rows with ids 12, "abc", 0 and 7, it ends
        ' as "12,7".
        Dim String_Id As String = String.Empty

        For Each Ln As DataGridViewRow In Dwg_Ponto_Notavel_Retirar.Rows

            With Ln

                If Not IsNothing(.Cells("id_material_almox").Value) Then

                    ' A value that is not numeric counts as 0, so it is skipped with zero and
                    ' negative ids. IIf evaluates both branches, but here both are plain values.
                    If CDbl(IIf(IsNumeric(.Cells("id_material_almox").Value), .Cells("id_material_almox").Value, 0)) > 0 Then

                        ' A comma goes in only once the list is non-empty, so the list never
                        ' starts with a comma.
                        String_Id = String_Id & IIf(String_Id.Trim.Length > 0, ",", "") & .Cells("id_material_almox").Value

                    End If

                End If

            End With

        Next

        ' An empty list means no source row had a positive id, including the case of a grid
        ' holding only its new-entry row.
        If String_Id.Trim.Length > 0 Then

            ' A null project code or description is passed as an empty string. The project id is
            ' passed as it is.
            Set_Dmv_Laudo_Det_Almoxarifado_Dwg(Dwg_Ponto_Notavel_Laudo_Dmv, _
                                               Txt_Id_Laudo_Almox.Text, _
                                               Txt_Ds_Laudo_Almox.Text, _
                                               String_Id, _
                                               False, _
                                               icls_Parameters_Forms.Id_Project, _
                                               IIf(IsNothing(icls_Parameters_Forms.Sg_Project), "", icls_Parameters_Forms.Sg_Project), _
                                               IIf(IsNothing(icls_Parameters_Forms.Ds_Project), "", icls_Parameters_Forms.Ds_Project))


            ' Re-totals at once so the validation grid reflects the rows just loaded.
            Totalizes_Report()


        Else

            MessageBox.Show("Para adicionar laudo, você precisa incluir os pontos notáveis a retira!",
                            Default_MessageBox_System,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)

        End If

    End Sub

    ''' <summary>
    ''' Removes one report detail row, if a real row is selected.
    ''' </summary>
    Private Sub Btn_Remove_Ponto_Notavel_Laudo_Dmv_Click(sender As Object, e As EventArgs) Handles Btn_Remove_Ponto_Notavel_Laudo_Dmv.Click

        With Dwg_Ponto_Notavel_Laudo_Dmv

            ' Only the first selected row is removed, even when several are selected.
            If .SelectedRows.Count > 0 AndAlso Not .SelectedRows(0).IsNewRow Then

                ' This removes the selected row, never the grid's empty new-entry row, and then
                ' re-totals.
                .Rows.Remove(.SelectedRows(0))

                Totalizes_Report()

            Else

                MessageBox.Show("Você precisa selecionar um laudo para poder remover!",
                                Default_MessageBox_System,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)

            End If

        End With

    End Sub

    ''' <summary>
    ''' Mirrors the report add button for installation. It gathers the ids of the points to install
    ''' and loads the matching requisition details into the exit grid.
    ''' </summary>
    Private Sub Btn_Adiciona_Ponto_Notavel_Saida_Dmv_Click(sender As Object, e As EventArgs) Handles Btn_Adiciona_Ponto_Notavel_Saida_Dmv.Click

        Dim String_Id As String = String.Empty

        For Each Ln As DataGridViewRow In Dwg_Ponto_Notavel_Instalar.Rows

            With Ln

                If Not IsNothing(.Cells("id_material_almox").Value) Then

                    If CDbl(IIf(IsNumeric(.Cells("id_material_almox").Value), .Cells("id_material_almox").Value, 0)) > 0 Then

                        String_Id = String_Id & IIf(String_Id.Trim.Length > 0, ",", "") & .Cells("id_material_almox").Value

                    End If

                End If

            End With

        Next

        ' Same rule as the report side: only rows whose id is numeric and greater than zero
        ' contribute, and an empty list shows the message instead.
        If String_Id.Trim.Length > 0 Then

            Set_Dmv_Saida_Det_Almoxarifado_Dwg(Dwg_Ponto_Notavel_Saida_Dmv, _
                                                       Txt_Id_Saida_Almox.Text, _
                                                       Txt_Ds_Saida_Almox.Text, _
                                                       String_Id, _
                                                       False, _
                                                       icls_Parameters_Forms.Id_Project, _
                                                       IIf(IsNothing(icls_Parameters_Forms.Sg_Project), "", icls_Parameters_Forms.Sg_Project), _
                                                       IIf(IsNothing(icls_Parameters_Forms.Ds_Project), "", icls_Parameters_Forms.Ds_Project))

            ' Re-totals requisitions against the quantities to install after the load.
            Totalizes_Out()

        Else

            MessageBox.Show("Para adicionar requisição, você precisa incluir os pontos notáveis a instalar!",
                            Default_MessageBox_System,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)

        End If

    End Sub

    ''' <summary>
    ''' Removes one requisition detail row, if a real row is selected.
    ''' </summary>
    Private Sub Btn_Remove_Ponto_Notavel_Saida_Dmv_Click(sender As Object, e As EventArgs) Handles Btn_Remove_Ponto_Notavel_Saida_Dmv.Click

        With Dwg_Ponto_Notavel_Saida_Dmv

            If .SelectedRows.Count > 0 AndAlso Not .SelectedRows(0).IsNewRow Then

                ' This removes the selected row only, never the grid's empty new-entry row. The
                ' totals are rebuilt from the remaining requisitions.
                .Rows.Remove(.SelectedRows(0))

                Totalizes_Out()

            Else

                MessageBox.Show("Você precisa selecionar uma requisição para poder remover!",
                                Default_MessageBox_System,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)

            End If

        End With

    End Sub

#End Region

#Region "Controles Orientados a Rotinas de Validação da Retirada por Laudo"

    'INÍCIO DA ROTINA DE CONTROLE DE VALIDAÇÕES

    Private Sub Totalizes_Retired()

        ' Rebuilds the expected removal quantity per material from scratch. It clears the
        ' validation grid, then adds each source row's quantity under its id, so duplicate ids end
        ' up summed in one row. It must run before Totalizes_Report, whose updates only reach ids
        ' that already exist here.
        Dim Id As Double = 0
        Dim Ds As String = String.Empty
        Dim Qtd As Double = 0

        With Dwg_Valida_Total_Retirar

            ' Clearing also discards any report quantities already accumulated, so
            ' Totalizes_Report has to be run again afterwards.
            .Rows.Clear()

            If .Rows.Count > 0 Then
                .RowCount = 1
            End If

        End With

        With Dwg_Ponto_Notavel_Retirar

            If .Rows.Count > 0 Then

                For Each Ln As DataGridViewRow In .Rows

                    With Ln

                        ' A non-numeric id or quantity becomes 0. A zero id then keeps the row out
                        ' of the totals, and the grid's empty new-entry row has no id and is
                        ' skipped this way.
                        Id = IIf(IsNumeric(.Cells("id_material_almox").Value), .Cells("id_material_almox").Value, 0)
                        Ds = .Cells("ds_material_almox").Value
                        Qtd = IIf(IsNumeric(.Cells("quantidade").Value), .Cells("quantidade").Value, 0)

                    End With

                    If Id > 0 Then

                        Add_Dwg_Valida_Total_Retirar(Id, Ds, Qtd, 0)

                    End If

                Next

            End If

        End With

    End Sub

    ''' <summary>
    ''' Recomputes, for each material, how much the report rows cover and how far that is from the
    ''' amount to remove, then runs the report validation on the result.
    ''' </summary>
    Private Sub Totalizes_Report()

        Dim Id As Double = 0
        Dim Qtd As Double = 0

        ' Resets every validation row first so that earlier report quantities are not counted
        ' twice when this runs again after an add or remove.
        ByZero_Report()

        With Dwg_Ponto_Notavel_Laudo_Dmv

            If .Rows.Count > 0 Then

                For Each Ln As DataGridViewRow In .Rows

                    With Ln

                        ' Report rows are matched by their origin material id and quantity, not by
                        ' the warehouse id used in the source grid.
                        If Not IsNothing(.Cells("id_material_origem").Value) Then

                            Id = IIf(IsNumeric(.Cells("id_material_origem").Value), .Cells("id_material_origem").Value, 0)
                            Qtd = IIf(IsNumeric(.Cells("quantidade_origem").Value), .Cells("quantidade_origem").Value, 0)

                            If Id > 0 Then

                                ' Example: with 10 to remove for id 5 and report rows of 4 and 3
                                ' for id 5, the report quantity becomes 7 and the difference
                                ' becomes 7 - 10 = -3. A difference of zero means the report
                                ' covers the removal exactly.
                                Upd_Dwg_Valida_Total_Retirar(Id, Qtd, 0)

                            End If

                        End If

                    End With

                Next

            End If

        End With

        Valid_Report()

    End Sub

    ''' <summary>
    ''' Sets the report quantity to 0 and the difference to minus the amount to remove. A material
    ''' with 10 to remove therefore shows -10 until report rows are added.
    ''' </summary>
    Private Sub ByZero_Report()

        'carrega os dados zerando os dados que serão utilizados nas validações;
        With Dwg_Valida_Total_Retirar

            If .Rows.Count > 0 Then

                For Each Ln As DataGridViewRow In .Rows

                    ' Rows with no material id, such as the new-entry row, are left untouched.
                    If Not IsNothing(Ln.Cells("id_material").Value) Then

                        With Ln

                            .Cells("quantidade_laudo").Value = 0
                            .Cells("quantidade_diferenca").Value = -(CDbl(IIf(IsNumeric(.Cells("quantidade_retirar").Value), .Cells("quantidade_retirar").Value, 0)))

                        End With

                    End If

                Next

            End If

            ' Repaints the grid so the reset values show before the accumulation loop runs.
            .Update()

        End With

    End Sub

    ''' <summary>
    ''' Adds a quantity to the row for this material id, or appends a new row when the id is not
    ''' present yet.
    ''' </summary>
    Private Sub Add_Dwg_Valida_Total_Retirar(ByVal Id As Double, _
                                     ByVal Description As String, _
                                     ByVal Value_Length As Double, _
                                     ByVal Value_Kilo As Double)

        With Dwg_Valida_Total_Retirar


            ' A count of 1 or less is taken as the new-entry row alone, so the search is skipped
            ' and a row is appended directly.
            If .Rows.Count > 1 Then

                Dim Found As Boolean = False

                For Each ln As DataGridViewRow In .Rows

                    If Not IsNothing(ln.Cells("id_material").Value) Then

                        ' The comparison is late-bound between the cell value and a Double, so an
                        ' id stored as 5 matches 5.0.
                        If ln.Cells("id_material").Value = Id Then

                            With ln

                                ' Accumulates instead of overwriting. Source rows of 4 and 6 for
                                ' id 5 give one row with 10 to remove.
                                .Cells("quantidade_retirar").Value = (CDbl(IIf(IsNumeric(.Cells("quantidade_retirar").Value), .Cells("quantidade_retirar").Value, 0))) + Value_Length

                            End With

                            ' Stops at the first match, so each id is kept in a single row.
                            Found = True
                            Exit For

                        End If

                    End If

                Next

                If Not Found Then

                    ' Adds a row whose first cell is "0". The cells are then filled through
                    ' NewRowIndex - 1, which relies on the new-entry row staying last so the
                    ' appended row sits just before it.
                    .Rows.Add(New String() {0})

                    .Rows(.NewRowIndex - 1).Cells("id_material").Value = Id
                    .Rows(.NewRowIndex - 1).Cells("ds_material").Value = Description
                    .Rows(.NewRowIndex - 1).Cells("quantidade_retirar").Value = Value_Length

                End If

            Else

                .Rows.Add(New String() {0})

                .Rows(.NewRowIndex - 1).Cells("id_material").Value = Id
                .Rows(.NewRowIndex - 1).Cells("ds_material").Value = Description
                .Rows(.NewRowIndex - 1).Cells("quantidade_retirar").Value = Value_Length

            End If

            .Update()

        End With


    End Sub

    ''' <summary>
    ''' Adds a report quantity to the matching material row and recomputes that row's difference as
    ''' the report quantity minus the quantity to remove. An id with no row in the validation grid
    ''' is ignored.
    ''' </summary>
    Private Sub Upd_Dwg_Valida_Total_Retirar(ByVal Id As Double, _
                                     ByVal Value_Length As Double, _
                                     ByVal Value_Kilo As Double)

        With Dwg_Valida_Total_Retirar

            If .Rows.Count > 0 Then

                For Each ln As DataGridViewRow In .Rows

                    If Not IsNothing(ln.Cells("id_material").Value) Then

                        If ln.Cells("id_material").Value = Id Then

                            With ln

                                ' Adds to the running report total. This gives the right sum only
                                ' if ByZero_Report reset it at the start of the pass.
                                .Cells("quantidade_laudo").Value = (CDbl(IIf(IsNumeric(.Cells("quantidade_laudo").Value), .Cells("quantidade_laudo").Value, 0))) + Value_Length
                                .Cells("quantidade_diferenca").Value = (CDbl(IIf(IsNumeric(.Cells("quantidade_laudo").Value), .Cells("quantidade_laudo").Value, 0))) - (CDbl(IIf(IsNumeric(.Cells("quantidade_retirar").Value), .Cells("quantidade_retirar").Value, 0)))

                            End With

                        End If

                    End If

                Next

            End If

        End With

    End Sub

    'VALIDAÇÕES DE INSTALAÇÃO

    Private Sub Totalizes_Install()

        ' Installation counterpart of Totalizes_Retired. It clears the installation validation
        ' grid and rebuilds the quantity to install per material from the install grid, summing
        ' duplicate ids.
        Dim Id As Double = 0
        Dim Ds As String = String.Empty
        Dim Qtd As Double = 0

        With Dwg_Valida_Total_Instalar

            .Rows.Clear()

            If .Rows.Count > 0 Then
                .RowCount = 1
            End If

        End With

        With Dwg_Ponto_Notavel_Instalar

            If .Rows.Count > 0 Then

                For Each Ln As DataGridViewRow In .Rows

                    With Ln

                        ' As on the removal side, a non-numeric id or quantity counts as 0, and
                        ' rows with a zero id are skipped.
                        Id = IIf(IsNumeric(.Cells("id_material_almox").Value), .Cells("id_material_almox").Value, 0)
                        Ds = .Cells("ds_material_almox").Value
                        Qtd = IIf(IsNumeric(.Cells("quantidade").Value), .Cells("quantidade").Value, 0)

                    End With

                    If Id > 0 Then

                        Add_Dwg_Valida_Total_Instalar(Id, Ds, Qtd, 0)

                    End If

                Next

            End If

        End With

    End Sub

    ''' <summary>
    ''' Accumulates the requisition quantities per material into the installation validation grid,
    ''' then runs the exit validation.
    ''' </summary>
    Private Sub Totalizes_Out()

        Dim Id As Double = 0
        Dim Qtd As Double = 0

        ' Must come first; without it each re-total would add the requisition quantities again on
        ' top of the earlier ones.
        ByZero_Out()

        With Dwg_Ponto_Notavel_Saida_Dmv

            If .Rows.Count > 0 Then

                For Each Ln As DataGridViewRow In .Rows

                    With Ln

                        ' Exit rows are read through id_material and quantidade_saida, unlike the
                        ' source grid, which uses id_material_almox.
                        If Not IsNothing(.Cells("id_material").Value) Then

                            Id = IIf(IsNumeric(.Cells("id_material").Value), .Cells("id_material").Value, 0)
                            Qtd = IIf(IsNumeric(.Cells("quantidade_saida").Value), .Cells("quantidade_saida").Value, 0)

                            If Id > 0 Then

                                Upd_Dwg_Valida_Total_Instalar(Id, Qtd, 0)

                            End If

                        End If

                    End With

                Next

            End If

        End With

        Valid_Out()

    End Sub

    ''' <summary>
    ''' Sets the requisition quantity to 0 and the difference to minus the amount to install for
    ''' every row that has a material id.
    ''' </summary>
    Private Sub ByZero_Out()

        With Dwg_Valida_Total_Instalar

            If .Rows.Count > 0 Then

                For Each Ln As DataGridViewRow In .Rows

                    If Not IsNothing(Ln.Cells("id_material").Value) Then

                        With Ln

                            .Cells("quantidade_requisicao").Value = 0
                            .Cells("quantidade_diferenca").Value = -(CDbl(IIf(IsNumeric(.Cells("quantidade_instalar").Value), .Cells("quantidade_instalar").Value, 0)))

                        End With

                    End If

                Next

            End If

            .Update()

        End With

    End Sub

    ''' <summary>
    ''' Same find-or-append logic as the removal version, applied to the quantity to install.
    ''' </summary>
    Private Sub Add_Dwg_Valida_Total_Instalar(ByVal Id As Double, _
                                     ByVal Description As String, _
                                     ByVal Value_Length As Double, _
                                     ByVal Value_Kilo As Double)

        With Dwg_Valida_Total_Instalar

            If .Rows.Count > 1 Then

                Dim Found As Boolean = False

                For Each ln As DataGridViewRow In .Rows

                    If Not IsNothing(ln.Cells("id_material").Value) Then

                        If ln.Cells("id_material").Value = Id Then

                            With ln

                                .Cells("quantidade_instalar").Value = (CDbl(IIf(IsNumeric(.Cells("quantidade_instalar").Value), .Cells("quantidade_instalar").Value, 0))) + Value_Length

                            End With

                            Found = True
                            Exit For

                        End If

                    End If

                Next

                If Not Found Then

                    ' The row is filled through NewRowIndex - 1, the same placement rule as on the
                    ' removal side.
                    .Rows.Add(New String() {0})

                    .Rows(.NewRowIndex - 1).Cells("id_material").Value = Id
                    .Rows(.NewRowIndex - 1).Cells("ds_material").Value = Description
                    .Rows(.NewRowIndex - 1).Cells("quantidade_instalar").Value = Value_Length

                End If

            Else

                .Rows.Add(New String() {0})

                .Rows(.NewRowIndex - 1).Cells("id_material").Value = Id
                .Rows(.NewRowIndex - 1).Cells("ds_material").Value = Description
                .Rows(.NewRowIndex - 1).Cells("quantidade_instalar").Value = Value_Length

            End If

            .Update()

        End With

    End Sub

    ''' <summary>
    ''' Adds a requisition quantity to the matching material row and recomputes its difference.
    ''' </summary>
    Private Sub Upd_Dwg_Valida_Total_Instalar(ByVal Id As Double, _
                                     ByVal Value_Length As Double, _
                                     ByVal Value_Kilo As Double)

        With Dwg_Valida_Total_Instalar

            If .Rows.Count > 0 Then

                For Each ln As DataGridViewRow In .Rows

                    If Not IsNothing(ln.Cells("id_material").Value) Then

                        If ln.Cells("id_material").Value = Id Then

                            With ln

                                ' Example: with 8 to install and requisitions of 5 and 3 for the
                                ' same id, the requisition quantity becomes 8 and the difference
                                ' becomes 0.
                                .Cells("quantidade_requisicao").Value = (CDbl(IIf(IsNumeric(.Cells("quantidade_requisicao").Value), .Cells("quantidade_requisicao").Value, 0))) + Value_Length
                                .Cells("quantidade_diferenca").Value = (CDbl(IIf(IsNumeric(.Cells("quantidade_requisicao").Value), .Cells("quantidade_requisicao").Value, 0))) - (CDbl(IIf(IsNumeric(.Cells("quantidade_instalar").Value), .Cells("quantidade_instalar").Value, 0)))

                            End With

                        End If

                    End If

                Next

            End If

            ' Repaints the installation validation grid after the changes.
            .Update()

        End With

    End Sub

    'FIM DA ROTINA DE CONTROLE DE VALIDAÇÕES

#End Region


End Class
