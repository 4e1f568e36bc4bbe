' Builds per-material validation totals in two summary grids from the rows of the segment grids.
' Totalizes_Install rebuilds the install summary from the install grid and merges each row's phase
' and neutral materials into one summary row per material id. Totalizes_Out then zeroes and
' re-accumulates the requisition columns from the DMV output grid and stores requisition minus
' install as the difference. The removal summary follows the same pattern:
' Add_Dwg_Valida_Total_Retirar accumulates removal amounts, ByZero_Report resets the report and
' difference columns, and Upd_Dwg_Valida_Total_Retirar adds report amounts and stores report minus
' removal. Every accumulation adds to the values already in the cells, so the zeroing steps must
' run before each recount.
#Region " Tabela Uses "
#End Region

Partial Public Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

#Region " Totalizes "

#Region " Totalizes Laudo "

    ''' <summary>
    ''' Clears only the report and difference columns of the removal summary and leaves the
    ''' accumulated removal amounts untouched. Upd_Dwg_Valida_Total_Retirar adds onto whatever is in
    ''' those cells, so running this first stops a second totalling pass from doubling the figures.
    ''' </summary>
    Private Sub ByZero_Report()

        With Dwg_Valida_Total_Retirar
            If .Rows.Count > 0 Then
                For Each Dwg_Row_Inst As DataGridViewRow In .Rows
                    ' Rows with no material id, such as the grid's empty new-record row, are
                    ' skipped.
                    If IsNothing(Dwg_Row_Inst.Cells("id_material").Value) = False Then
                        With Dwg_Row_Inst
                            .Cells("vl_comprimento_laudo").Value = 0
                            .Cells("vl_kg_laudo").Value = 0

                            .Cells("vl_comprimento_diferenca").Value = 0
                            .Cells("vl_kg_diferenca").Value = 0

                        End With
                    End If
                Next
            End If
            .Update()
        End With
    End Sub

    ''' <summary>
    ''' Merges one removal amount into the removal summary and keeps at most one row per material
    ''' id. Length is rounded to two decimals before it is added, and weight is added unrounded.
    ''' </summary>
    Private Sub Add_Dwg_Valida_Total_Retirar(ByVal Id As Double, ByVal Description As String, ByVal Value_Length As Double, ByVal Value_Kilo As Double)

        With Dwg_Valida_Total_Retirar
            ' A count of one or less is treated as a grid holding only its new-record row, so
            ' nothing needs to be searched and a row is appended directly.
            If .Rows.Count > 1 Then
                Dim Found As Boolean = False
                'add somente se nao encontrar
                For Each Dwg_Row_Inst As DataGridViewRow In .Rows
                    If IsNothing(Dwg_Row_Inst.Cells("id_material").Value) = False Then

                        ' The cell value is compared with the Double id through late binding. A
                        ' row whose id holds a non-numeric value will make this comparison fail at
                        ' run time.
                        If Dwg_Row_Inst.Cells("id_material").Value = Id Then
                            With Dwg_Row_Inst
                                ' Non-numeric or empty cells count as zero. For example, a stored
                                ' 10.46 plus an incoming 3.333 gives 10.46 + 3.33 = 13.79.
                                .Cells("vl_comprimento_retirar").Value = Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_retirar").Value) = True, .Cells("vl_comprimento_retirar").Value, 0), 2) + Math.Round(Value_Length, 2)
                                .Cells("vl_kg_retirar").Value = IIf(IsNumeric(.Cells("vl_kg_retirar").Value) = True, .Cells("vl_kg_retirar").Value, 0) + Value_Kilo

                            End With
                            Found = True
                            ' Stops at the first matching row, because this routine itself only
                            ' ever creates one row per id.
                            Exit For
                        End If
                    End If
                Next
                If Found = False Then
                    ' Adds a row with "0" in its first cell and then fills it through NewRowIndex
                    ' - 1. This relies on the new-record row staying last, so the row just added
                    ' sits directly above it.
                    .Rows.Add(New String() {"0"})
                    .Rows(.NewRowIndex - 1).Cells("id_material").Value = Id
                    .Rows(.NewRowIndex - 1).Cells("ds_material").Value = Description
                    .Rows(.NewRowIndex - 1).Cells("vl_comprimento_retirar").Value = Math.Round(Value_Length, 2)
                    .Rows(.NewRowIndex - 1).Cells("vl_kg_retirar").Value = Value_Kilo
                End If
            Else
                .Rows.Add(New String() {"0"})
                .Rows(.NewRowIndex - 1).Cells("id_material").Value = Id
                .Rows(.NewRowIndex - 1).Cells("ds_material").Value = Description
                .Rows(.NewRowIndex - 1).Cells("vl_comprimento_retirar").Value = Math.Round(Value_Length, 2)
                .Rows(.NewRowIndex - 1).Cells("vl_kg_retirar").Value = Value_Kilo

            End If

            .Update()

        End With
    End Sub

    ''' <summary>
    ''' Adds report amounts to an existing removal row and recomputes the difference as report minus
    ''' removal. An id with no summary row is ignored, and no new row is created.
    ''' </summary>
    Private Sub Upd_Dwg_Valida_Total_Retirar(ByVal Id As Double, ByVal Value_Length As Double, ByVal Value_Kilo As Double)

        With Dwg_Valida_Total_Retirar
            If .Rows.Count > 0 Then
                'add somente se nao encontrar
                For Each Dwg_Row_Inst As DataGridViewRow In .Rows
                    If IsNothing(Dwg_Row_Inst.Cells("id_material").Value) = False Then

                        ' There is no Exit For here, so every row carrying this id is updated.
                        If Dwg_Row_Inst.Cells("id_material").Value = Id Then
                            With Dwg_Row_Inst
                                .Cells("vl_comprimento_laudo").Value = Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_laudo").Value) = True, .Cells("vl_comprimento_laudo").Value, 0), 2) + Math.Round(Value_Length, 2)
                                .Cells("vl_kg_laudo").Value = IIf(IsNumeric(.Cells("vl_kg_laudo").Value) = True, .Cells("vl_kg_laudo").Value, 0) + Value_Kilo

                                ' The difference uses the report value just written. For example,
                                ' report 4.2 then 6.3 gives 10.5, and with removal 10.46 the
                                ' length difference is 10.5 - 10.46 = 0.04.
                                .Cells("vl_comprimento_diferenca").Value = Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_laudo").Value) = True, .Cells("vl_comprimento_laudo").Value, 0), 2) - Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_retirar").Value) = True, .Cells("vl_comprimento_retirar").Value, 0), 2)
                                .Cells("vl_kg_diferenca").Value = IIf(IsNumeric(.Cells("vl_kg_laudo").Value) = True, .Cells("vl_kg_laudo").Value, 0) - IIf(IsNumeric(.Cells("vl_kg_retirar").Value) = True, .Cells("vl_kg_retirar").Value, 0)

                            End With

                        End If
                    End If
                Next
            End If

        End With

    End Sub

#End Region


#Region " Totalizes Instalar e requisitar "
    'instalar
    Private Sub Totalizes_Install()

        ' The working variables are reassigned on each pass of the loop, so no value carries over
        ' from the previous install row.
        Dim Id As Double = 0
        Dim Description As String = String.Empty

        Dim Id_Neutro As Double = 0
        Dim Description_Neutro As String = String.Empty

        Dim Value_Length As Double = 0

        Dim Total_Length As Double = 0
        Dim Total_Kilo_Fase As Double = 0
        Dim Total_Kilo_Neutro As Double = 0

        ' Clearing the grid leaves only its new-record row. Forcing RowCount to 1 keeps the grid
        ' at that single empty row before the rebuild starts.
        Dwg_Valida_Total_Instalar.Rows.Clear()

        If Dwg_Valida_Total_Instalar.Rows.Count > 0 Then
            Dwg_Valida_Total_Instalar.RowCount = 1
        End If

        With Dwg_Segmento_Baixa_Tensao_Instalar
            If .Rows.Count > 0 Then
                For Each Dwg_Row_Inst As DataGridViewRow In .Rows
                    With Dwg_Row_Inst

                        ' Missing or non-numeric ids become 0. Such rows, including the install
                        ' grid's new-record row, contribute nothing below.
                        Id = IIf(IsNumeric(.Cells("id_material_almox_fase").Value) = True, .Cells("id_material_almox_fase").Value, 0)
                        Description = .Cells("ds_material_almox_fase").Value

                        Id_Neutro = IIf(IsNumeric(.Cells("id_material_almox_neutro").Value) = True, .Cells("id_material_almox_neutro").Value, 0)
                        Description_Neutro = .Cells("ds_material_almox_neutro").Value


                        Value_Length = IIf(IsNumeric(.Cells("vl_comprimento").Value) = True, .Cells("vl_comprimento").Value, 0)

                        Total_Length = IIf(IsNumeric(.Cells("vl_total_comprimento").Value) = True, .Cells("vl_total_comprimento").Value, 0)
                        Total_Kilo_Fase = IIf(IsNumeric(.Cells("vl_total_kg_fase").Value) = True, .Cells("vl_total_kg_fase").Value, 0)
                        Total_Kilo_Neutro = IIf(IsNumeric(.Cells("vl_total_kg_neutro").Value) = True, .Cells("vl_total_kg_neutro").Value, 0)

                    End With

                    ' The phase material is credited with the row's total length and the phase
                    ' weight.
                    If Id > 0 Then

                        Add_Dwg_Valida_Total_Instalar(Id, Description, Total_Length, Total_Kilo_Fase)

                        If Id_Neutro > 0 Then
                            If Id_Neutro <> Id Then
                                ' A different neutral material is credited with the row's plain
                                ' length and not the total length, together with the neutral
                                ' weight.
                                Add_Dwg_Valida_Total_Instalar(Id_Neutro, Description_Neutro, Value_Length, Total_Kilo_Neutro)
                            Else
                                ' When the neutral uses the same material as the phase, only its
                                ' weight is added, so the length is not counted twice. For
                                ' example, phase id 5 with total length 100, phase 20 kg and
                                ' neutral 8 kg gives row 5 a length of 100 and 28 kg.
                                Add_Dwg_Valida_Total_Instalar(Id, Description, 0, Total_Kilo_Neutro)
                            End If
                        End If

                    Else
                        ' With no phase material, a neutral material gets the row's total length
                        ' instead of the plain length.
                        If Id_Neutro > 0 Then
                            Add_Dwg_Valida_Total_Instalar(Id_Neutro, Description_Neutro, Total_Length, Total_Kilo_Neutro)
                        End If

                    End If


                Next

            End If

        End With
    End Sub

    'saida dmv
    Private Sub Totalizes_Out()

        ' Holds one output row's id and totals while that row is merged into the install summary.
        Dim Id As Double = 0

        Dim Total_Length As Double = 0
        Dim Total_Kilo As Double = 0


        ' Requisition values are accumulated onto the existing cells, so they are reset first to
        ' keep repeated calls from inflating them.
        ByZero_Out()

        With Dwg_Segmento_Baixa_Tensao_Saida_Dmv
            If .Rows.Count > 0 Then
                For Each Dwg_Row_Out As DataGridViewRow In .Rows
                    With Dwg_Row_Out
                        ' Output rows with no material id, such as the new-record row, are
                        ' skipped.
                        If IsNothing(.Cells("id_material").Value) = False Then

                            Id = IIf(IsNumeric(.Cells("id_material").Value) = True, .Cells("id_material").Value, 0)
                            Total_Length = IIf(IsNumeric(.Cells("vl_total_comprimento").Value) = True, .Cells("vl_total_comprimento").Value, 0)
                            Total_Kilo = IIf(IsNumeric(.Cells("vl_total_kg").Value) = True, .Cells("vl_total_kg").Value, 0)

                            ' Upd_Dwg_Valida_Total_Instalar only updates existing rows. A material
                            ' that leaves through the DMV but was never totalled for install is
                            ' therefore not shown.
                            If Id > 0 Then
                                Upd_Dwg_Valida_Total_Instalar(Id, Total_Length, Total_Kilo)
                            End If
                        End If
                    End With
                Next
            End If

        End With

        ' Runs only after every output row has been merged and the differences are final.
        Valid_Out()

    End Sub

    'instalar
    Private Sub ByZero_Out()
        ' Resets the requisition and difference columns of the install summary and leaves the
        ' install amounts alone.
        With Dwg_Valida_Total_Instalar
            If .Rows.Count > 0 Then
                For Each Dwg_Row_Inst As DataGridViewRow In .Rows
                    If IsNothing(Dwg_Row_Inst.Cells("id_material").Value) = False Then
                        With Dwg_Row_Inst
                            .Cells("vl_comprimento_requisicao").Value = 0
                            .Cells("vl_kg_requisicao").Value = 0

                            .Cells("vl_comprimento_diferenca").Value = 0
                            .Cells("vl_kg_diferenca").Value = 0

                        End With
                    End If
                Next
            End If
            .Update()
        End With
    End Sub

    'add
    Private Sub Add_Dwg_Valida_Total_Instalar(ByVal Id As Double, ByVal Description As String, ByVal Value_Length As Double, ByVal Value_Kilo As Double)

        ' Merges one install amount into the install summary by material id. It follows the same
        ' search-or-append rules as Add_Dwg_Valida_Total_Retirar: lengths are rounded to two
        ' decimals and weights are not.
        With Dwg_Valida_Total_Instalar
            ' With only the new-record row present, a row is appended without searching.
            If .Rows.Count > 1 Then
                Dim Found As Boolean = False
                'add somente se nao encontrar
                For Each Dwg_Row_Inst As DataGridViewRow In .Rows
                    If IsNothing(Dwg_Row_Inst.Cells("id_material").Value) = False Then

                        If Dwg_Row_Inst.Cells("id_material").Value = Id Then
                            With Dwg_Row_Inst
                                .Cells("vl_comprimento_instalar").Value = Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_instalar").Value) = True, .Cells("vl_comprimento_instalar").Value, 0), 2) + Math.Round(Value_Length, 2)
                                .Cells("vl_kg_instalar").Value = IIf(IsNumeric(.Cells("vl_kg_instalar").Value) = True, .Cells("vl_kg_instalar").Value, 0) + Value_Kilo

                            End With
                            Found = True
                            Exit For
                        End If
                    End If
                Next
                If Found = False Then
                    ' The new row is found through NewRowIndex - 1, which assumes the new-record
                    ' row is last.
                    .Rows.Add(New String() {"0"})
                    .Rows(.NewRowIndex - 1).Cells("id_material").Value = Id
                    .Rows(.NewRowIndex - 1).Cells("ds_material").Value = Description
                    .Rows(.NewRowIndex - 1).Cells("vl_comprimento_instalar").Value = Math.Round(Value_Length, 2)
                    .Rows(.NewRowIndex - 1).Cells("vl_kg_instalar").Value = Value_Kilo
                End If
            Else
                .Rows.Add(New String() {"0"})
                .Rows(.NewRowIndex - 1).Cells("id_material").Value = Id
                .Rows(.NewRowIndex - 1).Cells("ds_material").Value = Description
                .Rows(.NewRowIndex - 1).Cells("vl_comprimento_instalar").Value = Math.Round(Value_Length, 2)
                .Rows(.NewRowIndex - 1).Cells("vl_kg_instalar").Value = Value_Kilo
            End If


            .Update()
        End With
    End Sub

    'upd
    Private Sub Upd_Dwg_Valida_Total_Instalar(ByVal Id As Double, ByVal Value_Length As Double, ByVal Value_Kilo As Double)

        ' Adds requisition amounts to each row with this id and sets the difference to requisition
        ' minus install. For example, requisition 120 against install 100 gives +20, and a
        ' shortfall gives a negative value.
        With Dwg_Valida_Total_Instalar
            If .Rows.Count > 0 Then
                'add somente se nao encontrar
                For Each Dwg_Row_Inst As DataGridViewRow In .Rows
                    If IsNothing(Dwg_Row_Inst.Cells("id_material").Value) = False Then

                        If Dwg_Row_Inst.Cells("id_material").Value = Id Then
                            With Dwg_Row_Inst
                                .Cells("vl_comprimento_requisicao").Value = Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_requisicao").Value) = True, .Cells("vl_comprimento_requisicao").Value, 0), 2) + Math.Round(Value_Length, 2)
                                .Cells("vl_kg_requisicao").Value = IIf(IsNumeric(.Cells("vl_kg_requisicao").Value) = True, .Cells("vl_kg_requisicao").Value, 0) + Value_Kilo

                                ' This reads the requisition value written just above, so the
                                ' difference reflects the running total after this call.
                                .Cells("vl_comprimento_diferenca").Value = Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_requisicao").Value) = True, .Cells("vl_comprimento_requisicao").Value, 0), 2) - Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_instalar").Value) = True, .Cells("vl_comprimento_instalar").Value, 0), 2)
                                .Cells("vl_kg_diferenca").Value = IIf(IsNumeric(.Cells("vl_kg_requisicao").Value) = True, .Cells("vl_kg_requisicao").Value, 0) - IIf(IsNumeric(.Cells("vl_kg_instalar").Value) = True, .Cells("vl_kg_instalar").Value, 0)

                            End With

                        End If
                    End If
                Next
            End If

            ' Repaints the summary grid once, after all matching rows have been changed.
            .Update()
        End With

    End Sub

#End Region

#End Region

End Class
