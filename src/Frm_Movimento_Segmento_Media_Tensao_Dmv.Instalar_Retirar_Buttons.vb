' Handles the buttons that add medium-voltage segments to the install grid and remove rows from
' the install and retire grids. The add handler runs a chain of checks: required grid fields, a
' positive numeric segment id and pat det id, the segment not already in the project and not
' already in the grid. It then copies the form's input boxes into a new grid row, looks up labels
' for movement type 1 and the include situation, recomputes install totals, clears the input group
' box and resets the installation date. Each remove handler first refuses while a dependent grid
' still holds rows, then deletes only the current row if it is not the placeholder new row.
Imports System.Data.OleDb
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Variaveis_Comum
Imports Falcon_Rel
Imports Falcon_Sup
Imports Falcon_Sup.Mod_Main
Imports Falcon_Sup.Mod_Dados
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Convert
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sys

Partial Public Class Frm_Movimento_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

#Region "Alocação de Memória"

#Region "Methods"

    ' Options MessageBox
    ' --> Vbcritical(Ok): [16].
    ' --> vbExclamation(0k): [48].
    ' --> vbQuestion(Yes-No): [36].
    ' --> vbInformation([Ok]): [64].

    ' Options MessageBox
    ' --> vbYes: [6].
    ' --> vbNo: [7].
    ' --> vbOK: [1].
    ' --> vbCancel: [2].

#End Region

#End Region

