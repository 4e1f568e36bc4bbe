' Finds the warehouse documents behind the service connection (Ramal_Ligacao) and meter
' (Eq_Medidor) sections and checks the section's material against them: deactivation reports under
' the removal movement rule and output requisitions under the install rule. Each Search method
' first tries a lookup by sub-order sequence and then by order sequence, and shows one information
' message only when both fail for a section that has an id. Whatever the rule, it then validates
' the material against the document id now in the form. A mismatch unchecks the section through
' its turn-mode method. A match loads detail rows and, for the meter, runs Valid_Report or
' Valid_Out, which write findings through Set_Valid_Report.
Imports Falcon_Dic.Mod_DataGrid
Imports Falcon_Dic.Mod_Mensagens
Imports Falcon_Dic.Mod_Funcoes
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Variaveis
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Mod_Validacao
Imports Falcon_Dic.Mod_Rel
Imports Falcon_Dic.Mod_Ftp
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Sup.Mod_Files
Imports Falcon_Dic.Clas_Forms

Partial Public Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

#Region "Objeto de Comunicação"

#End Region

#Region "Eventos do Formulário"

#Region "Métodos"

    ''' <summary>
    ''' Other_Report is passed unchanged to both lookups. The IIf(IsNumeric(...), text, 0) pattern
    ''' used throughout turns blank or non-numeric text into 0, so such a field never passes a "&gt;
    ''' 0" test.
    ''' </summary>
    Private Sub Search_Report_Warehouse_Call_Extension(Optional ByVal Other_Report As Boolean = False)
        Dim ls_Msg As String = String.Empty

        If Not IsNothing(icls_Parameters_Forms) Then
            ' The report lookup runs only when form parameters exist and the movement rule is
            ' removal. The material check from the line that tests both ids onward runs under any
            ' rule.
            If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Remove Then

                If Me.Chk_Ramal_Ligacao.Checked = True Then
                    ' Tries the sub-order sequence first. Only if that finds nothing does the next
                    ' call try the main order sequence with the same report id.
                    If Not Set_Dmv_Laudo_Almoxarifado(Me, IIf(IsNumeric(Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.Text) = True, Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.Text, 0), IIf(IsNumeric(Me.Txt_Sequencia_Sub_Os.Text) = True, Me.Txt_Sequencia_Sub_Os.Text, 0), Other_Report, , "Ramal_Ligacao") Then
                        If Not Set_Dmv_Laudo_Almoxarifado(Me, IIf(IsNumeric(Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.Text) = True, Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.Text, 0), IIf(IsNumeric(Me.Txt_Sequencia_Os.Text) = True, Me.Txt_Sequencia_Os.Text, 0), Other_Report, , "Ramal_Ligacao") Then
                            ' Both lookups failed, but the message is only set when the section
                            ' has a positive connection id, so an empty section fails silently.
                            If (IIf(IsNumeric(Me.Txt_Id_Ramal_Ligacao.Text) = True, Me.Txt_Id_Ramal_Ligacao.Text, 0) > 0) Then
                                ls_Msg = "Não foi possível encontrar o laudo de desativação para essa ordem de serviço!"
                            End If
                        End If
                    End If
                End If
                ' At most one message per call, shown after both lookups have been tried.
                If ls_Msg.Trim.Length > 0 Then
                    MessageBox.Show(ls_Msg, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End If

        ' The phase material is checked first. The neutral branch runs only when the phase
        ' material id is not positive. For example, phase "0" and neutral "15" go to the neutral
        ' branch.
        If (IIf(IsNumeric(Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.Text) = True, Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.Text, 0) > 0) AndAlso
    (IIf(IsNumeric(Me.Txt_Id_Material_Almox_Fase.Text) = True, Me.Txt_Id_Material_Almox_Fase.Text, 0) > 0) Then
            ' Material not valid for this report: the section is switched off. The scrap box is
            ' set from the now-false section box, so it ends unchecked and disabled.
            If Not IsValid_Id_Material_Report(Txt_Ramal_Ligacao_Id_Laudo_Almox.Text, Txt_Id_Material_Almox_Fase.Text) Then
                Me.Chk_Ramal_Ligacao.Checked = False
                Me.Call_Extension_Turn_Mode(Me.Chk_Ramal_Ligacao.Checked)
                Me.Chk_Sucata_Ramal_Ligacao.Checked = Me.Chk_Ramal_Ligacao.Checked
                Me.Chk_Sucata_Ramal_Ligacao.Enabled = Me.Chk_Ramal_Ligacao.Checked
            Else
                ' Runs the add button's click handler before the next line reads
                ' Dwg_Ramal_Ligacao_Laudo_Dmv, so the check sees the grid as that handler left it.
                Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.PerformClick()

                Me.Chk_Sucata_Ramal_Ligacao.Checked = IsValid_Desativa_Material_Laudo(Me.Txt_Id_Material_Almox_Fase.Text, Me.Dwg_Ramal_Ligacao_Laudo_Dmv)
                ' Enabled is the inverse of Checked. When the report marks the material for
                ' deactivation, the scrap box is ticked and locked; otherwise the user may still
                ' tick it.
                Me.Chk_Sucata_Ramal_Ligacao.Enabled = Not Me.Chk_Sucata_Ramal_Ligacao.Checked
            End If
        ElseIf (IIf(IsNumeric(Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.Text) = True, Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.Text, 0) > 0) AndAlso
    (IIf(IsNumeric(Me.Txt_Id_Material_Almox_Neutro.Text) = True, Me.Txt_Id_Material_Almox_Neutro.Text, 0) > 0) Then
            ' Same handling as the phase branch, but checked against the neutral material id.
            If Not IsValid_Id_Material_Report(Txt_Ramal_Ligacao_Id_Laudo_Almox.Text, Txt_Id_Material_Almox_Neutro.Text) Then
                Me.Chk_Ramal_Ligacao.Checked = False
                Me.Call_Extension_Turn_Mode(Me.Chk_Ramal_Ligacao.Checked)
                Me.Chk_Sucata_Ramal_Ligacao.Checked = Me.Chk_Ramal_Ligacao.Checked
                Me.Chk_Sucata_Ramal_Ligacao.Enabled = Me.Chk_Ramal_Ligacao.Checked
            Else
                Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.PerformClick()

                Me.Chk_Sucata_Ramal_Ligacao.Checked = IsValid_Desativa_Material_Laudo(Me.Txt_Id_Material_Almox_Neutro.Text, Me.Dwg_Ramal_Ligacao_Laudo_Dmv)
                Me.Chk_Sucata_Ramal_Ligacao.Enabled = Not Me.Chk_Sucata_Ramal_Ligacao.Checked
            End If
        End If
    End Sub

    ''' <summary>
    ''' Meter version of the report search. The flow is the same, but on success it loads report
    ''' details into a grid and validates them rather than clicking an add button.
    ''' </summary>
    Private Sub Search_Report_Warehouse_Eq_Meterage(Optional ByVal Other_Report As Boolean = False)
        Dim ls_Msg As String = String.Empty

        If Not IsNothing(icls_Parameters_Forms) Then
            If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Remove Then
                If Me.Chk_Eq_Medidor.Checked = True Then
                    If Not Set_Dmv_Laudo_Almoxarifado(Me, IIf(IsNumeric(Me.Txt_Eq_Medidor_Id_Laudo_Almox.Text) = True, Me.Txt_Eq_Medidor_Id_Laudo_Almox.Text, 0), IIf(IsNumeric(Me.Txt_Sequencia_Sub_Os.Text) = True, Me.Txt_Sequencia_Sub_Os.Text, 0), Other_Report, , "Eq_Medidor") Then
                        If Not Set_Dmv_Laudo_Almoxarifado(Me, IIf(IsNumeric(Me.Txt_Eq_Medidor_Id_Laudo_Almox.Text) = True, Me.Txt_Eq_Medidor_Id_Laudo_Almox.Text, 0), IIf(IsNumeric(Me.Txt_Sequencia_Os.Text) = True, Me.Txt_Sequencia_Os.Text, 0), Other_Report, , "Eq_Medidor") Then
                            ' The message needs a positive meter id, so an empty meter section
                            ' produces no message.
                            If (IIf(IsNumeric(Me.Txt_Id_Eq_Medidor.Text) = True, Me.Txt_Id_Eq_Medidor.Text, 0) > 0) Then
                                ls_Msg = "Não foi possível encontrar o laudo de desativação para essa ordem de serviço!"
                            End If
                        End If
                    End If
                End If
                If ls_Msg.Trim.Length > 0 Then
                    MessageBox.Show(ls_Msg, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End If

        ' Needs both a positive report id and a positive material id. If either is missing, the
        ' meter section is left unchanged.
        If (IIf(IsNumeric(Me.Txt_Eq_Medidor_Id_Laudo_Almox.Text) = True, Me.Txt_Eq_Medidor_Id_Laudo_Almox.Text, 0) > 0) AndAlso
       (IIf(IsNumeric(Me.Txt_Id_Material_Almox.Text) = True, Me.Txt_Id_Material_Almox.Text, 0) > 0) Then
            If Not IsValid_Id_Material_Report(Txt_Eq_Medidor_Id_Laudo_Almox.Text, Txt_Id_Material_Almox.Text) Then
                Me.Chk_Eq_Medidor.Checked = False
                Me.Chk_Eq_Meterage_Turn_Mode(Me.Chk_Eq_Medidor.Checked)
                Me.Chk_Sucata_Eq_Medidor.Checked = Me.Chk_Eq_Medidor.Checked
                Me.Chk_Sucata_Eq_Medidor.Enabled = Me.Chk_Eq_Medidor.Checked
            Else
                ' Loads from the warehouse database only the report detail rows for this report
                ' and this material, joining the two criteria with " AND ".
                Load_Sub_Tables_DataGridView(CO_Table_Report_Details_Warehouse,
                                 {Me.Dwg_Laudo_Det_Almox},
                                 Get_Criterion_Report_Details_Warehouse(Txt_Eq_Medidor_Id_Laudo_Almox.Text) & " AND " & Get_Criterion_Report_Details_Id_Material_Warehouse(Txt_Id_Material_Almox.Text), , , , Integracao.BD_Almox)

                ' Reads Dwg_Laudo_Det_Almox just filled above, so the load must come first.
                Me.Chk_Sucata_Eq_Medidor.Checked = IsValid_Desativa_Material_Laudo(Me.Txt_Id_Material_Almox.Text, Me.Dwg_Laudo_Det_Almox)
                Me.Chk_Sucata_Eq_Medidor.Enabled = Not Me.Chk_Sucata_Eq_Medidor.Checked
                ' Runs last, so the analysis covers the freshly loaded details and the scrap state
                ' set above.
                Me.Valid_Report()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Requisition counterpart of the connection report search, used under the install movement
    ''' rule.
    ''' </summary>
    Private Sub Search_Requisition_Warehouse_Call_Extension(Optional ByVal Other_Requisition As Boolean = False)
        Dim ls_Msg As String = String.Empty

        If Not IsNothing(icls_Parameters_Forms) Then
            If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then

                If Me.Chk_Ramal_Ligacao.Checked = True Then
                    ' The first attempt passes only the output id and sub-order sequence, leaving
                    ' the two commercial order arguments empty.
                    If Not Set_Dmv_Requisicao_Almoxarifado(Me, IIf(IsNumeric(Me.Txt_Ramal_Ligacao_Id_Saida_Almox.Text) = True, Me.Txt_Ramal_Ligacao_Id_Saida_Almox.Text, 0), IIf(IsNumeric(Me.Txt_Sequencia_Sub_Os.Text) = True, Me.Txt_Sequencia_Sub_Os.Text, 0), , , Other_Requisition, "Ramal_Ligacao") Then
                        ' The fallback adds the commercial order and sub-order ids, each 0 when
                        ' not numeric, along with the main order sequence.
                        If Not Set_Dmv_Requisicao_Almoxarifado(Me, IIf(IsNumeric(Me.Txt_Ramal_Ligacao_Id_Saida_Almox.Text) = True, Me.Txt_Ramal_Ligacao_Id_Saida_Almox.Text, 0), IIf(IsNumeric(Me.Txt_Sequencia_Os.Text) = True, Me.Txt_Sequencia_Os.Text, 0), IIf(IsNumeric(Me.Txt_Id_Os_Comercial.Text) = True, Me.Txt_Id_Os_Comercial.Text, 0), IIf(IsNumeric(Me.Txt_Id_Sub_Os_Comercial.Text) = True, Me.Txt_Id_Sub_Os_Comercial.Text, 0), Other_Requisition, "Ramal_Ligacao") Then
                            If (IIf(IsNumeric(Me.Txt_Id_Ramal_Ligacao.Text) = True, Me.Txt_Id_Ramal_Ligacao.Text, 0) > 0) Then
                                ls_Msg = "Não foi possível encontrar uma requisição de instalação para essa ordem de serviço!"
                            End If
                        End If
                    End If
                End If
                If ls_Msg.Trim.Length > 0 Then
                    MessageBox.Show(ls_Msg, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End If

        ' Phase material wins over neutral, as in the report search.
        If (IIf(IsNumeric(Me.Txt_Ramal_Ligacao_Id_Saida_Almox.Text) = True, Me.Txt_Ramal_Ligacao_Id_Saida_Almox.Text, 0) > 0) AndAlso
       (IIf(IsNumeric(Me.Txt_Id_Material_Almox_Fase.Text) = True, Me.Txt_Id_Material_Almox_Fase.Text, 0) > 0) Then
            ' On a mismatch only the section is switched off; unlike the report path, no scrap box
            ' is touched and nothing runs on a match.
            If Not IsValid_Id_Material_Out(Txt_Ramal_Ligacao_Id_Saida_Almox.Text, Txt_Id_Material_Almox_Fase.Text) Then
                Me.Chk_Ramal_Ligacao.Checked = False
                Me.Call_Extension_Turn_Mode(Me.Chk_Ramal_Ligacao.Checked)
            End If
        ElseIf (IIf(IsNumeric(Me.Txt_Ramal_Ligacao_Id_Saida_Almox.Text) = True, Me.Txt_Ramal_Ligacao_Id_Saida_Almox.Text, 0) > 0) AndAlso
       (IIf(IsNumeric(Me.Txt_Id_Material_Almox_Neutro.Text) = True, Me.Txt_Id_Material_Almox_Neutro.Text, 0) > 0) Then
            If Not IsValid_Id_Material_Out(Txt_Ramal_Ligacao_Id_Saida_Almox.Text, Txt_Id_Material_Almox_Neutro.Text) Then
                Me.Chk_Ramal_Ligacao.Checked = False
                Me.Call_Extension_Turn_Mode(Me.Chk_Ramal_Ligacao.Checked)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Meter requisition search. It mirrors the connection requisition search but loads output
    ''' details and validates them on a match.
    ''' </summary>
    Private Sub Search_Requisition_Warehouse_Eq_Meterage(Optional ByVal Other_Requisition As Boolean = False)
        Dim ls_Msg As String = String.Empty

        If Not IsNothing(icls_Parameters_Forms) Then
            If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then
                If Me.Chk_Eq_Medidor.Checked = True Then
                    If Not Set_Dmv_Requisicao_Almoxarifado(Me, IIf(IsNumeric(Me.Txt_Eq_Medidor_Id_Saida_Almox.Text) = True, Me.Txt_Eq_Medidor_Id_Saida_Almox.Text, 0), IIf(IsNumeric(Me.Txt_Sequencia_Sub_Os.Text) = True, Me.Txt_Sequencia_Sub_Os.Text, 0), , , Other_Requisition, "Eq_Medidor") Then
                        If Not Set_Dmv_Requisicao_Almoxarifado(Me, IIf(IsNumeric(Me.Txt_Eq_Medidor_Id_Saida_Almox.Text) = True, Me.Txt_Eq_Medidor_Id_Saida_Almox.Text, 0), IIf(IsNumeric(Me.Txt_Sequencia_Os.Text) = True, Me.Txt_Sequencia_Os.Text, 0), IIf(IsNumeric(Me.Txt_Id_Os_Comercial.Text) = True, Me.Txt_Id_Os_Comercial.Text, 0), IIf(IsNumeric(Me.Txt_Id_Sub_Os_Comercial.Text) = True, Me.Txt_Id_Sub_Os_Comercial.Text, 0), Other_Requisition, "Eq_Medidor") Then
                            If (IIf(IsNumeric(Me.Txt_Id_Eq_Medidor.Text) = True, Me.Txt_Id_Eq_Medidor.Text, 0) > 0) Then
                                ls_Msg = "Não foi possível encontrar uma requisição de instalação para essa ordem de serviço!"
                            End If
                        End If
                    End If
                End If
                If ls_Msg.Trim.Length > 0 Then
                    MessageBox.Show(ls_Msg, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End If

        If (IIf(IsNumeric(Me.Txt_Eq_Medidor_Id_Saida_Almox.Text) = True, Me.Txt_Eq_Medidor_Id_Saida_Almox.Text, 0) > 0) AndAlso
    (IIf(IsNumeric(Me.Txt_Id_Material_Almox.Text) = True, Me.Txt_Id_Material_Almox.Text, 0) > 0) Then
            If Not IsValid_Id_Material_Out(Txt_Eq_Medidor_Id_Saida_Almox.Text, Txt_Id_Material_Almox.Text) Then
                Me.Chk_Eq_Medidor.Checked = False
                Me.Chk_Eq_Meterage_Turn_Mode(Me.Chk_Eq_Medidor.Checked)
            Else
                ' Fills Dwg_Saida_Det_Almox with the output detail rows for this requisition and
                ' material from the warehouse database, before Valid_Out runs.
                Load_Sub_Tables_DataGridView(CO_Table_Out_Details_Warehouse,
                   {Me.Dwg_Saida_Det_Almox},
                   Get_Criterion_Out_Details_Warehouse(Txt_Eq_Medidor_Id_Saida_Almox.Text) & " AND " & Get_Criterion_Out_Details_Id_Material_Warehouse(Txt_Id_Material_Almox.Text), , , , Integracao.BD_Almox)

                Me.Valid_Out()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the report analysis from scratch: it clears the text box, then adds one line per
    ''' total mismatch and one line when the meter material is absent from the report details.
    ''' </summary>
    Private Sub Valid_Report()
        Dim ls_Msg As String = String.Empty

        ' Cleared first so findings from an earlier run do not remain next to the new ones.
        Me.Txt_Analise_Laudo.Clear()

        With Me.Dwg_Valida_Total_Retirar
            If .Rows.Count > 0 Then
                For Each dr As DataGridViewRow In .Rows
                    With dr
                        ' The length difference takes priority. The kilogram difference is
                        ' reported only when the length difference is zero, so each row yields at
                        ' most one message.
                        If .Cells("vl_comprimento_diferenca").Value <> 0 Then
                            Set_Valid_Report("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_comprimento_diferenca").Value & " no total do comprimento do laudo!")
                        ElseIf .Cells("vl_kg_diferenca").Value <> 0 Then
                            Set_Valid_Report("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_kg_diferenca").Value & " no total de quilos do laudo!")
                        End If
                    End With
                Next
            End If
        End With

        ' The material-presence check needs the meter section ticked and positive meter and report
        ' ids. Otherwise only the totals check above applies.
        If Me.Chk_Eq_Medidor.Checked Then
            If (IIf(IsNumeric(Me.Txt_Id_Eq_Medidor.Text) = True, Me.Txt_Id_Eq_Medidor.Text, 0) > 0) Then
                If (IIf(IsNumeric(Me.Txt_Eq_Medidor_Id_Laudo_Almox.Text) = True, Me.Txt_Eq_Medidor_Id_Laudo_Almox.Text, 0) > 0) Then
                    With Me.Dwg_Laudo_Det_Almox
                        If .Rows.Count > 0 Then
                            ' Starts from the failure message and clears it on the first row whose
                            ' origin material matches. If the grid has no rows, no message is
                            ' produced at all.
                            ls_Msg = "O Código do material (" & Me.Txt_Id_Material_Almox.Text & ") do equipamento medidor não existe no laudo."
                            For Each dr As DataGridViewRow In .Rows
                                With dr
                                    If (.Cells("id_material_origem").Value = Me.Txt_Id_Material_Almox.Text) Then
                                        ls_Msg = ""
                                        Exit For
                                    End If
                                End With
                            Next
                        End If
                    End With
                    ' Reached with a message only when rows existed and none matched the meter's
                    ' material id.
                    If ls_Msg.Trim.Length > 0 Then
                        Set_Valid_Report(ls_Msg)
                    End If
                End If
            End If
        End If
    End Sub

#End Region

#End Region

End Class
