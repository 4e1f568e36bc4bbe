' Button handlers for the low-voltage segment movement form. The add handler runs a chain of
' checks on the "New" input fields and, only if all pass, builds one row in the install grid from
' those fields plus lookups in the Falcon database. It then totals the grid, clears the input
' group box and resets the install date picker from the shared fields idte_moviment and
' idte_os_conclusion. The two remove handlers delete the current row of the install or removal
' grid, but only when the grid that depends on it (requisitions for install, reports for removal)
' holds no data rows.
Imports Falcon_Dic.Clas_Forms.Call_Forms
Imports Falcon_Rel
Imports Falcon_Sup

Partial Public Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#End Region

#Region "Classe de perimetro"

#End Region

#Region "Buttons"

    ''' <summary>
    ''' Checks run in a fixed order, and the first failure shows its message and stops. The order
    ''' is: required grid fields, a segment id above zero, a pat det id above zero, the segment not
    ''' already in the project, and the segment not already in the install grid. The project check
    ''' runs before the local grid check.
    ''' </summary>
    Private Sub Btn_Adiciona_Segmento_Baixa_Tensao_Instalar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.Click
        ' An empty or whitespace-only message means every required field passed; any other text is
        ' shown to the user as is, in the final Else branch.
        Dim msg As String = Valid_Fields_Required_DataGridView()
        'somente para pat sem forma
        If msg.Trim.Length = 0 Then
            ' IIf evaluates both branches and returns Object, so non-numeric text becomes 0 and
            ' numeric text is compared late-bound. For example, "abc" gives 0, fails the test and
            ' shows the "informar um segmento" message; "12" gives 12 and passes.
            If IIf(IsNumeric(Txt_Id_Segmento_Baixa_Tensao_New.Text), Txt_Id_Segmento_Baixa_Tensao_New.Text, 0) > 0 Then
                ' Same numeric test for the pat det id. A blank, zero or non-numeric value ends in
                ' the perimeter incompatibility message.
                If IIf(IsNumeric(Txt_Id_Pat_Det_New.Text), Txt_Id_Pat_Det_New.Text, 0) > 0 Then
                    If Not Valid_Exists_Id_Segment_Lower_Voltage_Prj(Txt_Id_Segmento_Baixa_Tensao_New.Text) Then
                        ' The id passed in is re-derived with the same IIf, so the grid lookup
                        ' gets 0 rather than text when the field is not numeric.
                        If Not Valid_Exists_Id_Segment_Lower_Voltage_DataGridView(Dwg_Segmento_Baixa_Tensao_Instalar, IIf(IsNumeric(Txt_Id_Segmento_Baixa_Tensao_New.Text), Txt_Id_Segmento_Baixa_Tensao_New.Text, 0)) Then
                            With Me.Dwg_Segmento_Baixa_Tensao_Instalar
                                ' The added row sits just above the grid's new-row placeholder, so
                                ' NewRowIndex - 1 addresses it. Every assignment below depends on
                                ' that position.
                                .Rows.Add(New String() {0})
                                ' id, id_parent, id_laudo, vl_comprimento_extra and desativa are
                                ' always set to 0 here, regardless of the form's input.
                                .Rows(.NewRowIndex - 1).Cells("id").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("id_segmento_baixa_tensao").Value = Txt_Id_Segmento_Baixa_Tensao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("dt_movimento").Value = Dtp_Dt_Instalacao.Value
                                ' The equipment movement type is fixed at 1. Its sigla and
                                ' descricao are then read with two separate queries on `id` = 1
                                ' rather than taken from the form.
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_eq_movimento").Value = 1
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_eq_movimento").Value = Get_Value_Field_Table("`sigla`", Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Eq_Movimento, "`id` = 1", "", Clas_Main.Integracao.BD_Falcon, False, False)
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_eq_movimento").Value = Get_Value_Field_Table("`descricao`", Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Eq_Movimento, "`id` = 1", "", Clas_Main.Integracao.BD_Falcon, False, False)
                                ' Motive, pnt, classification and cause values are copied from the
                                ' text boxes as plain text, with no numeric check at this point.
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
                                .Rows(.NewRowIndex - 1).Cells("id_seq_fatd").Value = Txt_Sequencia_Os.Text
                                .Rows(.NewRowIndex - 1).Cells("id_os_fatd").Value = Txt_Id_Os_Comercial.Text
                                .Rows(.NewRowIndex - 1).Cells("id_sub_os_fatd").Value = Txt_Id_Sub_Os_Comercial.Text
                                .Rows(.NewRowIndex - 1).Cells("id_pat").Value = Txt_Id_Pat.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_pat").Value = Txt_Ds_Pat.Text
                                .Rows(.NewRowIndex - 1).Cells("id_pat_det").Value = Txt_Id_Pat_Det_New.Text
                                .Rows(.NewRowIndex - 1).Cells("modelo").Value = Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ordem").Value = Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Text
                                .Rows(.NewRowIndex - 1).Cells("sub_ordem").Value = Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Text
                                ' The project columns are written only when icls_Parameters_Forms
                                ' exists. Without it, id_prj, sg_prj and ds_prj stay unset on the
                                ' new row.
                                If Not IsNothing(icls_Parameters_Forms) Then
                                    If icls_Parameters_Forms.Id_Project > 0 Then
                                        'variáveis de programação
                                        .Rows(.NewRowIndex - 1).Cells("id_prj").Value = icls_Parameters_Forms.Id_Project
                                        ' A Nothing project sigla or description is stored as ""
                                        ' so the cell never holds Nothing when a project id is
                                        ' present.
                                        .Rows(.NewRowIndex - 1).Cells("sg_prj").Value = IIf(IsNothing(icls_Parameters_Forms.Sg_Project), "", icls_Parameters_Forms.Sg_Project)
                                        .Rows(.NewRowIndex - 1).Cells("ds_prj").Value = IIf(IsNothing(icls_Parameters_Forms.Ds_Project), "", icls_Parameters_Forms.Ds_Project)
                                    Else
                                        'variáveis de programação
                                        .Rows(.NewRowIndex - 1).Cells("id_prj").Value = 0
                                        ' With no positive project id, the row gets id 0 and empty
                                        ' project labels.
                                        .Rows(.NewRowIndex - 1).Cells("sg_prj").Value = ""
                                        .Rows(.NewRowIndex - 1).Cells("ds_prj").Value = ""
                                    End If
                                End If
                                .Rows(.NewRowIndex - 1).Cells("id_regiao").Value = Txt_Id_Regiao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_regiao").Value = Txt_Sg_Regiao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_regiao").Value = Txt_Ds_Regiao_New.Text
                                ' Every row added here gets the "include" movement situation. Its
                                ' sigla and description are looked up by that id in the situation
                                ' table.
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_situacao_dmv").Value = Falcon_Dic.Mod_Business_Rules.Id_Type_Movement_Situation_Include
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_situacao_dmv").Value = Get_Value_Field_Table("`sigla`", Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Situacao_Dmv, "`id` = " & Falcon_Dic.Mod_Business_Rules.Id_Type_Movement_Situation_Include, "", Clas_Main.Integracao.BD_Falcon, False, False)
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_situacao_dmv").Value = Get_Value_Field_Table("`descricao`", Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Situacao_Dmv, "`id` = " & Falcon_Dic.Mod_Business_Rules.Id_Type_Movement_Situation_Include, "", Clas_Main.Integracao.BD_Falcon, False, False)
                                .Rows(.NewRowIndex - 1).Cells("id_parent").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("sg_segmento_baixa_tensao").Value = Txt_Sg_Segmento_Baixa_Tensao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_segmento_baixa_tensao").Value = Txt_Ds_Segmento_Baixa_Tensao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("id_situacao_segmento_baixa_tensao").Value = Txt_Id_Situacao_Segmento_Baixa_Tensao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_situacao_segmento_baixa_tensao").Value = Txt_Sg_Situacao_Segmento_Baixa_Tensao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_situacao_segmento_baixa_tensao").Value = Txt_Ds_Situacao_Segmento_Baixa_Tensao_New.Text
                                If IsDate(Txt_Dt_Instalacao_New.Text) Then
                                    ' The original text is kept only when it parses to a date
                                    ' later than 01/01/1900; otherwise "01/01/1900" is stored. For
                                    ' example, text dated in 1899 becomes "01/01/1900". CDate
                                    ' parses using the current culture.
                                    .Rows(.NewRowIndex - 1).Cells("dt_instalacao").Value = IIf(CDate(Txt_Dt_Instalacao_New.Text).Date > CDate("01/01/1900"), Txt_Dt_Instalacao_New.Text, "01/01/1900")
                                Else
                                    ' Text that is not a date at all, including an empty field,
                                    ' falls back to "01/01/1900".
                                    .Rows(.NewRowIndex - 1).Cells("dt_instalacao").Value = "01/01/1900"
                                End If
                                If IsDate(Txt_Dt_Retirado_New.Text) Then
                                    ' Same clamp rule as the install date, applied to the removal
                                    ' date field.
                                    .Rows(.NewRowIndex - 1).Cells("dt_retirado").Value = IIf(CDate(Txt_Dt_Retirado_New.Text).Date > CDate("01/01/1900"), Txt_Dt_Retirado_New.Text, "01/01/1900")
                                Else
                                    .Rows(.NewRowIndex - 1).Cells("dt_retirado").Value = "01/01/1900"
                                End If
                                ' The validation column takes the report analysis text, while
                                ' id_laudo stays 0.
                                .Rows(.NewRowIndex - 1).Cells("validacao").Value = Txt_Analise_Laudo.Text
                                .Rows(.NewRowIndex - 1).Cells("id_laudo").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("id_material_almox_fase").Value = Txt_Id_Material_Almox_Fase_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_material_almox_fase").Value = Txt_Ds_Material_Almox_Fase_New.Text
                                .Rows(.NewRowIndex - 1).Cells("id_material_almox_neutro").Value = Txt_Id_Material_Almox_Neutro_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_material_almox_neutro").Value = Txt_Ds_Material_Almox_Neutro_New.Text
                                .Rows(.NewRowIndex - 1).Cells("id_segmento_condutor").Value = Txt_Id_Segmento_Condutor_New.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_segmento_condutor").Value = Txt_Sg_Segmento_Condutor_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_segmento_condutor").Value = Txt_Ds_Segmento_Condutor_New.Text
                                ' Length and total length come straight from the text boxes. The
                                ' extra length is forced to 0 and the total is not recomputed from
                                ' the parts here.
                                .Rows(.NewRowIndex - 1).Cells("vl_comprimento").Value = Txt_Vl_Comprimento_New.Text
                                .Rows(.NewRowIndex - 1).Cells("vl_comprimento_extra").Value = 0
                                ' The kilogram totals for phase and neutral are also copied as
                                ' entered, not derived from length.
                                .Rows(.NewRowIndex - 1).Cells("vl_total_comprimento").Value = Txt_Vl_Total_Comprimento_New.Text
                                .Rows(.NewRowIndex - 1).Cells("vl_total_kg_fase").Value = Txt_Vl_Total_Kg_Fase_New.Text
                                .Rows(.NewRowIndex - 1).Cells("vl_total_kg_neutro").Value = Txt_Vl_Total_Kg_Neutro_New.Text
                                .Rows(.NewRowIndex - 1).Cells("desativa").Value = 0
                                ' Update repaints the grid so the new row shows before the totals
                                ' are recalculated.
                                .Update()
                            End With
                            'Totaliza
                            Totalizes_Install()
                            'Limpa campos
                            Form_Clear(Gbx_Segmento_Baixa_Tensao_Instalar)
                            'Verifica se tem data para definição do novo padrão
                            If idte_moviment.Year < 1951 Then
                                ' A year before 1951 in idte_moviment is treated as no movement
                                ' date. The picker date is then either saved into
                                ' idte_os_conclusion, if that is also unset, or replaced by it.
                                ' For example, with both fields in year 1900, the current picker
                                ' value becomes idte_os_conclusion and is reused after each later
                                ' add.
                                If idte_os_conclusion.Year < 1951 Then
                                    idte_os_conclusion = Dtp_Dt_Instalacao.Value
                                Else
                                    Dtp_Dt_Instalacao.Value = idte_os_conclusion
                                End If

                            Else
                                ' With a real movement date, the picker always returns to it after
                                ' each add, undoing any change the user made before adding.
                                Dtp_Dt_Instalacao.Value = idte_moviment
                            End If

                            ' Focus returns to the segment id field so the next segment can be
                            ' entered straight away.
                            Txt_Id_Segmento_Baixa_Tensao_New.Focus()
                        Else
                            ' Reached when the segment id is already present in the install grid.
                            MessageBox.Show("Este registro já está adicionado na lista abaixo", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Else
                        ' Reached when the project already holds this segment id.
                        MessageBox.Show("Este registro já está adicionado no projeto", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    MessageBox.Show("Existe uma incompatibilidade do perímetro no segmento a instalar", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Else
                MessageBox.Show("Para adicionar, você precisa informar um segmento", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            'Não teve o preenchimento obrigatório/ou possui inválido
        Else
            MessageBox.Show(msg, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' The report grid keeps a new-row placeholder, so a count of 1 means it is empty. A count of 2
    ''' means one report is attached, and that blocks removal.
    ''' </summary>
    Private Sub Btn_Remove_Segmento_Baixa_Tensao_Retirar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Remove_Segmento_Baixa_Tensao_Retirar.Click
        'verifica se tem laudos amarrado
        If Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.Rows.Count > 1 Then
            'Falas ao usuário que não pode remover o segmento de baixa tensão
            MessageBox.Show("Para poder remover segmento de baixa tensão você precisa remover todos os laudos antes!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            With Me.Dwg_Segmento_Baixa_Tensao_Retirar
                ' Both a selection and a non-placeholder current row are required. The row removed
                ' is CurrentRow, the row holding focus, not the SelectedRows entry.
                If .SelectedRows.Count > 0 AndAlso Not .CurrentRow.IsNewRow Then
                    .Rows.Remove(.CurrentRow)
                Else
                    MessageBox.Show("Você precisa selecionar um segmento de baixa tensão a retirar para poder remover!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the removal handler but is blocked by the requisition grid: any row there beyond the
    ''' placeholder prevents deleting an install segment.
    ''' </summary>
    Private Sub Btn_Remove_Segmento_Baixa_Tensao_Instalar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Remove_Segmento_Baixa_Tensao_Instalar.Click
        'verifica se tem requisições amarradas
        If Dwg_Segmento_Baixa_Tensao_Saida_Dmv.Rows.Count > 1 Then
            'Falas ao usuário que não pode remover o segmento de baixa tensão
            MessageBox.Show("Para poder remover segmento de baixa tensão você precisa remover todos as requisições antes!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            With Me.Dwg_Segmento_Baixa_Tensao_Instalar
                ' Removing the row does not call Totalizes_Install, so install totals are
                ' recalculated only by the add path in this code.
                If .SelectedRows.Count > 0 AndAlso Not .CurrentRow.IsNewRow Then
                    .Rows.Remove(.CurrentRow)
                Else
                    MessageBox.Show("Você precisa selecionar um segmento de baixa tensão a instalar para poder remover!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End With
        End If
    End Sub

#End Region

End Class
