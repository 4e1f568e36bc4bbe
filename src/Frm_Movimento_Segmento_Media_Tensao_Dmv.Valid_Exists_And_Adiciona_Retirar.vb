' Records medium-voltage segment movements on a form, covering segments being retired. Small
' helpers pass the asset, region and warehouse ids typed on the form to shared routines. Two kinds
' of duplicate check look in the project table in the database and in the form's grids. The retire
' button's handler runs its checks in a fixed order. Only when all pass does it append a new row
' to the retire grid, recompute the retired totals, clear the entry group and reset the retirement
' date picker for the next entry.
Option Explicit On

Imports Falcon_Dic
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Business_Rules

Partial Public Class Frm_Movimento_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs two independent lookups, so both, either or neither may fire. The new region is paired
    ''' with the installation date and "ODI", and the old region with the retirement date and "ODD".
    ''' </summary>
    Private Sub Search_Patrimony_Region()

        ' Text that is not numeric becomes 0 and fails the > 0 test, so the direct CDbl/CLng
        ' conversions of the text below only run on values that passed IsNumeric.
        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 AndAlso
            CDbl(IIf(IsNumeric(Txt_Id_Regiao_New.Text), Txt_Id_Regiao_New.Text, 0)) > 0 Then

            Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text),
            CLng(Txt_Id_Regiao_New.Text),
            Dtp_Dt_Instalacao.Value, "ODI", "New")
        End If

        ' Checked separately from the new-region block, so filling both regions calls
        ' Set_Pat_Det_Movement twice.
        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 AndAlso
             CDbl(IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0)) > 0 Then

            Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text),
            CLng(Txt_Id_Regiao_Old.Text),
            Dtp_Dt_Retirada.Value, "ODD", "Old")

        End If

    End Sub
    ''' <summary>
    ''' Each id goes through as the raw text when it is numeric, otherwise as 0. Other_Report is
    ''' forwarded unchanged and the last two arguments are always empty strings.
    ''' </summary>
    Private Sub Search_Report_Warehouse(Optional ByVal Other_Report As Boolean = False)

        Set_Dmv_Laudo_Almoxarifado(Me,
            IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0),
            IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0), Other_Report, "", "")
    End Sub
    ''' <summary>
    ''' Same normalising as the report search, applied to four ids. Any non-numeric box reaches
    ''' Set_Dmv_Requisicao_Almoxarifado as 0.
    ''' </summary>
    Private Sub Search_Requisition_Warehouse(Optional ByVal Other_Requisition As Boolean = False)

        Set_Dmv_Requisicao_Almoxarifado(Me,
            IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0),
            IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0),
            IIf(IsNumeric(Txt_Id_Os_Comercial.Text), Txt_Id_Os_Comercial.Text, 0),
            IIf(IsNumeric(Txt_Id_Sub_Os_Comercial.Text), Txt_Id_Sub_Os_Comercial.Text, 0), Other_Requisition, "")
    End Sub

    ''' <summary>
    ''' Builds a filter limited to the current project and returns Valid_Registry_Table's answer for
    ''' it. For example, Id_Project 7 and Id 42 give "`id_prj` = 7 AND &lt;segment column&gt; = 42".
    ''' </summary>
    Private Function Valid_Exists_Id_Segment_Medium_Voltage_Voltage_Prj(ByVal Id As Double) As Boolean
        Return Valid_Registry_Table(Clas_Objetos.CO_Column_Id_Segmento_Media_Tensao, Clas_Objetos.CO_Table_Prj_Segmento_Media_Tensao, _
            "`id_prj` = " & icls_Parameters_Forms.Id_Project & " AND " & _
            Clas_Objetos.CO_Column_Id_Segmento_Media_Tensao & " = " & Id, _
            Integracao.BD_Falcon)
    End Function
    ''' <summary>
    ''' Linear scan that stops at the first row whose segment cell equals Id, so an empty grid
    ''' returns False. The column constant is stripped of backticks because it is written as a
    ''' quoted SQL identifier, as used in the filter above, while the grid column name has none.
    ''' </summary>
    Private Function Valid_Exists_Id_Segment_Medium_Voltage_DataGridView(ByRef DataGridView_Owner As DataGridView, ByVal Id As Double) As Boolean
        Valid_Exists_Id_Segment_Medium_Voltage_DataGridView = False
        For Each Lin As DataGridViewRow In DataGridView_Owner.Rows
            If Lin.Cells(Clas_Objetos.CO_Column_Id_Segmento_Media_Tensao.Replace("`", "")).Value = Id Then
                Valid_Exists_Id_Segment_Medium_Voltage_DataGridView = True
                Exit For
            End If
        Next
    End Function
    ''' <summary>
    ''' Scans the report grid's id_laudo_almox column and returns True on the first match, or False
    ''' when no row matches.
    ''' </summary>
    Private Function Valid_Exists_Id_Report_Warehouse_DataGridView(ByVal Id As Double) As Boolean
        Valid_Exists_Id_Report_Warehouse_DataGridView = False
        For Each Lin As DataGridViewRow In Dwg_Segmento_Media_Tensao_Laudo_Dmv.Rows
            If Lin.Cells("id_laudo_almox").Value = Id Then
                Valid_Exists_Id_Report_Warehouse_DataGridView = True
                Exit For
            End If
        Next
    End Function
    ''' <summary>
    ''' Scans the same grid as the report check but compares the id_saida_almox column instead.
    ''' </summary>
    Private Function Valid_Exists_Id_Requisition_Warehouse_DataGridView(ByVal Id As Double) As Boolean
        Valid_Exists_Id_Requisition_Warehouse_DataGridView = False
        For Each Lin As DataGridViewRow In Dwg_Segmento_Media_Tensao_Laudo_Dmv.Rows
            If Lin.Cells("id_saida_almox").Value = Id Then
                Valid_Exists_Id_Requisition_Warehouse_DataGridView = True
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' Checks run in this order: required fields, old segment id present, old asset detail present,
    ''' not already in the project, not already in the retire grid. Only when all pass is a row
    ''' added.
    ''' </summary>
    Private Sub Btn_Adiciona_Segmento_Media_Tensao_Retirar_Click(sender As Object, e As EventArgs) Handles Btn_Adiciona_Segmento_Media_Tensao_Retirar.Click

        ' A blank result means every required field is filled. Otherwise the returned text is
        ' shown as the message in the final Else.
        Dim Warning_Field As String = Valid_Fields_Required_DataGridView()
        If Warning_Field.Trim.Length = 0 Then

            If CDbl(IIf(IsNumeric(Txt_Id_Segmento_Media_Tensao_Old.Text), Txt_Id_Segmento_Media_Tensao_Old.Text, 0)) > 0 Then

                ' A positive segment id but no positive old asset-detail id is reported to the
                ' user as a perimeter mismatch, not as a missing field.
                If CDbl(IIf(IsNumeric(Txt_Id_Pat_Det_Old.Text), Txt_Id_Pat_Det_Old.Text, 0)) > 0 Then

                    ' The database check comes before the grid check, so a segment already saved
                    ' in the project gives the project message even if it is also in the grid.
                    If Not Valid_Exists_Id_Segment_Medium_Voltage_Voltage_Prj(CDbl(Txt_Id_Segmento_Media_Tensao_Old.Text)) Then

                        If Not Valid_Exists_Id_Segment_Medium_Voltage_DataGridView(Dwg_Segmento_Media_Tensao_Retirar,
                            CDbl(Txt_Id_Segmento_Media_Tensao_Old.Text)) Then

                            With Dwg_Segmento_Media_Tensao_Retirar

                                ' The row is added with "0" in its first cell. NewRowIndex - 1
                                ' then addresses it because the placeholder row for user entry
                                ' stays last, so this relies on the grid allowing user-added rows.
                                .Rows.Add(New String() {"0"})
                                ' Id 0 marks the row as not yet saved.
                                .Rows(.NewRowIndex - 1).Cells("id").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("id_segmento_media_tensao").Value = Txt_Id_Segmento_Media_Tensao_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("dt_movimento").Value = Dtp_Dt_Retirada.Value
                                ' Type 3 when the deactivate box is checked, 2 otherwise. The same
                                ' expression feeds the two lookups below, so the abbreviation and
                                ' description always match the id stored here.
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_eq_movimento").Value = If(Chk_Desativa.Checked, 3, 2)
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_eq_movimento").Value = Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Tipo_Eq_Movimento,
                                                    "`id` = " & If(Chk_Desativa.Checked, 3, 2), "", Integracao.BD_Falcon, False, False)

                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_eq_movimento").Value = Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Tipo_Eq_Movimento,
                                                    "`id` = " & If(Chk_Desativa.Checked, 3, 2), "", Integracao.BD_Falcon, False, False)

                                ' The movement reason, point, classification and cause values are
                                ' copied as the text currently shown, not looked up again.
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_motivo_movimento").Value = Txt_Id_Tipo_Motivo_Movimento.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_motivo_movimento").Value = Txt_Sg_Tipo_Motivo_Movimento.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_motivo_movimento").Value = Txt_Ds_Tipo_Motivo_Movimento.Text

                                .Rows(.NewRowIndex - 1).Cells("id_tipo_pnt_movimento").Value = Txt_Id_Tipo_Pnt_Movimento.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_pnt_movimento").Value = Txt_Sg_Tipo_Pnt_Movimento.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_pnt_movimento").Value = Txt_Ds_Tipo_Pnt_Movimento.Text
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_pnt_mov_clas").Value = Txt_Id_Tipo_Pnt_Mov_Clas.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_pnt_mov_clas").Value = Txt_Sg_Tipo_Pnt_Mov_Clas.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_pnt_mov_clas").Value = Txt_Ds_Tipo_Pnt_Mov_Clas.Text
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_pnt_causas").Value = Txt_Id_Tipo_Pnt_Causas.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_pnt_causas").Value = Txt_Sg_Tipo_Pnt_Causas.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_pnt_causas").Value = Txt_Ds_Tipo_Pnt_Causas.Text
                                .Rows(.NewRowIndex - 1).Cells("observacao").Value = Txt_Observacao.Text

                                ' Ties the row to the service order sequence and the commercial
                                ' order and sub-order typed on the form.
                                .Rows(.NewRowIndex - 1).Cells("id_seq_fatd").Value = Txt_Sequencia_Os.Text
                                .Rows(.NewRowIndex - 1).Cells("id_os_fatd").Value = Txt_Id_Os_Comercial.Text
                                .Rows(.NewRowIndex - 1).Cells("id_sub_os_fatd").Value = Txt_Id_Sub_Os_Comercial.Text

                                .Rows(.NewRowIndex - 1).Cells("id_pat").Value = Txt_Id_Pat.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_pat").Value = Txt_Ds_Pat.Text
                                ' The old-side asset detail, model, order and sub-order are
                                ' stored, matching the retire direction of this grid.
                                .Rows(.NewRowIndex - 1).Cells("id_pat_det").Value = Txt_Id_Pat_Det_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("modelo").Value = Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("ordem").Value = Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("sub_ordem").Value = Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text
                                ' When the parameters object is Nothing, the three project cells
                                ' are left unset. When Id_Project is 0 or less, they get 0 and
                                ' empty strings.
                                If Not IsNothing(icls_Parameters_Forms) Then

                                    If icls_Parameters_Forms.Id_Project > 0 Then
                                        'Project
                                        .Rows(.NewRowIndex - 1).Cells("id_prj").Value = icls_Parameters_Forms.Id_Project
                                        ' IIf turns a Nothing abbreviation or description into an
                                        ' empty string so the cell never holds Nothing.
                                        .Rows(.NewRowIndex - 1).Cells("sg_prj").Value = IIf(IsNothing(icls_Parameters_Forms.Sg_Project), "", icls_Parameters_Forms.Sg_Project)
                                        .Rows(.NewRowIndex - 1).Cells("ds_prj").Value = IIf(IsNothing(icls_Parameters_Forms.Ds_Project), "", icls_Parameters_Forms.Ds_Project)
                                    Else
                                        .Rows(.NewRowIndex - 1).Cells("id_prj").Value = 0
                                        .Rows(.NewRowIndex - 1).Cells("sg_prj").Value = ""
                                        .Rows(.NewRowIndex - 1).Cells("ds_prj").Value = ""
                                    End If
                                End If
                                .Rows(.NewRowIndex - 1).Cells("id_regiao").Value = Txt_Id_Regiao_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_regiao").Value = Txt_Sg_Regiao_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_regiao").Value = Txt_Ds_Regiao_Old.Text
                                ' Situation is the inclusion constant, and its abbreviation and
                                ' description are read from the situation table with that same id.
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_situacao_dmv").Value = Id_Type_Movement_Situation_Include 'Inclusao
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_situacao_dmv").Value =
                                    Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Tipo_Situacao_Dmv, "`id` = " & Id_Type_Movement_Situation_Include, "", Integracao.BD_Falcon, False, False)
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_situacao_dmv").Value =
                                    Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Tipo_Situacao_Dmv, "`id` = " & Id_Type_Movement_Situation_Include, "", Integracao.BD_Falcon, False, False)
                                ' Parent id 0 means the row is not attached to another row.
                                .Rows(.NewRowIndex - 1).Cells("id_parent").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("sg_segmento_media_tensao").Value = Txt_Sg_Segmento_Media_Tensao_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_segmento_media_tensao").Value = Txt_Ds_Segmento_Media_Tensao_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("id_situacao_segmento_media_tensao").Value = Txt_Id_Situacao_Segmento_Media_Tensao_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_situacao_segmento_media_tensao").Value = Txt_Sg_Situacao_Segmento_Media_Tensao_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_situacao_segmento_media_tensao").Value = Txt_Ds_Situacao_Segmento_Media_Tensao_Old.Text
                                ' Any date not after 01/01/1900, or text that is not a date, is
                                ' stored as "01/01/1900". For example, an empty box and
                                ' "01/01/1900" both give "01/01/1900", while a later valid date
                                ' keeps its original text.
                                If IsDate(Txt_Dt_Instalacao_Old.Text) Then
                                    .Rows(.NewRowIndex - 1).Cells("dt_instalacao").Value = IIf(CDate(Txt_Dt_Instalacao_Old.Text).Date > CDate("01/01/1900"), Txt_Dt_Instalacao_Old.Text, "01/01/1900")
                                Else
                                    .Rows(.NewRowIndex - 1).Cells("dt_instalacao").Value = "01/01/1900"
                                End If
                                ' Same rule as the installation date, applied to the old
                                ' retirement date.
                                If IsDate(Txt_Dt_Retirado_Old.Text) Then
                                    .Rows(.NewRowIndex - 1).Cells("dt_retirado").Value = IIf(CDate(Txt_Dt_Retirado_Old.Text).Date > CDate("01/01/1900"), Txt_Dt_Retirado_Old.Text, "01/01/1900")
                                Else
                                    .Rows(.NewRowIndex - 1).Cells("dt_retirado").Value = "01/01/1900"
                                End If
                                .Rows(.NewRowIndex - 1).Cells("validacao").Value = Txt_Analise_Laudo.Text
                                ' The report id starts at 0 and the extra length is 0, so the
                                ' stored total length is taken as shown in its text box.
                                .Rows(.NewRowIndex - 1).Cells("id_laudo").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("id_material_almox_fase").Value = Txt_Id_Material_Almox_Fase_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_material_almox_fase").Value = Txt_Ds_Material_Almox_Fase_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("id_material_almox_neutro").Value = Txt_Id_Material_Almox_Neutro_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_material_almox_neutro").Value = Txt_Ds_Material_Almox_Neutro_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("id_segmento_condutor").Value = Txt_Id_Segmento_Condutor_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_segmento_condutor").Value = Txt_Sg_Segmento_Condutor_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_segmento_condutor").Value = Txt_Ds_Segmento_Condutor_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("vl_comprimento").Value = Txt_Vl_Comprimento_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("vl_comprimento_extra").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("vl_total_comprimento").Value = Txt_Vl_Total_Comprimento_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("vl_total_kg_fase").Value = Txt_Vl_Total_Kg_Fase_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("vl_total_kg_neutro").Value = Txt_Vl_Total_Kg_Neutro_Old.Text
                                ' Stores 1 or 0 from the same checkbox that chose movement type 3
                                ' or 2 above.
                                .Rows(.NewRowIndex - 1).Cells("desativa").Value = IIf(Chk_Desativa.Checked, 1, 0)
                                .Update()
                            End With

                            ' Totals are recomputed only after the row is complete. The entry
                            ' group is then cleared for the next segment.
                            Totalizes_Retired()
                            Form_Clear(Gbx_Segmento_Media_Tensao_Retirar)

                            ' A year before 1951 counts as an unset date. If both stored dates are
                            ' unset, the current picker value is saved as the conclusion date so
                            ' later entries reuse it. Otherwise the picker is reset to the
                            ' movement date, or failing that the conclusion date.
                            If idte_moviment.Year < 1951 Then
                                If idte_os_conclusion.Year < 1951 Then
                                    idte_os_conclusion = Dtp_Dt_Retirada.Value
                                Else
                                    Dtp_Dt_Retirada.Value = idte_os_conclusion
                                End If
                            Else
                                Dtp_Dt_Retirada.Value = idte_moviment
                            End If


                            ' Returns focus to the old segment id box so the next segment can be
                            ' typed straight away.
                            Txt_Id_Segmento_Media_Tensao_Old.Focus()

                        Else

                            ' Reached when the segment is already in the retire grid.
                            MessageBox.Show("Este registro já está adicionado na lista abaixo", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

                        End If

                    Else

                        ' Reached when the database already holds this segment for the current
                        ' project.
                        MessageBox.Show("Este registro já está adicionado no projeto", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If

                Else

                    MessageBox.Show("Existe uma incompatibilidade do perímetro no segmento a retirar", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)

                End If

            Else

                ' Reached when the old segment id is empty, not numeric or not above 0.
                MessageBox.Show("Para adicionar, você precisa informar um segmento", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

        Else
            MessageBox.Show(Warning_Field, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

End Class
