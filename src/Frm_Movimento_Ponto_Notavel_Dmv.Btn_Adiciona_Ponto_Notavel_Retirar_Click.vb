' Handles the button that adds a notable point to the removal list. It runs a chain of checks on
' the "Old" fields, then appends one row to Dwg_Ponto_Notavel_Retirar, filling it from the form's
' text boxes, the Chk_Desativa checkbox, icls_Parameters_Forms and table lookups. After the row is
' added it calls Totalizes_Retired, clears Gbx_Ponto_Notavel_Retirar and resets Dtp_Dt_Retirada
' from the shared fields idte_Moviment or idte_os_conclusion. If any check fails, a message box is
' shown and the grid is left unchanged.
Partial Public Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits System.Windows.Forms.Form

    Private Sub Btn_Adiciona_Ponto_Notavel_Retirar_Click(sender As Object, e As EventArgs) Handles Btn_Adiciona_Ponto_Notavel_Retirar.Click
        Dim str_Message_Valid As String
        ' An empty or blank result means the required-field check passed. Any other text is shown
        ' unchanged as the message at the final Else.
        str_Message_Valid = Valid_Fields_Required_DataGridView()
        If str_Message_Valid.Trim.Length = 0 Then
            ' IIf evaluates both branches, and non-numeric text becomes 0. So an empty or text
            ' value such as "abc" fails the > 0 test and shows the "informar um ponto notável"
            ' message.
            If IIf(IsNumeric(Txt_Id_Ponto_Notavel_Old.Text) = True, Txt_Id_Ponto_Notavel_Old.Text, 0) > 0 Then
                ' A zero or non-numeric patrimony detail id is reported as a perimeter mismatch,
                ' not as a missing field.
                If IIf(IsNumeric(Txt_Id_Pat_Det_Old.Text) = True, Txt_Id_Pat_Det_Old.Text, 0) > 0 Then
                    ' The project check runs before the grid check, so a point already in the
                    ' project never reaches the grid duplicate test.
                    If Valid_Exists_Id_Notable_Point_Prj(Txt_Id_Ponto_Notavel_Old.Text) = False Then
                        If Valid_Exists_Id_Notable_Point_DataGridView(Dwg_Ponto_Notavel_Retirar, Txt_Id_Ponto_Notavel_Old.Text) = False Then
                            With Dwg_Ponto_Notavel_Retirar
                                ' Every cell of the new row is then set by column name. Each
                                ' assignment targets NewRowIndex - 1, which relies on the added
                                ' row sitting directly above the grid's new-row placeholder.
                                .Rows.Add(New String() {0})
                                .Rows(.NewRowIndex - 1).Cells("id").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("id_ponto_notavel").Value = Txt_Id_Ponto_Notavel_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_ponto_notavel").Value = Txt_Sg_Ponto_Notavel_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_ponto_notavel").Value = Txt_Ds_Ponto_Notavel_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("dt_movimento").Value = Dtp_Dt_Retirada.Value
                                ' Checking Chk_Desativa selects movement type 3, otherwise type 2.
                                ' The same choice drives the sigla and descricao lookups below and
                                ' the desativa flag near the end of the row.
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_eq_movimento").Value = IIf(Chk_Desativa.Checked = True, 3, 2)
                                ' Each lookup is a separate query with a filter such as "`id` =
                                ' 3". Each type therefore costs two round trips, one for sigla and
                                ' one for descricao.
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_eq_movimento").Value = Falcon_Sup.Mod_Hand.Get_Value_Field_Table("`sigla`", Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Eq_Movimento, "`id` = " & IIf(Chk_Desativa.Checked = True, 3, 2), "", Falcon_Sup.Clas_Main.Integracao.BD_Falcon, False, False)
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_eq_movimento").Value = Falcon_Sup.Mod_Hand.Get_Value_Field_Table("`descricao`", Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Eq_Movimento, "`id` = " & IIf(Chk_Desativa.Checked = True, 3, 2), "", Falcon_Sup.Clas_Main.Integracao.BD_Falcon, False, False)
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
                                .Rows(.NewRowIndex - 1).Cells("id_pat_det").Value = Txt_Id_Pat_Det_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("modelo").Value = Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("ordem").Value = Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("sub_ordem").Value = Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text

                                ' If icls_Parameters_Forms is Nothing, the three project cells
                                ' stay unset. A project id of zero or less stores 0 and empty
                                ' strings instead.
                                If IsNothing(icls_Parameters_Forms) = False Then
                                    If icls_Parameters_Forms.Id_Project > 0 Then
                                        .Rows(.NewRowIndex - 1).Cells("id_prj").Value = icls_Parameters_Forms.Id_Project
                                        ' A Nothing sigla or description is stored as an empty
                                        ' string, so the cell never holds Nothing.
                                        .Rows(.NewRowIndex - 1).Cells("sg_prj").Value = IIf(IsNothing(icls_Parameters_Forms.Sg_Project) = True, "", icls_Parameters_Forms.Sg_Project)
                                        .Rows(.NewRowIndex - 1).Cells("ds_prj").Value = IIf(IsNothing(icls_Parameters_Forms.Ds_Project) = True, "", icls_Parameters_Forms.Ds_Project)
                                    Else
                                        .Rows(.NewRowIndex - 1).Cells("id_prj").Value = 0
                                        .Rows(.NewRowIndex - 1).Cells("sg_prj").Value = ""
                                        .Rows(.NewRowIndex - 1).Cells("ds_prj").Value = ""
                                    End If
                                End If

                                .Rows(.NewRowIndex - 1).Cells("id_regiao").Value = Txt_Id_Regiao_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_regiao").Value = Txt_Sg_Regiao_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_regiao").Value = Txt_Ds_Regiao_Old.Text
                                ' New removal rows always take the Include movement situation from
                                ' Mod_Business_Rules. Its sigla and descricao are fetched with the
                                ' same lookup as the movement type.
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_situacao_dmv").Value = Falcon_Dic.Mod_Business_Rules.Id_Type_Movement_Situation_Include
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_situacao_dmv").Value = Falcon_Sup.Mod_Hand.Get_Value_Field_Table("`sigla`", Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Situacao_Dmv, "`id` = " & Falcon_Dic.Mod_Business_Rules.Id_Type_Movement_Situation_Include, "", Falcon_Sup.Clas_Main.Integracao.BD_Falcon, False, False)
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_situacao_dmv").Value = Falcon_Sup.Mod_Hand.Get_Value_Field_Table("`descricao`", Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Situacao_Dmv, "`id` = " & Falcon_Dic.Mod_Business_Rules.Id_Type_Movement_Situation_Include, "", Falcon_Sup.Clas_Main.Integracao.BD_Falcon, False, False)
                                .Rows(.NewRowIndex - 1).Cells("id_parent").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("id_situacao_ponto_notavel").Value = Txt_Id_Situacao_Ponto_Notavel_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_situacao_ponto_notavel").Value = Txt_Sg_Situacao_Ponto_Notavel_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_situacao_ponto_notavel").Value = Txt_Ds_Situacao_Ponto_Notavel_Old.Text

                                ' A parseable date later than 01/01/1900 keeps its original text.
                                ' Earlier dates, exactly 01/01/1900, or unparseable text store
                                ' "01/01/1900". For example "15/03/2020" is kept and "abc" becomes
                                ' "01/01/1900". CDate follows the current culture's date format.
                                If IsDate(Txt_Dt_Instalacao_Old.Text) = True Then
                                    .Rows(.NewRowIndex - 1).Cells("dt_instalacao").Value = IIf(CDate(Txt_Dt_Instalacao_Old.Text).Date > CDate("01/01/1900"), Txt_Dt_Instalacao_Old.Text, "01/01/1900")
                                Else
                                    .Rows(.NewRowIndex - 1).Cells("dt_instalacao").Value = "01/01/1900"
                                End If

                                ' The removal date follows the same rule as the installation date:
                                ' any value that is not a valid date after 01/01/1900 falls back
                                ' to "01/01/1900".
                                If IsDate(Txt_Dt_Retirado_Old.Text) = True Then
                                    .Rows(.NewRowIndex - 1).Cells("dt_retirado").Value = IIf(CDate(Txt_Dt_Retirado_Old.Text).Date > CDate("01/01/1900"), Txt_Dt_Retirado_Old.Text, "01/01/1900")
                                Else
                                    .Rows(.NewRowIndex - 1).Cells("dt_retirado").Value = "01/01/1900"
                                End If

                                ' Each added point counts as quantity 1 and starts with no report
                                ' (id_laudo 0). The analysis text is still copied into validacao.
                                .Rows(.NewRowIndex - 1).Cells("quantidade").Value = 1
                                .Rows(.NewRowIndex - 1).Cells("validacao").Value = Txt_Analise_Laudo.Text
                                .Rows(.NewRowIndex - 1).Cells("id_laudo").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("id_caracteristica").Value = Txt_Id_Caracteristica_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_caracteristica").Value = Txt_Sg_Caracteristica_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_caracteristica").Value = Txt_Ds_Caracteristica_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("id_material_almox").Value = Txt_Id_Material_Almox_Old.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_material_almox").Value = Txt_Ds_Material_Almox_Old.Text
                                ' Stored as 1 or 0, matching the checkbox choice that selected
                                ' movement type 3 or 2 above.
                                .Rows(.NewRowIndex - 1).Cells("desativa").Value = IIf(Chk_Desativa.Checked = True, 1, 0)
                                .Update()
                            End With
                            ' Totals are recalculated only after the row is complete, so they
                            ' include the point just added.
                            Totalizes_Retired()
                            ' Clearing the group box empties the "Old" inputs for the next entry.
                            ' The removal date picker is set right after.
                            Falcon_Sup.Mod_Head.Form_Clear(Gbx_Ponto_Notavel_Retirar)

                            ' A movement year before 1951 is treated as having no movement date,
                            ' so the picker falls back to the order conclusion date. For example,
                            ' year 1900 uses idte_os_conclusion.
                            If idte_Moviment.Year < 1951 Then
                                Dtp_Dt_Retirada.Value = idte_os_conclusion
                            Else
                                Dtp_Dt_Retirada.Value = idte_Moviment
                            End If

                            ' Focus returns to the point id box so the next point can be typed at
                            ' once.
                            Txt_Id_Ponto_Notavel_Old.Focus()
                        Else
                            ' Reached when the same point id is already a row in the removal grid.
                            MessageBox.Show("Este registro já está adicionado na lista abaixo", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Else
                        ' Reached when the point id is already linked to the project, before the
                        ' grid is checked.
                        MessageBox.Show("Este registro já está adicionado no projeto", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    MessageBox.Show("Existe uma incompatibilidade do perímetro no ponto a retirar", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Else
                MessageBox.Show("Para adicionar, você precisa informar um ponto notável", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            MessageBox.Show(str_Message_Valid, Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
End Class