#Region "Methods"

    ''' <summary>
    ''' Each check is nested so that only the first failing rule shows its message, in order from
    ''' the required fields (the outermost else) to duplicates in the grid (the innermost else); the
    ''' row is built only when all pass.
    ''' </summary>
    Private Sub Btn_Adiciona_Segmento_Media_Tensao_Instalar_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Adiciona_Segmento_Media_Tensao_Instalar.Click

        ' An empty or all-blank string means every required field is filled; any other text is
        ' shown as the message in the outermost else.
        Dim Str_Valid_Fields_Required As String = Valid_Fields_Required_DataGridView()

        ' Valida campos
        If Str_Valid_Fields_Required.Trim.Length = 0 Then
            ' IIf with IsNumeric turns empty or non-numeric text into 0, so CDbl never sees bad
            ' text; for example "abc" becomes 0, fails the > 0 test and the "informar um segmento"
            ' message is shown, while "12" passes.
            If CDbl(IIf(IsNumeric(Txt_Id_Segmento_Media_Tensao_New.Text), Txt_Id_Segmento_Media_Tensao_New.Text, 0)) > 0 Then
                ' The same guard applies to the pat det id; zero, empty or non-numeric text leads
                ' to the perimeter warning instead of adding the row.
                If CDbl(IIf(IsNumeric(Txt_Id_Pat_Det_New.Text), Txt_Id_Pat_Det_New.Text, 0)) > 0 Then
                    ' A segment id already stored in the project is rejected here, before the grid
                    ' itself is searched.
                    If Not Valid_Exists_Id_Segment_Medium_Voltage_Voltage_Prj(Txt_Id_Segmento_Media_Tensao_New.Text) Then
                        ' The grid check receives 0 for non-numeric text, but the test above has
                        ' already ruled that out; a match leads to the "já está adicionado na
                        ' lista" message.
                        If Not Valid_Exists_Id_Segment_Medium_Voltage_DataGridView(Dwg_Segmento_Media_Tensao_Instalar, IIf(IsNumeric(Txt_Id_Segmento_Media_Tensao_New.Text), Txt_Id_Segmento_Media_Tensao_New.Text, 0)) Then

                            With Dwg_Segmento_Media_Tensao_Instalar
                                ' The grid takes a single-cell row; every column is then filled by
                                ' name below.
                                .Rows.Add(New String() {0})

                                ' NewRowIndex - 1 is the row just added, since the placeholder new
                                ' row stays last and added rows go in above it.
                                .Rows(.NewRowIndex - 1).Cells("id").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("id_segmento_media_tensao").Value = Txt_Id_Segmento_Media_Tensao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("dt_movimento").Value = Dtp_Dt_Instalacao.Value

                                ' Movement type is fixed at 1; its sigla and descricao are read
                                ' from the movement type table with the same `id` = 1 filter so
                                ' the three cells agree.
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_eq_movimento").Value = 1
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_eq_movimento").Value = Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Tipo_Eq_Movimento, "`id` = 1", "", Clas_Main.Integracao.BD_Falcon, False, False)
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_eq_movimento").Value = Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Tipo_Eq_Movimento, "`id` = 1", "", Clas_Main.Integracao.BD_Falcon, False, False)

                                ' Motive, point, classification and cause are each copied as an
                                ' id, sigla and description triplet straight from the form's text
                                ' boxes, with no further lookup.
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

                                ' The commercial order sequence, order id and sub-order id are
                                ' copied into the fatd columns as entered.
                                .Rows(.NewRowIndex - 1).Cells("id_seq_fatd").Value = Txt_Sequencia_Os.Text
                                .Rows(.NewRowIndex - 1).Cells("id_os_fatd").Value = Txt_Id_Os_Comercial.Text
                                .Rows(.NewRowIndex - 1).Cells("id_sub_os_fatd").Value = Txt_Id_Sub_Os_Comercial.Text

                                .Rows(.NewRowIndex - 1).Cells("id_pat").Value = Txt_Id_Pat.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_pat").Value = Txt_Ds_Pat.Text

                                .Rows(.NewRowIndex - 1).Cells("id_pat_det").Value = Txt_Id_Pat_Det_New.Text
                                .Rows(.NewRowIndex - 1).Cells("modelo").Value = Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ordem").Value = Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Text
                                .Rows(.NewRowIndex - 1).Cells("sub_ordem").Value = Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Text

                                ' When the parameters object is Nothing the project cells are left
                                ' unset; a project id of 0 or less writes 0 and empty strings, and
                                ' a Nothing sigla or description becomes "".
                                If Not IsNothing(icls_Parameters_Forms) Then
                                    If icls_Parameters_Forms.Id_Project > 0 Then
                                        .Rows(.NewRowIndex - 1).Cells("id_prj").Value = icls_Parameters_Forms.Id_Project
                                        .Rows(.NewRowIndex - 1).Cells("sg_prj").Value = IIf(IsNothing(icls_Parameters_Forms.Sg_Project), "", icls_Parameters_Forms.Sg_Project)
                                        .Rows(.NewRowIndex - 1).Cells("ds_prj").Value = IIf(IsNothing(icls_Parameters_Forms.Ds_Project), "", icls_Parameters_Forms.Ds_Project)
                                    Else
                                        .Rows(.NewRowIndex - 1).Cells("id_prj").Value = 0
                                        .Rows(.NewRowIndex - 1).Cells("sg_prj").Value = ""
                                        .Rows(.NewRowIndex - 1).Cells("ds_prj").Value = ""
                                    End If
                                End If


                                .Rows(.NewRowIndex - 1).Cells("id_regiao").Value = Txt_Id_Regiao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_regiao").Value = Txt_Sg_Regiao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_regiao").Value = Txt_Ds_Regiao_New.Text

                                ' The situation is set to the include id from the business rules,
                                ' and its sigla and descricao are looked up with that id
                                ' concatenated into the filter text.
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_situacao_dmv").Value = Mod_Business_Rules.Id_Type_Movement_Situation_Include
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_situacao_dmv").Value = Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Tipo_Situacao_Dmv, "`id` = " & Mod_Business_Rules.Id_Type_Movement_Situation_Include, "", Clas_Main.Integracao.BD_Falcon, False, False)
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_situacao_dmv").Value = Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Tipo_Situacao_Dmv, "`id` = " & Mod_Business_Rules.Id_Type_Movement_Situation_Include, "", Clas_Main.Integracao.BD_Falcon, False, False)

                                .Rows(.NewRowIndex - 1).Cells("id_parent").Value = 0 '  Se id_parent > 0 Então equipamento está vinculando à outro movimento
                                .Rows(.NewRowIndex - 1).Cells("sg_segmento_media_tensao").Value = Txt_Sg_Segmento_Media_Tensao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_segmento_media_tensao").Value = Txt_Ds_Segmento_Media_Tensao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("id_situacao_segmento_media_tensao").Value = Txt_Id_Situacao_Segmento_Media_Tensao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_situacao_segmento_media_tensao").Value = Txt_Sg_Situacao_Segmento_Media_Tensao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_situacao_segmento_media_tensao").Value = Txt_Ds_Situacao_Segmento_Media_Tensao_New.Text

                                ' A date after 01/01/1900 is stored as the text typed, while an
                                ' earlier date or text that is not a date stores "01/01/1900"; for
                                ' example "15/03/1899" becomes "01/01/1900". The cell receives a
                                ' string, not a Date.
                                If IsDate(Txt_Dt_Instalacao_New.Text) Then
                                    .Rows(.NewRowIndex - 1).Cells("dt_instalacao").Value = IIf(CDate(Txt_Dt_Instalacao_New.Text).Date > CDate("01/01/1900"), Txt_Dt_Instalacao_New.Text, "01/01/1900")
                                Else
                                    .Rows(.NewRowIndex - 1).Cells("dt_instalacao").Value = "01/01/1900"
                                End If

                                ' The removal date uses the same rule as the installation date
                                ' above.
                                If IsDate(Txt_Dt_Retirado_New.Text) Then
                                    .Rows(.NewRowIndex - 1).Cells("dt_retirado").Value = IIf(CDate(Txt_Dt_Retirado_New.Text).Date > CDate("01/01/1900"), Txt_Dt_Retirado_New.Text, "01/01/1900")
                                Else
                                    .Rows(.NewRowIndex - 1).Cells("dt_retirado").Value = "01/01/1900"
                                End If

                                .Rows(.NewRowIndex - 1).Cells("validacao").Value = Txt_Analise_Laudo.Text
                                ' New rows start with no report linked (id_laudo 0) and no extra
                                ' length (vl_comprimento_extra 0).
                                .Rows(.NewRowIndex - 1).Cells("id_laudo").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("id_material_almox_fase").Value = Txt_Id_Material_Almox_Fase_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_material_almox_fase").Value = Txt_Ds_Material_Almox_Fase_New.Text
                                .Rows(.NewRowIndex - 1).Cells("id_material_almox_neutro").Value = Txt_Id_Material_Almox_Neutro_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_material_almox_neutro").Value = Txt_Ds_Material_Almox_Neutro_New.Text
                                .Rows(.NewRowIndex - 1).Cells("id_segmento_condutor").Value = Txt_Id_Segmento_Condutor_New.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_segmento_condutor").Value = Txt_Sg_Segmento_Condutor_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_segmento_condutor").Value = Txt_Ds_Segmento_Condutor_New.Text
                                .Rows(.NewRowIndex - 1).Cells("vl_comprimento").Value = Txt_Vl_Comprimento_New.Text
                                .Rows(.NewRowIndex - 1).Cells("vl_comprimento_extra").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("vl_total_comprimento").Value = Txt_Vl_Total_Comprimento_New.Text
                                .Rows(.NewRowIndex - 1).Cells("vl_total_kg_fase").Value = Txt_Vl_Total_Kg_Fase_New.Text
                                .Rows(.NewRowIndex - 1).Cells("vl_total_kg_neutro").Value = Txt_Vl_Total_Kg_Neutro_New.Text
                                ' The checkbox is stored as 1 or 0, not as a Boolean.
                                .Rows(.NewRowIndex - 1).Cells("desativa").Value = IIf(Chk_Desativa.Checked, 1, 0)

                                ' Update only repaints the grid; nothing is saved to the database
                                ' here.
                                .Update()
                            End With

                            ' Runs after the row is fully filled and before the inputs are
                            ' cleared.
                            Call Totalizes_Install()

                            ' Clearing the input group box prepares it for the next segment; the
                            ' date picker is then set again below.
                            Call Form_Clear(Gbx_Segmento_Media_Tensao_Instalar)

                            ' Years before 1951 are treated as unset. A set movement date always
                            ' wins. Otherwise a set OS conclusion date is copied to the picker; if
                            ' neither is set, the picker's current value is saved as the OS
                            ' conclusion date. For example, with both at 1900 and the picker on
                            ' 10/05, later adds reuse 10/05.
                            If idte_moviment.Year < 1951 Then
                                If idte_os_conclusion.Year < 1951 Then
                                    idte_os_conclusion = Dtp_Dt_Instalacao.Value
                                Else
                                    Dtp_Dt_Instalacao.Value = idte_os_conclusion
                                End If
                            Else
                                Dtp_Dt_Instalacao.Value = idte_moviment
                            End If

                            ' Focus returns to the segment id box so the next entry can be typed
                            ' right away.
                            Txt_Id_Segmento_Media_Tensao_New.Focus()
                        Else
                            MessageBox.Show("Este registro já está adicionado na lista abaixo", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Else
                        MessageBox.Show("Este registro já está adicionado no projeto", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                Else
                    MessageBox.Show("Existe uma incompatibilidade do perímetro no segmento a instalar", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                MessageBox.Show("Para adicionar, você precisa informar um segmento", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            MessageBox.Show(Str_Valid_Fields_Required, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ' Botão para remover o item do DataGridView
    Private Sub Btn_Remove_Segmento_Media_Tensao_Retirar_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Remove_Segmento_Media_Tensao_Retirar.Click

        ' Valida tamanho do laudo
        If Dwg_Segmento_Media_Tensao_Laudo_Dmv.Rows.Count > 1 Then
            ' Rows.Count includes the placeholder new row, so a count above 1 means at least one
            ' report row is still present.
            MessageBox.Show("Para poder remover segmento de média tensão você precisa remover todos os laudos antes!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Exit Sub leaves the retire grid untouched until the reports are removed.
            Exit Sub
        End If

        With Dwg_Segmento_Media_Tensao_Retirar
            ' AndAlso keeps CurrentRow from being read when nothing is selected, and the IsNewRow
            ' test keeps the placeholder row from being removed. Only the current row is removed,
            ' even if several rows are selected.
            If .SelectedRows.Count > 0 AndAlso Not .CurrentRow.IsNewRow Then
                .Rows.Remove(.CurrentRow)
            Else
                MessageBox.Show("Você precisa selecionar um segmento de média tensão a retirar para poder remover!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End With

    End Sub

    ' Botão para remover o item do DataGridView
    Private Sub Btn_Remove_Segmento_Media_Tensao_Instalar_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Remove_Segmento_Media_Tensao_Instalar.Click

        ' The install grid is locked while the requisition grid holds any row other than its
        ' placeholder, counted the same way as in the retire handler.
        If Dwg_Segmento_Media_Tensao_Saida_Dmv.Rows.Count > 1 Then
            MessageBox.Show("Para poder remover segmento de média tensão você precisa remover todos as requisições antes!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        With Dwg_Segmento_Media_Tensao_Instalar
            ' Same rule as the retire grid: something must be selected and the current row must
            ' not be the placeholder; only that single current row is removed.
            If .SelectedRows.Count > 0 AndAlso Not .CurrentRow.IsNewRow Then
                .Rows.Remove(.CurrentRow)
            Else
                MessageBox.Show("Você precisa selecionar um segmento de média tensão a instalar para poder remover!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End With

    End Sub

#End Region

End Class
