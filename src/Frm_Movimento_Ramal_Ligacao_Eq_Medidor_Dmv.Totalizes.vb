' Keeps two material-validation grids on this form in step with quantities entered elsewhere on
' it. On the withdrawal side, Add_Dwg_Valida_Total_Retirar builds one row per material.
' Totalizes_Report then zeroes the report columns with ByZero_Report, folds each report-grid row
' into them through Upd_Dwg_Valida_Total_Retirar, and calls Valid_Report. The install side mirrors
' this: Totalize_Install rebuilds Dwg_Valida_Total_Instalar from the phase and neutral text boxes,
' and Totalizes_Out zeroes the requisition columns, adds each output-grid row through
' Upd_Dwg_Valida_Total_Instalar, and calls Valid_Out. Rows are matched by material id, lengths are
' rounded to two decimals before summing while weights are not, and each difference column is the
' accumulated value minus the planned one.
Option Explicit On
Imports ADODB
Imports Falcon_Dic
Imports Falcon_Dic.Cls_Ds_Dic_Ramal_Ligacao_Eq_Medidor
Imports Falcon_Sup
Partial Public Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the report totals from scratch. Zeroing first lets the method be called
    ''' repeatedly; without ByZero_Report each call would add the report grid's values on top of the
    ''' previous run's. ibln_id_almox_laudo ends True when at least one report row has a non-Nothing
    ''' material id, even one that is zero or non-numeric, and False when none does.
    ''' </summary>
    Private Sub Totalizes_Report()
        Dim ldbl_Id As Double = 0
        Dim ldbl_Value_Length As Double = 0
        Dim ldbl_Value_Kilo As Double = 0
        ByZero_Report()
        ibln_id_almox_laudo = False
        With Me.Dwg_Ramal_Ligacao_Laudo_Dmv
            If .Rows.Count > 0 Then
                For Each lrow As DataGridViewRow In Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Rows
                    With lrow
                        If Not IsNothing(.Cells("id_material_origem").Value) Then
                            ' A non-numeric cell becomes 0 through IIf. An id of 0 is then skipped
                            ' by the check below, but the row still sets the flag.
                            ldbl_Id = CDbl(IIf(IsNumeric(.Cells("id_material_origem").Value), .Cells("id_material_origem").Value, 0))
                            ldbl_Value_Length = CDbl(IIf(IsNumeric(.Cells("vl_total_comprimento").Value), .Cells("vl_total_comprimento").Value, 0))
                            ldbl_Value_Kilo = CDbl(IIf(IsNumeric(.Cells("vl_total_kg").Value), .Cells("vl_total_kg").Value, 0))
                            If ldbl_Id > 0 Then
                                ' Only materials already present in the withdrawal grid receive
                                ' values. A report material with no matching row there is dropped,
                                ' because Upd_Dwg_Valida_Total_Retirar never adds rows.
                                Upd_Dwg_Valida_Total_Retirar(ldbl_Id, ldbl_Value_Length, ldbl_Value_Kilo)
                            End If
                            ibln_id_almox_laudo = True
                        End If
                    End With
                Next lrow
            End If
        End With
        ' Runs after every report row has been folded in, so it sees the final report and
        ' difference values.
        Valid_Report()
    End Sub

    ''' <summary>
    ''' Resets only the report and difference columns. The planned withdrawal columns are kept so
    ''' the differences can be rebuilt against them. Rows with no id, such as the new-row
    ''' placeholder, are skipped, and Update repaints the grid.
    ''' </summary>
    Private Sub ByZero_Report()
        With Me.Dwg_Valida_Total_Retirar
            If .Rows.Count > 0 Then
                For Each lrow As DataGridViewRow In Me.Dwg_Valida_Total_Retirar.Rows
                    If Not (IsNothing(lrow.Cells("id_material").Value)) Then
                        With lrow
                            .Cells("vl_comprimento_laudo").Value = 0
                            .Cells("vl_kg_laudo").Value = 0
                            .Cells("vl_comprimento_diferenca").Value = 0
                            .Cells("vl_kg_diferenca").Value = 0
                        End With
                    End If
                Next lrow
            End If
            .Update()
        End With
    End Sub

    ''' <summary>
    ''' Accumulates one planned withdrawal per material id. Rows.Count &gt; 1 means at least one
    ''' data row exists besides the new-row placeholder; with only the placeholder, the search is
    ''' skipped and a row is inserted directly. Matching stops at the first row with the same id.
    ''' Length is rounded to two decimals on both sides before adding, while weight is added
    ''' unrounded. Example: an existing length of 10.456 and a Value_Length of 2.344 give 10.46 +
    ''' 2.34 = 12.80.
    ''' </summary>
    Private Sub Add_Dwg_Valida_Total_Retirar(ByVal Id As Double, ByVal Description As String, ByVal Value_Length As Double, ByVal Value_Kilo As Double)
        With Me.Dwg_Valida_Total_Retirar
            If .Rows.Count > 1 Then
                Dim lbln_Found As Boolean = False
                For Each lrow As DataGridViewRow In Me.Dwg_Valida_Total_Retirar.Rows
                    If Not (IsNothing(lrow.Cells("id_material").Value)) Then
                        ' Compares the cell's Object value with the Double id through late
                        ' binding, so a stored numeric id matches numerically.
                        If lrow.Cells("id_material").Value = Id Then
                            'Acumula
                            With lrow
                                .Cells("vl_comprimento_retirar").Value = Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_retirar").Value), .Cells("vl_comprimento_retirar").Value, 0)), 2) + Math.Round(Value_Length, 2)
                                .Cells("vl_kg_retirar").Value = CDbl(IIf(IsNumeric(.Cells("vl_kg_retirar").Value), .Cells("vl_kg_retirar").Value, 0)) + Value_Kilo
                            End With
                            lbln_Found = True
                            Exit For
                        End If
                    End If
                Next lrow
                If Not lbln_Found Then
                    'Adiciona
                    Me.Dwg_Valida_Total_Retirar.Rows.Add(New String() {"0"})
                    Me.Dwg_Valida_Total_Retirar.Rows(Me.Dwg_Valida_Total_Retirar.NewRowIndex - 1).Cells("id_material").Value = Id
                    Me.Dwg_Valida_Total_Retirar.Rows(Me.Dwg_Valida_Total_Retirar.NewRowIndex - 1).Cells("ds_material").Value = Description
                    Me.Dwg_Valida_Total_Retirar.Rows(Me.Dwg_Valida_Total_Retirar.NewRowIndex - 1).Cells("vl_comprimento_retirar").Value = Math.Round(Value_Length, 2)
                    Me.Dwg_Valida_Total_Retirar.Rows(Me.Dwg_Valida_Total_Retirar.NewRowIndex - 1).Cells("vl_kg_retirar").Value = Value_Kilo
                End If
            Else
                'Adiciona
                Me.Dwg_Valida_Total_Retirar.Rows.Add(New String() {"0"})
                Me.Dwg_Valida_Total_Retirar.Rows(Me.Dwg_Valida_Total_Retirar.NewRowIndex - 1).Cells("id_material").Value = Id
                Me.Dwg_Valida_Total_Retirar.Rows(Me.Dwg_Valida_Total_Retirar.NewRowIndex - 1).Cells("ds_material").Value = Description
                Me.Dwg_Valida_Total_Retirar.Rows(Me.Dwg_Valida_Total_Retirar.NewRowIndex - 1).Cells("vl_comprimento_retirar").Value = Math.Round(Value_Length, 2)
                Me.Dwg_Valida_Total_Retirar.Rows(Me.Dwg_Valida_Total_Retirar.NewRowIndex - 1).Cells("vl_kg_retirar").Value = Value_Kilo
            End If
            .Update()
        End With
    End Sub

    ''' <summary>
    ''' Adds report values to every row whose id matches. There is no Exit For, so duplicate ids all
    ''' receive the amount. The differences are then recomputed. Example: with retirar at 12.80 and
    ''' the report cell at 0 after ByZero_Report, adding 13.004 gives 13.00 and a length difference
    ''' of 13.00 - 12.80 = 0.20. The kg difference uses unrounded values.
    ''' </summary>
    Private Sub Upd_Dwg_Valida_Total_Retirar(ByVal Id As Double, ByVal Value_Length As Double, ByVal Value_Kilo As Double)
        'identifica item a se atualizar
        With Me.Dwg_Valida_Total_Retirar
            If .Rows.Count > 0 Then
                For Each lrow As DataGridViewRow In Me.Dwg_Valida_Total_Retirar.Rows
                    If Not (IsNothing(lrow.Cells("id_material").Value)) Then
                        If lrow.Cells("id_material").Value = Id Then
                            'Atualiza
                            With lrow
                                .Cells("vl_comprimento_laudo").Value = Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_laudo").Value), .Cells("vl_comprimento_laudo").Value, 0)), 2) + Math.Round(Value_Length, 2)
                                .Cells("vl_kg_laudo").Value = CDbl(IIf(IsNumeric(.Cells("vl_kg_laudo").Value), .Cells("vl_kg_laudo").Value, 0)) + Value_Kilo
                                ' Reads back the report cell written just above, so the difference
                                ' reflects the running total rather than only this call's amount.
                                .Cells("vl_comprimento_diferenca").Value = Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_laudo").Value), .Cells("vl_comprimento_laudo").Value, 0)), 2) - Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_retirar").Value), .Cells("vl_comprimento_retirar").Value, 0)), 2)
                                .Cells("vl_kg_diferenca").Value = CDbl(IIf(IsNumeric(.Cells("vl_kg_laudo").Value), .Cells("vl_kg_laudo").Value, 0)) - CDbl(IIf(IsNumeric(.Cells("vl_kg_retirar").Value), .Cells("vl_kg_retirar").Value, 0))
                            End With
                        End If
                    End If
                Next lrow
            End If
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the planned install grid from the form's phase and neutral fields. Non-numeric text
    ''' is read as 0, and an id of 0 means that material is absent.
    ''' </summary>
    Private Sub Totalize_Install()
        Dim Ldbl_Id_Almox_Fase As Double = 0
        Dim Lstr_Description_Almox_Fase As String = String.Empty
        Dim Ldbl_Id_Almox_Neutro As Double = 0
        Dim Lstr_Description_Almox_Neutro As String = String.Empty
        Dim Ldbl_Vl_Total_Comprimento As Double = 0
        Dim Ldbl_Vl_Comprimento_Fase As Double = 0
        Dim Ldbl_Vl_Total_Kg_Fase As Double = 0
        Dim Ldbl_Vl_Total_Kg_Neutro As Double = 0

        Me.Dwg_Valida_Total_Instalar.Rows.Clear()
        ' Clear can leave only the placeholder row. Setting RowCount to 1 keeps exactly that row,
        ' so the first Add call's Rows.Count > 1 test sees no data rows and inserts.
        If Me.Dwg_Valida_Total_Instalar.Rows.Count > 0 Then
            Me.Dwg_Valida_Total_Instalar.RowCount = 1
        End If


        'Trata os Valores sobre Materias
        Ldbl_Id_Almox_Fase = CDbl(IIf(IsNumeric(Me.Txt_Id_Material_Almox_Fase.Text), Me.Txt_Id_Material_Almox_Fase.Text, 0))
        Lstr_Description_Almox_Fase = Me.Txt_Ds_Material_Almox_Fase.Text
        Ldbl_Vl_Total_Comprimento = CDbl(IIf(IsNumeric(Me.Txt_Vl_Total_Comprimento.Text), Me.Txt_Vl_Total_Comprimento.Text, 0))
        Ldbl_Vl_Comprimento_Fase = CDbl(IIf(IsNumeric(Me.Txt_Vl_Comprimento.Text), Me.Txt_Vl_Comprimento.Text, 0))
        Ldbl_Vl_Total_Kg_Fase = CDbl(IIf(IsNumeric(Me.Txt_Vl_Total_Kg_Fase.Text), Me.Txt_Vl_Total_Kg_Fase.Text, 0))
        Ldbl_Vl_Total_Kg_Neutro = CDbl(IIf(IsNumeric(Me.Txt_Vl_Total_Kg_Neutro.Text), Me.Txt_Vl_Total_Kg_Neutro.Text, 0))

        'Trata os Valores sobre Materias
        Ldbl_Id_Almox_Neutro = CDbl(IIf(IsNumeric(Me.Txt_Id_Material_Almox_Neutro.Text), Me.Txt_Id_Material_Almox_Neutro.Text, 0))
        Lstr_Description_Almox_Neutro = Me.Txt_Ds_Material_Almox_Neutro.Text

        ' Phase only gives one row with the total length and the phase kg. Neutral only gives one
        ' row with the total length and the neutral kg.
        If Ldbl_Id_Almox_Fase > 0 Then
            Add_Dwg_Valida_Total_Instalar(Ldbl_Id_Almox_Fase, Lstr_Description_Almox_Fase, Ldbl_Vl_Total_Comprimento, Ldbl_Vl_Total_Kg_Fase)
            If Ldbl_Id_Almox_Neutro > 0 Then
                ' When phase and neutral share an id, the second call adds 0 length plus the
                ' neutral weight to the phase row. This works because, after the first add,
                ' Rows.Count exceeds 1 and the id is found. Example: id 5 for both, total length
                ' 30, phase kg 12 and neutral kg 4 give one row with 30 and 16.
                If Ldbl_Id_Almox_Neutro = Ldbl_Id_Almox_Fase Then
                    Add_Dwg_Valida_Total_Instalar(Ldbl_Id_Almox_Fase, Lstr_Description_Almox_Fase, 0, Ldbl_Vl_Total_Kg_Neutro)
                Else
                    ' A distinct neutral material takes its length from Txt_Vl_Comprimento rather
                    ' than the total length, so it becomes a second row.
                    Add_Dwg_Valida_Total_Instalar(Ldbl_Id_Almox_Neutro, Lstr_Description_Almox_Neutro, Ldbl_Vl_Comprimento_Fase, Ldbl_Vl_Total_Kg_Neutro)
                End If
            End If
        Else
            If Ldbl_Id_Almox_Neutro > 0 Then
                Add_Dwg_Valida_Total_Instalar(Ldbl_Id_Almox_Neutro, Lstr_Description_Almox_Neutro, Ldbl_Vl_Total_Comprimento, Ldbl_Vl_Total_Kg_Neutro)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Mirror of Totalizes_Report for the install grid. Totalize_Install must have built the rows
    ''' first, since ids missing from Dwg_Valida_Total_Instalar are dropped by
    ''' Upd_Dwg_Valida_Total_Instalar. Zeroing first keeps repeated calls from double-counting.
    ''' Unlike the report version, no flag is set.
    ''' </summary>
    Private Sub Totalizes_Out()
        Dim ldbl_Id As Double = 0
        Dim ldbl_Value_Length As Double = 0
        Dim ldbl_Value_Kilo As Double = 0
        ByZero_Out()
        With Me.Dwg_Ramal_Ligacao_Saida_Dmv
            If .Rows.Count > 0 Then
                For Each lrow As DataGridViewRow In Me.Dwg_Ramal_Ligacao_Saida_Dmv.Rows
                    With lrow
                        ' Rows without a material id are skipped. A non-numeric id is read as 0
                        ' and then skipped by the id > 0 test.
                        If Not (IsNothing(.Cells("id_material").Value)) Then
                            ldbl_Id = CDbl(IIf(IsNumeric(.Cells("id_material").Value), .Cells("id_material").Value, 0))
                            ldbl_Value_Length = CDbl(IIf(IsNumeric(.Cells("vl_total_comprimento").Value), .Cells("vl_total_comprimento").Value, 0))
                            ldbl_Value_Kilo = CDbl(IIf(IsNumeric(.Cells("vl_total_kg").Value), .Cells("vl_total_kg").Value, 0))
                            If ldbl_Id > 0 Then
                                Upd_Dwg_Valida_Total_Instalar(ldbl_Id, ldbl_Value_Length, ldbl_Value_Kilo)
                            End If
                        End If
                    End With
                Next lrow
            End If
        End With
        ' Called only after every output row has been accumulated into the requisition columns.
        Valid_Out()
    End Sub


    ''' <summary>
    ''' Resets the requisition and difference columns only. The planned install values stay, so
    ''' Upd_Dwg_Valida_Total_Instalar can subtract them again.
    ''' </summary>
    Private Sub ByZero_Out()
        With Me.Dwg_Valida_Total_Instalar
            If .Rows.Count > 0 Then
                For Each lrow As DataGridViewRow In Me.Dwg_Valida_Total_Instalar.Rows
                    If Not (IsNothing(lrow.Cells("id_material").Value)) Then
                        With lrow
                            .Cells("vl_comprimento_requisicao").Value = 0
                            .Cells("vl_kg_requisicao").Value = 0
                            .Cells("vl_comprimento_diferenca").Value = 0
                            .Cells("vl_kg_diferenca").Value = 0
                        End With
                    End If
                Next lrow
            End If
            .Update()
        End With
    End Sub

    ''' <summary>
    ''' Same accumulate-or-insert logic as Add_Dwg_Valida_Total_Retirar, working on the install
    ''' columns. It relies in the same way on NewRowIndex - 1 being the row just added, and on
    ''' Rows.Count &gt; 1 meaning a data row exists.
    ''' </summary>
    Private Sub Add_Dwg_Valida_Total_Instalar(ByVal Id As Double, ByVal Description As String, ByVal Value_Length As Double, ByVal Value_Kilo As Double)
        With Me.Dwg_Valida_Total_Instalar
            If .Rows.Count > 1 Then
                Dim lbln_Found As Boolean = False
                For Each lrow As DataGridViewRow In Me.Dwg_Valida_Total_Instalar.Rows
                    If Not IsNothing(lrow.Cells("id_material").Value) Then
                        If lrow.Cells("id_material").Value = Id Then
                            'Acumula
                            With lrow
                                .Cells("vl_comprimento_instalar").Value = Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_instalar").Value), .Cells("vl_comprimento_instalar").Value, 0)), 2) + Math.Round(Value_Length, 2)
                                .Cells("vl_kg_instalar").Value = CDbl(IIf(IsNumeric(.Cells("vl_kg_instalar").Value), .Cells("vl_kg_instalar").Value, 0)) + Value_Kilo
                            End With
                            lbln_Found = True
                            Exit For
                        End If
                    End If
                Next lrow
                If Not lbln_Found Then
                    'Adiciona
                    Me.Dwg_Valida_Total_Instalar.Rows.Add(New String() {"0"})
                    Me.Dwg_Valida_Total_Instalar.Rows(Me.Dwg_Valida_Total_Instalar.NewRowIndex - 1).Cells("id_material").Value = Id
                    Me.Dwg_Valida_Total_Instalar.Rows(Me.Dwg_Valida_Total_Instalar.NewRowIndex - 1).Cells("ds_material").Value = Description
                    Me.Dwg_Valida_Total_Instalar.Rows(Me.Dwg_Valida_Total_Instalar.NewRowIndex - 1).Cells("vl_comprimento_instalar").Value = Math.Round(Value_Length, 2)
                    Me.Dwg_Valida_Total_Instalar.Rows(Me.Dwg_Valida_Total_Instalar.NewRowIndex - 1).Cells("vl_kg_instalar").Value = Value_Kilo
                End If
            Else
                'Adiciona
                Me.Dwg_Valida_Total_Instalar.Rows.Add(New String() {"0"})
                Me.Dwg_Valida_Total_Instalar.Rows(Me.Dwg_Valida_Total_Instalar.NewRowIndex - 1).Cells("id_material").Value = Id
                Me.Dwg_Valida_Total_Instalar.Rows(Me.Dwg_Valida_Total_Instalar.NewRowIndex - 1).Cells("ds_material").Value = Description
                Me.Dwg_Valida_Total_Instalar.Rows(Me.Dwg_Valida_Total_Instalar.NewRowIndex - 1).Cells("vl_comprimento_instalar").Value = Math.Round(Value_Length, 2)
                Me.Dwg_Valida_Total_Instalar.Rows(Me.Dwg_Valida_Total_Instalar.NewRowIndex - 1).Cells("vl_kg_instalar").Value = Value_Kilo
            End If
            .Update()
        End With
    End Sub

    ''' <summary>
    ''' Adds output values to the requisition columns of every matching row, then sets difference =
    ''' requisition - planned install. A positive value means more was output than planned. Example:
    ''' with a planned length of 30.00 and output rows of 12.5 and 18.2, requisition ends at 30.70
    ''' and the difference at 0.70.
    ''' </summary>
    Private Sub Upd_Dwg_Valida_Total_Instalar(ByVal Id As Double, ByVal Value_Length As Double, ByVal Value_Kilo As Double)
        'identifica item a se atualizar
        With Me.Dwg_Valida_Total_Instalar
            If .Rows.Count > 0 Then
                For Each lrow As DataGridViewRow In Me.Dwg_Valida_Total_Instalar.Rows
                    If Not (IsNothing(lrow.Cells("id_material").Value)) Then
                        If lrow.Cells("id_material").Value = Id Then
                            'Atualiza
                            With lrow
                                .Cells("vl_comprimento_requisicao").Value = Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_requisicao").Value), .Cells("vl_comprimento_requisicao").Value, 0)), 2) + Math.Round(Value_Length, 2)
                                .Cells("vl_kg_requisicao").Value = CDbl(IIf(IsNumeric(.Cells("vl_kg_requisicao").Value), .Cells("vl_kg_requisicao").Value, 0)) + Value_Kilo
                                ' Uses the requisition value written on the line above, so each
                                ' call leaves the difference consistent with the running total.
                                .Cells("vl_comprimento_diferenca").Value = Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_requisicao").Value), .Cells("vl_comprimento_requisicao").Value, 0)), 2) - Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_instalar").Value), .Cells("vl_comprimento_instalar").Value, 0)), 2)
                                .Cells("vl_kg_diferenca").Value = CDbl(IIf(IsNumeric(.Cells("vl_kg_requisicao").Value), .Cells("vl_kg_requisicao").Value, 0)) - CDbl(IIf(IsNumeric(.Cells("vl_kg_instalar").Value), .Cells("vl_kg_instalar").Value, 0))
                            End With
                        End If
                    End If
                Next lrow
            End If
            ' Repaints the grid after the accumulated values change.
            .Update()
        End With
    End Sub


End Class
