' Validates the low-voltage segment typed into the "Old" fields and adds it as one row to the
' removal grid. The checks run in this order: required fields, a positive segment id, a positive
' perimeter-detail id, not already in the project, and not already in the grid. Any failing check
' stops the handler with a message. Once the checks pass, the row's columns are filled from the
' form's text boxes, the movement checkbox, the project parameters held in icls_Parameters_Forms
' and lookups on type tables. Totals are then recalculated, the entry group is cleared and the
' removal date picker is restored from the form-level dates idte_moviment and idte_os_conclusion.
Imports Falcon_Dic
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each exit before the grid insert leaves the grid, the totals and the date fields untouched,
    ''' so a rejected click changes nothing but shows a message.
    ''' </summary>
    Private Sub Btn_Adiciona_Segmento_Baixa_Tensao_Retirar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.Click

        ' The returned text is the message shown to the user, and blank text means the
        ' required-field check passed.
        Dim lstr_Retorno_Msg As String = Valid_Fields_Required_DataGridView()

        ' Trimming makes a message of only spaces count as no message, so it does not block the
        ' add.
        If Not lstr_Retorno_Msg.Trim.Length = 0 Then
            MessageBox.Show(lstr_Retorno_Msg, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Non-numeric or empty text becomes 0 and fails the check, so "abc" or "" shows the
        ' message, while "12" gives 12 > 0 and passes.
        If Not CDbl(IIf(IsNumeric(Txt_Id_Segmento_Baixa_Tensao_Old.Text), Txt_Id_Segmento_Baixa_Tensao_Old.Text, 0)) > 0 Then
            MessageBox.Show("Para adicionar, você precisa informar um segmento", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Same numeric guard for the perimeter detail id, but this failure is flagged with an
        ' exclamation icon rather than the information icon used for input omissions.
        If Not CDbl(IIf(IsNumeric(Txt_Id_Pat_Det_Old.Text), Txt_Id_Pat_Det_Old.Text, 0)) > 0 Then
            MessageBox.Show("Existe uma incompatibilidade do perímetro no segmento a retirar", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If


        ' The check is made against the project using the raw segment id text, so a segment
        ' already recorded there is refused even if the grid below does not show it.
        If Valid_Exists_Id_Segment_Lower_Voltage_Prj(Txt_Id_Segmento_Baixa_Tensao_Old.Text) Then
            MessageBox.Show("Este registro já está adicionado no projeto", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' A segment already in the removal grid falls through to the Else branch at the end of the
        ' handler, which gives its own message instead of adding a second row.
        If Not Valid_Exists_Id_Segment_Lower_Voltage_DataGridView(Dwg_Segmento_Baixa_Tensao_Retirar, Txt_Id_Segmento_Baixa_Tensao_Old.Text) Then
            With Dwg_Segmento_Baixa_Tensao_Retirar
                ' Every later cell write addresses the row at NewRowIndex - 1, which relies on the
                ' grid's new-row placeholder sitting just after the row added here. The movement
                ' type is 3 when Chk_Desativa is checked and 2 otherwise, and its sigla and
                ' descricao are read from the same table with that same id, so the three columns
                ' agree. The desativa column mirrors the same checkbox as 1 or 0.
                .Rows.Add(New String() {0})
                'id,
                .Rows(.NewRowIndex - 1).Cells("id").Value = 0
                'id_segmento_baixa_tensao,
                .Rows(.NewRowIndex - 1).Cells("id_segmento_baixa_tensao").Value = Txt_Id_Segmento_Baixa_Tensao_Old.Text
                'dt_movimento,
                .Rows(.NewRowIndex - 1).Cells("dt_movimento").Value = Dtp_Dt_Retirada.Value
                'id_tipo_eq_movimento,
                .Rows(.NewRowIndex - 1).Cells("id_tipo_eq_movimento").Value = If(Chk_Desativa.Checked, 3, 2)
                'sg_tipo_eq_movimento,
                .Rows(.NewRowIndex - 1).Cells("sg_tipo_eq_movimento").Value = Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Tipo_Eq_Movimento, "`id` = " & If(Chk_Desativa.Checked, 3, 2), "", Clas_Main.Integracao.BD_Falcon, False, False)
                'ds_tipo_eq_movimento,
                .Rows(.NewRowIndex - 1).Cells("ds_tipo_eq_movimento").Value = Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Tipo_Eq_Movimento, "`id` = " & If(Chk_Desativa.Checked, 3, 2), "", Clas_Main.Integracao.BD_Falcon, False, False)
                'id_tipo_motivo_movimento,
                .Rows(.NewRowIndex - 1).Cells("id_tipo_motivo_movimento").Value = Txt_Id_Tipo_Motivo_Movimento.Text
                'sg_tipo_motivo_movimento,
                .Rows(.NewRowIndex - 1).Cells("sg_tipo_motivo_movimento").Value = Txt_Sg_Tipo_Motivo_Movimento.Text
                'ds_tipo_motivo_movimento,
                .Rows(.NewRowIndex - 1).Cells("ds_tipo_motivo_movimento").Value = Txt_Ds_Tipo_Motivo_Movimento.Text
                'id_tipo_pnt_movimento,
                .Rows(.NewRowIndex - 1).Cells("id_tipo_pnt_movimento").Value = Txt_Id_Tipo_Pnt_Movimento.Text
                'sg_tipo_pnt_movimento,
                .Rows(.NewRowIndex - 1).Cells("sg_tipo_pnt_movimento").Value = Txt_Sg_Tipo_Pnt_Movimento.Text
                'ds_tipo_pnt_movimento,
                .Rows(.NewRowIndex - 1).Cells("ds_tipo_pnt_movimento").Value = Txt_Ds_Tipo_Pnt_Movimento.Text
                'id_tipo_pnt_mov_clas,
                .Rows(.NewRowIndex - 1).Cells("id_tipo_pnt_mov_clas").Value = Txt_Id_Tipo_Pnt_Mov_Clas.Text
                'sg_tipo_pnt_mov_clas,
                .Rows(.NewRowIndex - 1).Cells("sg_tipo_pnt_mov_clas").Value = Txt_Sg_Tipo_Pnt_Mov_Clas.Text
                'ds_tipo_pnt_mov_clas,
                .Rows(.NewRowIndex - 1).Cells("ds_tipo_pnt_mov_clas").Value = Txt_Ds_Tipo_Pnt_Mov_Clas.Text
                'id_tipo_pnt_causas,
                .Rows(.NewRowIndex - 1).Cells("id_tipo_pnt_causas").Value = Txt_Id_Tipo_Pnt_Causas.Text
                'sg_tipo_pnt_causas,
                .Rows(.NewRowIndex - 1).Cells("sg_tipo_pnt_causas").Value = Txt_Sg_Tipo_Pnt_Causas.Text
                'ds_tipo_pnt_causas,
                .Rows(.NewRowIndex - 1).Cells("ds_tipo_pnt_causas").Value = Txt_Ds_Tipo_Pnt_Causas.Text
                'observacao,
                .Rows(.NewRowIndex - 1).Cells("observacao").Value = Txt_Observacao.Text
                'id_seq_fatd,
                .Rows(.NewRowIndex - 1).Cells("id_seq_fatd").Value = Txt_Sequencia_Os.Text
                'id_os_fatd,
                .Rows(.NewRowIndex - 1).Cells("id_os_fatd").Value = Txt_Id_Os_Comercial.Text
                'id_sub_os_fatd,
                .Rows(.NewRowIndex - 1).Cells("id_sub_os_fatd").Value = Txt_Id_Sub_Os_Comercial.Text
                'id_pat,
                .Rows(.NewRowIndex - 1).Cells("id_pat").Value = Txt_Id_Pat.Text
                'ds_pat,
                .Rows(.NewRowIndex - 1).Cells("ds_pat").Value = Txt_Ds_Pat.Text
                'id_pat_det,
                .Rows(.NewRowIndex - 1).Cells("id_pat_det").Value = Txt_Id_Pat_Det_Old.Text
                'modelo,
                .Rows(.NewRowIndex - 1).Cells("modelo").Value = Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text
                'ordem,
                .Rows(.NewRowIndex - 1).Cells("ordem").Value = Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text
                'sub_ordem,
                .Rows(.NewRowIndex - 1).Cells("sub_ordem").Value = Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text
                'id_prj,
                'sg_prj,
                'ds_prj,
                If Not IsNothing(icls_Parameters_Forms) Then
                    ' When icls_Parameters_Forms is Nothing, none of the three project columns is
                    ' written and they keep whatever the new row starts with.
                    If icls_Parameters_Forms.Id_Project > 0 Then
                        .Rows(.NewRowIndex - 1).Cells("id_prj").Value = icls_Parameters_Forms.Id_Project
                        ' IsNothing swaps a missing sigla or description for an empty string, so
                        ' the cell never holds Nothing when a project id is present.
                        .Rows(.NewRowIndex - 1).Cells("sg_prj").Value = IIf(IsNothing(icls_Parameters_Forms.Sg_Project), "", icls_Parameters_Forms.Sg_Project)
                        .Rows(.NewRowIndex - 1).Cells("ds_prj").Value = IIf(IsNothing(icls_Parameters_Forms.Ds_Project), "", icls_Parameters_Forms.Ds_Project)
                    Else
                        ' With no positive project id, the row gets explicit neutral values: zero
                        ' for the id and empty strings for the sigla and description.
                        .Rows(.NewRowIndex - 1).Cells("id_prj").Value = 0
                        .Rows(.NewRowIndex - 1).Cells("sg_prj").Value = ""
                        .Rows(.NewRowIndex - 1).Cells("ds_prj").Value = ""
                    End If
                End If

                'id_regiao,
                .Rows(.NewRowIndex - 1).Cells("id_regiao").Value = Txt_Id_Regiao_Old.Text
                'sg_regiao,
                .Rows(.NewRowIndex - 1).Cells("sg_regiao").Value = Txt_Sg_Regiao_Old.Text
                'ds_regiao,
                .Rows(.NewRowIndex - 1).Cells("ds_regiao").Value = Txt_Ds_Regiao_Old.Text
                'id_tipo_situacao_dmv,
                .Rows(.NewRowIndex - 1).Cells("id_tipo_situacao_dmv").Value = Id_Type_Movement_Situation_Include
                'sg_tipo_situacao_dmv,
                .Rows(.NewRowIndex - 1).Cells("sg_tipo_situacao_dmv").Value = Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Tipo_Situacao_Dmv, "`id` = " & Id_Type_Movement_Situation_Include, "", Clas_Main.Integracao.BD_Falcon, False, False)
                'ds_tipo_situacao_dmv,
                .Rows(.NewRowIndex - 1).Cells("ds_tipo_situacao_dmv").Value = Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Tipo_Situacao_Dmv, "`id` = " & Id_Type_Movement_Situation_Include, "", Clas_Main.Integracao.BD_Falcon, False, False)
                'id_parent,
                .Rows(.NewRowIndex - 1).Cells("id_parent").Value = 0
                'sg_segmento_baixa_tensao,
                .Rows(.NewRowIndex - 1).Cells("sg_segmento_baixa_tensao").Value = Txt_Sg_Segmento_Baixa_Tensao_Old.Text
                'ds_segmento_baixa_tensao,
                .Rows(.NewRowIndex - 1).Cells("ds_segmento_baixa_tensao").Value = Txt_Ds_Segmento_Baixa_Tensao_Old.Text
                'id_situacao_segmento_baixa_tensao,
                .Rows(.NewRowIndex - 1).Cells("id_situacao_segmento_baixa_tensao").Value = Txt_Id_Situacao_Segmento_Baixa_Tensao_Old.Text
                'sg_situacao_segmento_baixa_tensao,
                .Rows(.NewRowIndex - 1).Cells("sg_situacao_segmento_baixa_tensao").Value = Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old.Text
                'ds_situacao_segmento_baixa_tensao,
                .Rows(.NewRowIndex - 1).Cells("ds_situacao_segmento_baixa_tensao").Value = Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old.Text
                'dt_instalacao,
                If IsDate(Txt_Dt_Instalacao_Old.Text) Then
                    ' The install date text is kept only when it parses and its date falls after
                    ' 01/01/1900. An unparsable text and a date on or before that day both store
                    ' the literal "01/01/1900". Because day and month are both 01, that literal
                    ' reads the same under either day-month ordering.
                    .Rows(.NewRowIndex - 1).Cells("dt_instalacao").Value = IIf(CDate(Txt_Dt_Instalacao_Old.Text).Date > CDate("01/01/1900"), Txt_Dt_Instalacao_Old.Text, "01/01/1900")
                Else
                    .Rows(.NewRowIndex - 1).Cells("dt_instalacao").Value = "01/01/1900"
                End If

                'dt_retirado,
                If IsDate(Txt_Dt_Retirado_Old.Text) Then
                    ' Same rule for the removal date: only a parsable date later than 01/01/1900
                    ' is kept as typed, and anything else becomes "01/01/1900".
                    .Rows(.NewRowIndex - 1).Cells("dt_retirado").Value = IIf(CDate(Txt_Dt_Retirado_Old.Text).Date > CDate("01/01/1900"), Txt_Dt_Retirado_Old.Text, "01/01/1900")
                Else
                    .Rows(.NewRowIndex - 1).Cells("dt_retirado").Value = "01/01/1900"
                End If

                'validacao,
                .Rows(.NewRowIndex - 1).Cells("validacao").Value = Txt_Analise_Laudo.Text
                'id_laudo,
                .Rows(.NewRowIndex - 1).Cells("id_laudo").Value = 0
                'id_material_almox_fase,
                .Rows(.NewRowIndex - 1).Cells("id_material_almox_fase").Value = Txt_Id_Material_Almox_Fase_Old.Text
                'ds_material_almox_fase,
                .Rows(.NewRowIndex - 1).Cells("ds_material_almox_fase").Value = Txt_Ds_Material_Almox_Fase_Old.Text
                'id_material_almox_neutro,
                .Rows(.NewRowIndex - 1).Cells("id_material_almox_neutro").Value = Txt_Id_Material_Almox_Neutro_Old.Text
                'ds_material_almox_neutro,
                .Rows(.NewRowIndex - 1).Cells("ds_material_almox_neutro").Value = Txt_Ds_Material_Almox_Neutro_Old.Text
                'id_segmento_condutor,
                .Rows(.NewRowIndex - 1).Cells("id_segmento_condutor").Value = Txt_Id_Segmento_Condutor_Old.Text
                'sg_segmento_condutor,
                .Rows(.NewRowIndex - 1).Cells("sg_segmento_condutor").Value = Txt_Sg_Segmento_Condutor_Old.Text
                'ds_segmento_condutor,
                .Rows(.NewRowIndex - 1).Cells("ds_segmento_condutor").Value = Txt_Ds_Segmento_Condutor_Old.Text
                'vl_comprimento,
                .Rows(.NewRowIndex - 1).Cells("vl_comprimento").Value = Txt_Vl_Comprimento_Old.Text
                'vl_comprimento_extra,
                .Rows(.NewRowIndex - 1).Cells("vl_comprimento_extra").Value = 0
                'vl_total_comprimento,
                .Rows(.NewRowIndex - 1).Cells("vl_total_comprimento").Value = Txt_Vl_Total_Comprimento_Old.Text
                'vl_total_kg_fase,
                .Rows(.NewRowIndex - 1).Cells("vl_total_kg_fase").Value = Txt_Vl_Total_Kg_Fase_Old.Text
                'vl_total_kg_neutro,
                .Rows(.NewRowIndex - 1).Cells("vl_total_kg_neutro").Value = Txt_Vl_Total_Kg_Neutro_Old.Text
                'desativa
                .Rows(.NewRowIndex - 1).Cells("desativa").Value = IIf(Chk_Desativa.Checked, 1, 0)

                ' Repaints the grid once every cell of the new row has been set.
                .Update()
            End With

            ' Called after the row is in the grid, so the recalculated removal totals include the
            ' segment just added.
            Totalizes_Retired()

            ' Runs on the removal entry group before the date logic below, so the date picker ends
            ' with the value assigned afterwards rather than whatever the clear left.
            Form_Clear(Gbx_Segmento_Baixa_Tensao_Retirar)

            ' A year below 1951 is treated as an unset date. If idte_moviment has year 1900, the
            ' OS conclusion date is tried next; if idte_moviment holds a real year, the picker
            ' simply takes that date.
            If idte_moviment.Year < 1951 Then

                If idte_os_conclusion.Year < 1951 Then
                    ' When both form-level dates are unset, the picker's current value is stored
                    ' into idte_os_conclusion. Later additions then find a set OS conclusion date
                    ' and reuse it.
                    idte_os_conclusion = Dtp_Dt_Retirada.Value
                Else
                    ' A set OS conclusion date overrides the picker, so each removal added in this
                    ' state gets the same date.
                    Dtp_Dt_Retirada.Value = idte_os_conclusion
                End If

            Else
                ' A set movement date takes priority over the OS conclusion date and is put back
                ' into the picker for the next entry.
                Dtp_Dt_Retirada.Value = idte_moviment

            End If

            ' Returns the cursor to the segment id field, ready for the next segment to be typed.
            Txt_Id_Segmento_Baixa_Tensao_Old.Focus()
        Else
            ' Reached only when the segment already appears in the removal grid; nothing else
            ' changes.
            MessageBox.Show("Este registro já está adicionado na lista abaixo", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

End Class
