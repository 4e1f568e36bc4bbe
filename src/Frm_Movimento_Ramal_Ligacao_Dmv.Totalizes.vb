' Builds per-material totals in the validation grids by comparing what is to be installed with
' what the outgoing grid requests. Totalize_Install rebuilds Dwg_Valida_Total_Instalar from the
' phase and neutral text boxes, one row per material id, through Add_Dwg_Valida_Total_Instalar.
' Totalizes_Out then zeroes the request and difference columns, sums each row of
' Dwg_Ramal_Ligacao_Saida_Dmv into the matching install row, and calls Valid_Out. Because the
' update methods only touch rows whose id already exists, rows must be added before totals are
' posted to them. Lengths are rounded to two decimals at every addition, while kilograms are
' summed unrounded.
Partial Public Class Frm_Movimento_Ramal_Ligacao_Dmv
    Inherits System.Windows.Forms.Form

    '-- Ajusta Totais na saida 
    Private Sub Upd_Dwg_Valida_Total_Retirar(ByVal Id As Double, _
                                             ByVal Value_Length As Double, _
                                             ByVal Value_Kilo As Double)

        ' Adds the given length and weight to the "laudo" columns of every row whose material
        ' matches Id, then recomputes each difference as laudo minus retirar; a non-numeric cell
        ' counts as 0, and ids with no row are ignored.
        With Dwg_Valida_Total_Retirar

            If .Rows.Count > 0 Then

                For Each Row As DataGridViewRow In .Rows

                    If Not IsNothing(Row.Cells("id_material").Value) Then

                        If Row.Cells("id_material").Value = Id Then

                            With Row


                                ' Both the stored total and the increment are rounded to two
                                ' decimals before adding, so small fractions cannot build up
                                ' across calls.
                                .Cells("vl_comprimento_laudo").Value = Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_laudo").Value), .Cells("vl_comprimento_laudo").Value, 0)), 2) + Math.Round(Value_Length, 2)

                                .Cells("vl_kg_laudo").Value = CDbl(IIf(IsNumeric(.Cells("vl_kg_laudo").Value), .Cells("vl_kg_laudo").Value, 0)) + Value_Kilo

                                ' Reads back the laudo value just written, so the difference
                                ' reflects this call's increment.
                                .Cells("vl_comprimento_diferenca").Value = Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_laudo").Value), .Cells("vl_comprimento_laudo").Value, 0)), 2) - Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_retirar").Value), .Cells("vl_comprimento_retirar").Value, 0)), 2)

                                .Cells("vl_kg_diferenca").Value = CDbl(IIf(IsNumeric(.Cells("vl_kg_laudo").Value), .Cells("vl_kg_laudo").Value, 0)) - CDbl(IIf(IsNumeric(.Cells("vl_kg_retirar").Value), .Cells("vl_kg_retirar").Value, 0))



                            End With

                        End If

                    End If

                Next

            End If

        End With

    End Sub

    ''' <summary>
    ''' Starts from an empty grid, so calling it again replaces the install totals instead of adding
    ''' to them.
    ''' </summary>
    Private Sub Totalize_Install()
        Dim Id_Total_Fase_Install As Double = 0
        Dim Desc_Total_Fase_Install As String = String.Empty
        Dim Id_Total_Neutro_Install As Double = 0
        Dim Desc_Total_Neutro_Install As String = String.Empty

        Dim Value_Total_Comprimento_Total_Fase_Install As Double = 0
        Dim Value_Total_Comprimento_Total_Neutro_Install As Double = 0
        Dim Value_Total_Kg_Total_Fase_Install As Double = 0
        Dim Value_Total_Kg_Total_Neutro_Install As Double = 0

        '-- Limpa Grid Totais 
        Dwg_Valida_Total_Instalar.Rows.Clear()
        ' After Clear the grid can still report a row, such as the placeholder new row; the row
        ' count is then forced to 1.
        If Dwg_Valida_Total_Instalar.Rows.Count > 0 Then
            Dwg_Valida_Total_Instalar.RowCount = 1
        End If

        '-- Total de Fase a ser instalado 
        Id_Total_Fase_Install = CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Fase_New.Text), Txt_Id_Material_Almox_Fase_New.Text, 0))
        Desc_Total_Fase_Install = Txt_Ds_Material_Almox_Fase_New.Text

        Value_Total_Comprimento_Total_Fase_Install = CDbl(IIf(IsNumeric(Txt_Vl_Total_Comprimento_New.Text), Txt_Vl_Total_Comprimento_New.Text, 0))
        Value_Total_Comprimento_Total_Neutro_Install = CDbl(IIf(IsNumeric(Txt_Vl_Comprimento_New.Text), Txt_Vl_Comprimento_New.Text, 0))

        Value_Total_Kg_Total_Fase_Install = CDbl(IIf(IsNumeric(Txt_Vl_Total_Kg_Fase_New.Text), Txt_Vl_Total_Kg_Fase_New.Text, 0))
        Value_Total_Kg_Total_Neutro_Install = CDbl(IIf(IsNumeric(Txt_Vl_Total_Kg_Neutro_New.Text), Txt_Vl_Total_Kg_Neutro_New.Text, 0))


        '-- Total de Neutro a ser instalado 
        Id_Total_Neutro_Install = CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Neutro_New.Text), Txt_Id_Material_Almox_Neutro_New.Text, 0))
        Desc_Total_Neutro_Install = Txt_Ds_Material_Almox_Neutro_New.Text

        ' When phase and neutral share the same material, the second call merges into the phase
        ' row and adds only the neutral weight, with length 0. Example: phase 30 m and 12 kg,
        ' neutral 3 kg on the same id gives one row of 30 m and 15 kg.
        If Id_Total_Fase_Install > 0 Then

            Add_Dwg_Valida_Total_Instalar(Id_Total_Fase_Install, Desc_Total_Fase_Install, Value_Total_Comprimento_Total_Fase_Install, Value_Total_Kg_Total_Fase_Install)

            If Id_Total_Neutro_Install > 0 Then

                If Id_Total_Neutro_Install <> Id_Total_Fase_Install Then

                    Add_Dwg_Valida_Total_Instalar(Id_Total_Neutro_Install, Desc_Total_Neutro_Install, Value_Total_Comprimento_Total_Neutro_Install, Value_Total_Kg_Total_Neutro_Install)

                Else
                    Add_Dwg_Valida_Total_Instalar(Id_Total_Fase_Install, Desc_Total_Fase_Install, 0, Value_Total_Kg_Total_Neutro_Install)
                End If

            End If


        ElseIf Id_Total_Neutro_Install > 0 Then

            Add_Dwg_Valida_Total_Instalar(Id_Total_Neutro_Install, Desc_Total_Neutro_Install, Value_Total_Comprimento_Total_Fase_Install, Value_Total_Kg_Total_Neutro_Install)

        End If

    End Sub


    ''' <summary>
    ''' Zeroing first keeps repeated calls from counting the same outgoing rows twice.
    ''' </summary>
    Private Sub Totalizes_Out()
        Dim Id As Double = 0
        Dim Value_Length As Double = 0
        Dim Value_Kilo As Double = 0

        ByZero_Out()

        With Dwg_Ramal_Ligacao_Saida_Dmv


            If .Rows.Count > 0 Then

                ' Rows with an empty id are skipped, and an id of 0 or a non-numeric id is skipped
                ' as well.
                For Each Row As DataGridViewRow In .Rows
                    With Row


                        If Not IsNothing(.Cells("id_material").Value) Then

                            Id = CDbl(IIf(IsNumeric(.Cells("id_material").Value), .Cells("id_material").Value, 0))

                            Value_Length = CDbl(IIf(IsNumeric(.Cells("vl_total_comprimento").Value), .Cells("vl_total_comprimento").Value, 0))

                            Value_Kilo = CDbl(IIf(IsNumeric(.Cells("vl_total_kg").Value), .Cells("vl_total_kg").Value, 0))


                            If Id > 0 Then
                                Upd_Dwg_Valida_Total_Instalar(Id, Value_Length, Value_Kilo)
                            End If

                        End If


                    End With
                Next

            End If

        End With

        ' Runs only after every outgoing row has been summed, so it sees the finished differences.
        Valid_Out()

    End Sub

    ''' <summary>
    ''' Clears only the request and difference columns and keeps the install amounts set by
    ''' Totalize_Install.
    ''' </summary>
    Private Sub ByZero_Out()

        With Dwg_Valida_Total_Instalar
            If .Rows.Count > 0 Then
                For Each Row As DataGridViewRow In .Rows
                    If Not IsNothing(Row.Cells("id_material").Value) Then
                        With Row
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

    ''' <summary>
    ''' Adds the amounts to an existing row with the same id, or appends a new row, so each material
    ''' keeps a single row.
    ''' </summary>
    Private Sub Add_Dwg_Valida_Total_Instalar(ByVal Id As Double, _
                                              ByVal Description As String, _
                                              ByVal Value_Length As Double, _
                                              ByVal Value_Kilo As Double)

        With Dwg_Valida_Total_Instalar

            ' The grid's trailing new-row placeholder counts as a row, so more than one row means
            ' at least one real row can be searched.
            If .Rows.Count > 1 Then

                Dim Found As Boolean = False

                For Each Row As DataGridViewRow In .Rows

                    If Not IsNothing(Row.Cells("id_material").Value) Then

                        ' The cell object is compared with the Double id through late binding, so
                        ' an id stored as numeric text still matches.
                        If Row.Cells("id_material").Value = Id Then

                            With Row
                                .Cells("vl_comprimento_instalar").Value = Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_instalar").Value), .Cells("vl_comprimento_instalar").Value, 0)), 2) + Math.Round(Value_Length, 2)

                                .Cells("vl_kg_instalar").Value = CDbl(IIf(IsNumeric(.Cells("vl_kg_instalar").Value), .Cells("vl_kg_instalar").Value, 0)) + Value_Kilo
                            End With

                            Found = True
                            ' Stops at the first match, since only one row per id is expected.
                            Exit For

                        End If

                    End If
                Next

                If Not Found Then

                    ' The row is added once no row matched. The first cell is filled with "0"
                    ' and then overwritten by the assignments below.
                    .Rows.Add(New String() {0})
                    ' The row just added sits right before the placeholder new row. Example: in an
                    ' empty grid the added row is index 0 and NewRowIndex becomes 1, so
                    ' NewRowIndex - 1 addresses it.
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
    ''' Posts requested amounts only to an install row that already exists; an outgoing material
    ''' absent from the install grid leaves no trace here.
    ''' </summary>
    Private Sub Upd_Dwg_Valida_Total_Instalar(ByVal Id As Double, _
                                              ByVal Value_Length As Double, _
                                              ByVal Value_Kilo As Double)

        With Dwg_Valida_Total_Instalar
            If .Rows.Count > 0 Then
                For Each Row As DataGridViewRow In .Rows
                    If Not IsNothing(Row.Cells("id_material").Value) Then
                        If Row.Cells("id_material").Value = Id Then
                            With Row

                                .Cells("vl_comprimento_requisicao").Value = Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_requisicao").Value), .Cells("vl_comprimento_requisicao").Value, 0)), 2) + Math.Round(Value_Length, 2)

                                .Cells("vl_kg_requisicao").Value = CDbl(IIf(IsNumeric(.Cells("vl_kg_requisicao").Value), .Cells("vl_kg_requisicao").Value, 0)) + Value_Kilo

                                ' A positive difference means more is requested than installed.
                                ' Example: install 10 m, requests of 4.5 m and 6 m give 10.5 m
                                ' requested and a difference of 0.5.
                                .Cells("vl_comprimento_diferenca").Value = Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_requisicao").Value), .Cells("vl_comprimento_requisicao").Value, 0)), 2) - Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_instalar").Value), .Cells("vl_comprimento_instalar").Value, 0)), 2)

                                ' Kilogram differences are left unrounded, unlike lengths.
                                .Cells("vl_kg_diferenca").Value = CDbl(IIf(IsNumeric(.Cells("vl_kg_requisicao").Value), .Cells("vl_kg_requisicao").Value, 0)) - CDbl(IIf(IsNumeric(.Cells("vl_kg_instalar").Value), .Cells("vl_kg_instalar").Value, 0))

                            End With
                        End If
                    End If
                Next
            End If
            .Update()
        End With

    End Sub

End Class
