' Builds per-material totals in two validation grids of the form from its entry grids.
' Totalizes_Install clears Dwg_Valida_Total_Instalar and refills it from
' Dwg_Segmento_Media_Tensao_Instalar, splitting each segment row into a phase material and a
' neutral material through Add_Dwg_Valida_Total_Instalar, which merges rows by id_material.
' Totalizes_Out then zeroes the requisicao and diferenca columns and adds the rows of
' Dwg_Segmento_Media_Tensao_Saida_Dmv through Upd_Dwg_Valida_Total_Instalar, recomputing diferenca
' as requisicao minus instalar. The Retirar pair does the same for the retirar and laudo columns
' of Dwg_Valida_Total_Retirar. The Upd methods only change rows the Add methods already created,
' so the Add side must run first or its quantities are lost.
Partial Public Class Frm_Movimento_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Merges one material into Dwg_Valida_Total_Retirar. If a row with the same id_material
    ''' exists, it adds to that row's retirar length and kg. Otherwise it appends a new row, so
    ''' repeated calls for one id give a running total.
    ''' </summary>
    Private Sub Add_Dwg_Valida_Total_Retirar(ByVal Id As Double, _
                                             ByVal Description As String, _
                                             ByVal Value_Length As Double, _
                                             ByVal Value_Kilo As Double)

        With Dwg_Valida_Total_Retirar

            ' A count of one or less is treated as holding no data rows, so the method appends
            ' without searching.
            If .Rows.Count > 1 Then

                Dim Encontrado As Boolean = False

                For Each Linha As DataGridViewRow In .Rows

                    If Not IsNothing(Linha.Cells("id_material").Value) Then

                        ' The late-bound Object = Double comparison matches the id numerically.
                        ' Exit For then stops at the first match, so only one row per id is ever
                        ' increased.
                        If Linha.Cells("id_material").Value = Id Then

                            With Linha

                                ' Both the stored and the incoming length are rounded to two
                                ' decimals before adding. For example, a stored 10.456 becomes
                                ' 10.46 and an incoming 3.333 becomes 3.33, giving 13.79. A
                                ' non-numeric or empty cell counts as 0.
                                .Cells("vl_comprimento_retirar").Value = Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_retirar").Value), .Cells("vl_comprimento_retirar").Value, 0), 2) + Math.Round(Value_Length, 2)
                                ' Kilograms are summed without rounding, unlike the length.
                                .Cells("vl_kg_retirar").Value = IIf(IsNumeric(.Cells("vl_kg_retirar").Value), .Cells("vl_kg_retirar").Value, 0) + Value_Kilo

                            End With

                            Encontrado = True
                            Exit For

                        End If
                    End If
                Next

                If Not Encontrado Then

                    ' The new row is then filled through index NewRowIndex - 1, the row just above
                    ' the grid's new-row placeholder. This depends on that placeholder being the
                    ' last row.
                    .Rows.Add(New String() {0})
                    .Rows(.NewRowIndex - 1).Cells("id_material").Value = Id
                    .Rows(.NewRowIndex - 1).Cells("ds_material").Value = Description
                    .Rows(.NewRowIndex - 1).Cells("vl_comprimento_retirar").Value = Math.Round(Value_Length, 2)
                    .Rows(.NewRowIndex - 1).Cells("vl_kg_retirar").Value = Value_Kilo

                End If

            Else

                .Rows.Add(New String() {0})
                .Rows(.NewRowIndex - 1).Cells("id_material").Value = Id
                .Rows(.NewRowIndex - 1).Cells("ds_material").Value = Description
                .Rows(.NewRowIndex - 1).Cells("vl_comprimento_retirar").Value = Math.Round(Value_Length, 2)
                .Rows(.NewRowIndex - 1).Cells("vl_kg_retirar").Value = Value_Kilo

            End If

            ' Control.Update repaints the grid so the new totals show at once.
            .Update()

        End With

    End Sub

    ''' <summary>
    ''' Adds laudo quantities to a material that already exists in Dwg_Valida_Total_Retirar and
    ''' recomputes its diferenca columns. Ids with no row are ignored, and no row is created here.
    ''' </summary>
    Private Sub Upd_Dwg_Valida_Total_Retirar(ByVal Id As Double, _
                                             ByVal Value_Length As Double, _
                                             ByVal Value_Kilo As Double)

        With Dwg_Valida_Total_Retirar

            If .Rows.Count > 0 Then

                For Each Linha As DataGridViewRow In .Rows

                    If Not IsNothing(Linha.Cells("id_material").Value) Then

                        ' There is no Exit For, so every row carrying this id is updated, not only
                        ' the first.
                        If Linha.Cells("id_material").Value = Id Then

                            With Linha

                                .Cells("vl_comprimento_laudo").Value = Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_laudo").Value), .Cells("vl_comprimento_laudo").Value, 0), 2) + Math.Round(Value_Length, 2)
                                .Cells("vl_kg_laudo").Value = IIf(IsNumeric(.Cells("vl_kg_laudo").Value), .Cells("vl_kg_laudo").Value, 0) + Value_Kilo

                                ' The difference is the updated laudo minus retirar, each rounded
                                ' to two decimals. For example, laudo 12.5 against retirar 10
                                ' gives 2.5, and a negative result means laudo is below retirar.
                                .Cells("vl_comprimento_diferenca").Value = Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_laudo").Value), .Cells("vl_comprimento_laudo").Value, 0), 2) - Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_retirar").Value), .Cells("vl_comprimento_retirar").Value, 0), 2)
                                .Cells("vl_kg_diferenca").Value = IIf(IsNumeric(.Cells("vl_kg_laudo").Value), .Cells("vl_kg_laudo").Value, 0) - IIf(IsNumeric(.Cells("vl_kg_retirar").Value), .Cells("vl_kg_retirar").Value, 0)

                            End With

                        End If

                    End If

                Next

            End If

        End With

    End Sub

    ''' <summary>
    ''' Rebuilds the install totals from scratch each time it is called. Totalizes_Out relies on
    ''' those totals, because its updates only reach materials already listed here.
    ''' </summary>
    Private Sub Totalizes_Install()

        Dim id_almox_phase As Double = 0
        Dim ds_almox_phase As String = String.Empty
        Dim id_almox_neutral As Double = 0
        Dim ds_almox_neutral As String = String.Empty
        Dim vl_mt_comp As Double = 0
        Dim vl_mt_comp_total As Double = 0
        Dim vl_mt_kg_phase As Double = 0
        Dim vl_mt_kg_neutral As Double = 0

        ' Clearing first makes each run a rebuild. Without it, the Add calls would pile this run's
        ' quantities onto the previous run's rows.
        With Dwg_Valida_Total_Instalar

            '-----------------------------------------------------------------------------------------------------------
            ' Limpar os dados informados
            '-----------------------------------------------------------------------------------------------------------
            .Rows.Clear()
            '-----------------------------------------------------------------------------------------------------------

            If .Rows.Count > 0 Then

                .RowCount = 1

            End If


        End With

        With Dwg_Segmento_Media_Tensao_Instalar

            '-----------------------------------------------------------------------------------------------------------
            ' Analisar se existe alguma linha a ser processada
            ' Cada linha representa um componente e suas quantidades em uma fase
            '-----------------------------------------------------------------------------------------------------------
            If .Rows.Count > 0 Then


                '-------------------------------------------------------------------------------------------------------
                ' Varrer todos os itens lançados
                '-------------------------------------------------------------------------------------------------------
                For Each Linha As DataGridViewRow In .Rows
                    '---------------------------------------------------------------------------------------------------
                    ' Atribuir os valores de cada campo para serem trabalhados (máscara)
                    '---------------------------------------------------------------------------------------------------
                    With Linha


                        ' Non-numeric or empty cells, including those of the grid's blank new row,
                        ' turn into 0. Such rows then fail the > 0 tests below and add nothing.
                        ' IIf evaluates both branches, so the cell is read twice.
                        id_almox_phase = IIf(IsNumeric(.Cells("id_material_almox_fase").Value), .Cells("id_material_almox_fase").Value, 0)
                        ' Descriptions are copied as they are, so an empty cell passes Nothing on
                        ' as the description of a new row.
                        ds_almox_phase = .Cells("ds_material_almox_fase").Value
                        id_almox_neutral = IIf(IsNumeric(.Cells("id_material_almox_neutro").Value), .Cells("id_material_almox_neutro").Value, 0)
                        ds_almox_neutral = .Cells("ds_material_almox_neutro").Value
                        vl_mt_comp = IIf(IsNumeric(.Cells("vl_comprimento").Value), .Cells("vl_comprimento").Value, 0)
                        vl_mt_comp_total = IIf(IsNumeric(.Cells("vl_total_comprimento").Value), .Cells("vl_total_comprimento").Value, 0)
                        vl_mt_kg_phase = IIf(IsNumeric(.Cells("vl_total_kg_fase").Value), .Cells("vl_total_kg_fase").Value, 0)
                        vl_mt_kg_neutral = IIf(IsNumeric(.Cells("vl_total_kg_neutro").Value), .Cells("vl_total_kg_neutro").Value, 0)

                    End With

                    '---------------------------------------------------------------------------------------------------
                    ' Se o ID estiver diferente de ZERO então é um material a ser inserido ou atualizado no GRID
                    '---------------------------------------------------------------------------------------------------
                    ' Obter o ID do Material Fase
                    If id_almox_phase > 0 Then


                        ' The phase material takes the segment's vl_total_comprimento. The neutral
                        ' material below takes only vl_comprimento.
                        Add_Dwg_Valida_Total_Instalar(id_almox_phase, ds_almox_phase, vl_mt_comp_total, vl_mt_kg_phase)

                        If id_almox_neutral > 0 Then

                            ' For example, with phase id 5, neutral id 7, length 100, total length
                            ' 300, phase kg 45 and neutral kg 15: id 5 gets 300 m and 45 kg, and
                            ' id 7 gets 100 m and 15 kg. If the neutral is also id 5, it gets 300
                            ' m and 60 kg, because the length is not counted twice.
                            If id_almox_neutral <> id_almox_phase Then

                                Add_Dwg_Valida_Total_Instalar(id_almox_neutral, ds_almox_neutral, vl_mt_comp, vl_mt_kg_neutral)

                            Else

                                ' Quando é o mesmo item só somar o KG
                                Add_Dwg_Valida_Total_Instalar(id_almox_phase, ds_almox_phase, 0, vl_mt_kg_neutral)

                            End If

                        End If

                    Else

                        ' Obter o ID do Material Neutro
                        If id_almox_neutral > 0 Then

                            ' Without a phase material, the neutral takes the total length rather
                            ' than the single length.
                            Add_Dwg_Valida_Total_Instalar(id_almox_neutral, ds_almox_neutral, vl_mt_comp_total, vl_mt_kg_neutral)

                        End If

                    End If

                Next

            End If

        End With

    End Sub

    ''' <summary>
    ''' Fills the requisicao columns of the install grid from the DMV output grid. ByZero_Out runs
    ''' first because Upd_Dwg_Valida_Total_Instalar adds to what is stored. Repeating the call
    ''' without that reset would count every output row again. Valid_Out runs last, after all totals
    ''' are in place.
    ''' </summary>
    Private Sub Totalizes_Out()

        Dim id_almox_out As Double = 0
        Dim vl_mt_comp_out As Double = 0
        Dim vl_mt_comp_kg As Double = 0

        '-----------------------------------------------------------------------------------------------------------
        ' Zerar as necessidades de REQUISIÇÃO e DIFERENÇA do DWG_VALIDA_TOTAL
        '-----------------------------------------------------------------------------------------------------------
        ByZero_Out()
        '-----------------------------------------------------------------------------------------------------------


        With Dwg_Segmento_Media_Tensao_Saida_Dmv

            '-----------------------------------------------------------------------------------------------------------
            ' Analisar se existe alguma linha a ser processada
            '-----------------------------------------------------------------------------------------------------------
            If .Rows.Count > 0 Then


                '-------------------------------------------------------------------------------------------------------
                ' Varrer todos os itens lançados
                '-------------------------------------------------------------------------------------------------------
                For Each Linha As DataGridViewRow In .Rows


                    With Linha

                        ' Rows with an empty id, such as the blank new row, are skipped before any
                        ' value is read.
                        If Not IsNothing(.Cells("id_material").Value) Then

                            id_almox_out = IIf(IsNumeric(.Cells("id_material").Value), .Cells("id_material").Value, 0)
                            vl_mt_comp_out = IIf(IsNumeric(.Cells("vl_total_comprimento").Value), .Cells("vl_total_comprimento").Value, 0)
                            vl_mt_comp_kg = IIf(IsNumeric(.Cells("vl_total_kg").Value), .Cells("vl_total_kg").Value, 0)

                            ' Set Id Almox In the Grid Valida Total Instalar
                            ' If True Then Update the row
                            If id_almox_out > 0 Then

                                ' Output materials whose id has no row in the install grid are
                                ' dropped, since the update only touches existing rows. Several
                                ' output rows with one id accumulate into a single requisicao
                                ' total.
                                Upd_Dwg_Valida_Total_Instalar(id_almox_out, vl_mt_comp_out, vl_mt_comp_kg)

                            End If

                        End If

                    End With

                Next


            End If


        End With

        '-----------------------------------------------------------------------------------------------------------
        ' Analisar se existe alguma linha com valores ZERADOS
        ' Caso exista ZERAR as necessidades de REQUISIÇÃO e DIFERENÇA do DWG_VALIDA_TOTAL
        '-----------------------------------------------------------------------------------------------------------
        Valid_Out()
        '-----------------------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Resets requisicao and diferenca to zero on every listed material and leaves the instalar
    ''' columns as they are. This gives Totalizes_Out a clean base to sum into.
    ''' </summary>
    Private Sub ByZero_Out()

        With Dwg_Valida_Total_Instalar

            '-----------------------------------------------------------------------------------------------------------
            ' Analisar se existe alguma linha a ser processada
            '-----------------------------------------------------------------------------------------------------------
            If .Rows.Count > 0 Then

                '-------------------------------------------------------------------------------------------------------
                ' Varrer todos os itens lançados
                '-------------------------------------------------------------------------------------------------------
                For Each Linha As DataGridViewRow In .Rows

                    '---------------------------------------------------------------------------------------------------
                    ' Buscar o ID gerado na Baixa do DMV
                    '---------------------------------------------------------------------------------------------------
                    If Not IsNothing(Linha.Cells("id_material").Value) Then

                        ' Set Values Default
                        With Linha

                            ' A material that no later output row updates keeps a diferenca of 0
                            ' rather than 0 minus its instalar quantity.
                            .Cells("vl_comprimento_requisicao").Value = 0
                            .Cells("vl_kg_requisicao").Value = 0
                            .Cells("vl_comprimento_diferenca").Value = 0
                            .Cells("vl_kg_diferenca").Value = 0

                        End With

                    End If

                Next

            End If

            ' Update
            .Update()

        End With

    End Sub

    ''' <summary>
    ''' Merges one material into Dwg_Valida_Total_Instalar, adding to the instalar length and kg of
    ''' an existing row or appending a new one. It follows the same search, rounding and
    ''' row-addressing rules as Add_Dwg_Valida_Total_Retirar.
    ''' </summary>
    Private Sub Add_Dwg_Valida_Total_Instalar(ByVal Id As Double, _
                                              ByVal Description As String, _
                                              ByVal Value_Length As Double, _
                                              ByVal Value_Kilo As Double)

        With Dwg_Valida_Total_Instalar

            If .Rows.Count > 1 Then

                Dim Encontrado As Boolean = False

                For Each Linha As DataGridViewRow In .Rows

                    If Not IsNothing(Linha.Cells("id_material").Value) Then

                        If Linha.Cells("id_material").Value = Id Then

                            With Linha

                                ' Each length is rounded to two decimals before adding. For
                                ' example, 299.996 becomes 300.00 and 0.004 becomes 0.00, so tiny
                                ' fractions do not pile up across segment rows.
                                .Cells("vl_comprimento_instalar").Value = Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_instalar").Value), .Cells("vl_comprimento_instalar").Value, 0), 2) + Math.Round(Value_Length, 2)
                                .Cells("vl_kg_instalar").Value = IIf(IsNumeric(.Cells("vl_kg_instalar").Value), .Cells("vl_kg_instalar").Value, 0) + Value_Kilo

                            End With

                            Encontrado = True
                            Exit For

                        End If

                    End If

                Next

                If Not Encontrado Then

                    ' The new row is again reached through NewRowIndex - 1, which assumes the
                    ' new-row placeholder sits directly below it.
                    .Rows.Add(New String() {0})
                    .Rows(.NewRowIndex - 1).Cells("id_material").Value = Id
                    .Rows(.NewRowIndex - 1).Cells("ds_material").Value = Description
                    .Rows(.NewRowIndex - 1).Cells("vl_comprimento_instalar").Value = Math.Round(Value_Length, 2)
                    .Rows(.NewRowIndex - 1).Cells("vl_kg_instalar").Value = Value_Kilo

                End If

            Else

                .Rows.Add(New String() {0})
                .Rows(.NewRowIndex - 1).Cells("id_material").Value = Id
                .Rows(.NewRowIndex - 1).Cells("ds_material").Value = Description
                .Rows(.NewRowIndex - 1).Cells("vl_comprimento_instalar").Value = Math.Round(Value_Length, 2)
                .Rows(.NewRowIndex - 1).Cells("vl_kg_instalar").Value = Value_Kilo

            End If

            .Update()

        End With

    End Sub

    ''' <summary>
    ''' Adds requisicao quantities to every row with this id and recomputes the difference against
    ''' instalar. The grid is repainted even when nothing matched.
    ''' </summary>
    Private Sub Upd_Dwg_Valida_Total_Instalar(ByVal Id As Double, _
                                              ByVal Value_Length As Double, _
                                              ByVal Value_Kilo As Double)

        With Dwg_Valida_Total_Instalar

            If .Rows.Count > 0 Then

                For Each Linha As DataGridViewRow In .Rows

                    If Not IsNothing(Linha.Cells("id_material").Value) Then

                        If Linha.Cells("id_material").Value = Id Then

                            With Linha

                                .Cells("vl_comprimento_requisicao").Value = Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_requisicao").Value), .Cells("vl_comprimento_requisicao").Value, 0), 2) + Math.Round(Value_Length, 2)
                                .Cells("vl_kg_requisicao").Value = IIf(IsNumeric(.Cells("vl_kg_requisicao").Value), .Cells("vl_kg_requisicao").Value, 0) + Value_Kilo

                                ' The difference is requisicao minus instalar, both rounded to two
                                ' decimals. For example, instalar 300 with output rows of 250 and
                                ' 60 gives a requisicao of 310 and a difference of 10. Kg uses the
                                ' same subtraction without rounding.
                                .Cells("vl_comprimento_diferenca").Value = Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_requisicao").Value), .Cells("vl_comprimento_requisicao").Value, 0), 2) - Math.Round(IIf(IsNumeric(.Cells("vl_comprimento_instalar").Value), .Cells("vl_comprimento_instalar").Value, 0), 2)
                                .Cells("vl_kg_diferenca").Value = IIf(IsNumeric(.Cells("vl_kg_requisicao").Value), .Cells("vl_kg_requisicao").Value, 0) - IIf(IsNumeric(.Cells("vl_kg_instalar").Value), .Cells("vl_kg_instalar").Value, 0)

                            End With

                        End If

                    End If

                Next

            End If

            ' Update
            .Update()

        End With

    End Sub

End Class
