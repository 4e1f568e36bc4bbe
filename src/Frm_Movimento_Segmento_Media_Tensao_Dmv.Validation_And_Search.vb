' Validates and fills in a form that records a medium-voltage segment movement. It compares grid
' totals and writes any differences into two analysis boxes, and it composes the opinion text from
' the form fields. It also checks required fields and the movement dates of linked segments
' against the patrimony period, then routes lookups to the old segment, new segment, patrimony or
' commercial service order. State shared across these methods includes ibln_control_search,
' istr_aux_search, idte_moviment and idte_os_conclusion. Search_Service_Order_Commercial sets the
' install and removal dates before it calls Search_Patrimony, because the patrimony lookup reads
' those dates.
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query
Imports Falcon_Rel.Clas_Rel_Mobile
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Arq
Imports Falcon_Sup.Mod_Hand
Imports System.Reflection.Assembly

Imports Falcon_Dic

Partial Public Class Frm_Movimento_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

#Region "Metodos Controle"

#Region "Métodos Controle Parecer e Validações"

    ''' <summary>
    ''' Line breaks are stripped only while ibln_control_search is True.
    ''' Search_Service_Order_Commercial sets the flag to False during Set_Dmv_Os_Comercial, so text
    ''' assigned in that window is left as it is. Reassigning Text raises this event again, but the
    ''' second pass finds no vbCrLf to remove.
    ''' </summary>
    Private Sub Txt_Parecer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Parecer.TextChanged
        If ibln_control_search = True Then
            sender.Text = sender.Text.ToString.Replace(vbCrLf, "")

        End If
    End Sub
#End Region

#Region "Métodos de Verificação, consistência e validação do Movimento segmento de média tensão "

    ''' <summary>
    ''' Rebuilds Txt_Analise_Laudo from scratch, adding one message per removal-total row with a
    ''' difference. The length difference takes precedence: a row with both differences non-zero
    ''' reports only the length. For example, a row with vl_comprimento_diferenca 0 and
    ''' vl_kg_diferenca 12.5 yields the kilograms message with 12.5.
    ''' </summary>
    Private Sub Valid_Report()
        Txt_Analise_Laudo.Clear()

        With Dwg_Valida_Total_Retirar
            If .Rows.Count > 0 Then
                For Each wdgr_line As DataGridViewRow In .Rows
                    With wdgr_line
                        If .Cells("vl_comprimento_diferenca").Value <> 0 Then
                            Call Set_Valid_Report("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_comprimento_diferenca").Value & " no total do comprimento do laudo!")
                        ElseIf .Cells("vl_kg_diferenca").Value <> 0 Then
                            Call Set_Valid_Report("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_kg_diferenca").Value & " no total de quilos do laudo!")
                        End If
                    End With
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Mirrors Valid_Report for the installation totals grid, writing into Txt_Analise_Requisicao
    ''' and worded for the requisition instead of the report.
    ''' </summary>
    Private Sub Valid_Out()
        Txt_Analise_Requisicao.Clear()

        With Dwg_Valida_Total_Instalar
            If .Rows.Count > 0 Then
                For Each wdgr_line As DataGridViewRow In .Rows
                    With wdgr_line
                        If .Cells("vl_comprimento_diferenca").Value <> 0 Then
                            Call Set_Valid_Out("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_comprimento_diferenca").Value & " no total do comprimento da requisição!")
                        ElseIf .Cells("vl_kg_diferenca").Value <> 0 Then
                            Call Set_Valid_Out("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_kg_diferenca").Value & " no total de quilos da requisição!")
                        End If
                    End With
                Next
            End If
        End With
    End Sub

    Private Sub Set_Valid_Report(ByVal Message As String)
        With Txt_Analise_Laudo
            ' Each entry begins with " - ", and entries after the first are preceded by ";". Two
            ' messages A and B therefore give " - A; - B".
            .Text &= IIf(.Text.Trim.Length > 0, ";", "") & " - " & Message
            .Refresh()
        End With
    End Sub

    Private Sub Set_Valid_Out(ByVal Message As String)
        With Txt_Analise_Requisicao
            ' Same accumulation as Set_Valid_Report, but entries are separated by a line break
            ' instead of ";".
            .Text &= IIf(.Text.Trim.Length > 0, vbCrLf, "") & " - " & Message
            .Refresh()
        End With
    End Sub

    Private Sub Set_Text_Report()
        ' Movement situation id used to look up the description of the new situation; it is 2
        ' unless the rule below selects 3.
        Dim idbl_aux_type_moviment As Double = 2
        Dim istr_desc_situtation_new As String = String.Empty
        ' Installation date of the old segment, read from the segment view. Non-numeric id text is
        ' queried as id 0, and "1900-01-01" is the fallback value passed to the lookup.
        Dim idte_date_install As Date = CDate(Get_Value_Field_Table("`dt_instalacao`",
                                                                          Clas_Objetos.CO_View_Segmento_Media_Tensao,
                                                                          "`id` = " & CStr(CDbl(IIf(IsNumeric(Txt_Id_Segmento_Media_Tensao_Old.Text), Txt_Id_Segmento_Media_Tensao_Old.Text, 0))), "1900-01-01",
                                                                          Clas_Main.Integracao.BD_Falcon, False, False))

        ' The opinion text is rebuilt only when a motive is chosen; otherwise Txt_Parecer keeps
        ' its current content.
        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0)) > 0 Then
            ' Motive 6, or a checked deactivate box, selects situation 3. The outer check
            ' guarantees the motive text is numeric at this point.
            If CDbl(Txt_Id_Tipo_Motivo_Movimento.Text) = 6 OrElse
               Chk_Desativa.Checked = True Then
                idbl_aux_type_moviment = 3
            Else
                idbl_aux_type_moviment = 2
            End If
            ' The description of the chosen situation is lowercased below to read as "foi
            ' <situação> em <data>".
            istr_desc_situtation_new = Get_Value_Field_Table("descricao", Clas_Objetos.CO_Table_Tipo_Eq_Movimento, "`id` = " & CStr(idbl_aux_type_moviment), "", Clas_Main.Integracao.BD_Falcon, False, False)

            ' The neutral clause is included only when the old neutral warehouse id is numeric and
            ' greater than zero. Both dates are formatted dd/MM/yyyy.
            Txt_Parecer.Text = "O seg.média tensão com registro " & Numeric_Only(Txt_Id_Segmento_Media_Tensao_New.Text) & " / " & Txt_Sg_Segmento_Media_Tensao_New.Text.Trim & " - " & Txt_Ds_Segmento_Media_Tensao_New.Text.Trim & ", sendo a última movimentação de instalação em " &
                Format(idte_date_install, "dd/MM/yyyy") & " no perímetro " & Txt_Ds_Regiao_Old.Text.ToLower & ", vinculado ao código do almoxarifado da fase " &
                Txt_Id_Material_Almox_Fase_Old.Text & " - " & Txt_Ds_Material_Almox_Fase_Old.Text.Trim &
                IIf(CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Neutro_Old.Text), Txt_Id_Material_Almox_Neutro_Old.Text, 0)) > 0, " e o neutro " & Txt_Id_Material_Almox_Neutro_Old.Text & " - " & Txt_Ds_Material_Almox_Neutro_Old.Text, "") &
                ", foi " & istr_desc_situtation_new.ToLower & " em " & Format(Dtp_Dt_Retirada.Value, "dd/MM/yyyy") & " pelo motivo ( " & Txt_Ds_Tipo_Motivo_Movimento.Text.ToLower & " ). " &
                "Realizado pela ordem de serviço de número " & Txt_Sequencia_Os.Text & ", com protocolo ( " & Txt_Id_Os_Comercial.Text & " - " & Txt_Id_Sub_Os_Comercial.Text &
                "), serviço solicitado " & Txt_Class_Comercial.Text & ". " &
                "Registrado no patrimônio de referênccia (" & Txt_Ds_Pat.Text & ") com tipo ( " & Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text & " ) na ordem " &
                Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text & " e sub-ordem " & Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text & "."
        End If
    End Sub

    ''' <summary>
    ''' Returns the message for the first missing field, checked in the order movement type, motive,
    ''' cause; an empty string means all three hold a positive number.
    ''' </summary>
    Private Function Valid_Fields_Required_DataGridView() As String
        Valid_Fields_Required_DataGridView = String.Empty

        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0)) = 0 Then
            Valid_Fields_Required_DataGridView = "Para adicionar o segmento, se faz necessário antes informar o tipo do movimento"

        ElseIf CDbl(IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0)) = 0 Then
            Valid_Fields_Required_DataGridView = "Para adicionar o segmento, se faz necessário antes informar o tipo do motivo"

        ElseIf CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Causas.Text), Txt_Id_Tipo_Pnt_Causas.Text, 0)) = 0 Then
            Valid_Fields_Required_DataGridView = "Para adicionar o segmento, se faz necessário antes informar a causa"
        End If
    End Function

    ''' <summary>
    ''' The result is ANDed across rows, so one out-of-period date makes it False for good. Rows
    ''' whose id is not a positive number are skipped, and a missing dt_movimento is checked as
    ''' 01/01/1900. Txt_Dt_Inicio and Txt_Dt_Termino are converted with CDate for every checked row,
    ''' so text that is not a date raises a cast exception.
    ''' </summary>
    Private Function Valid_Patrimony() As Boolean
        Dim idte_aux_date_invalid As Date = Nothing

        Valid_Patrimony = True

        'Verifica datas dos segmentos já vinculados ao patrimônio que estejam vigentes dentro do prazo para instalação
        With Dwg_Segmento_Media_Tensao_Instalar
            ' A grid with one row or none is not checked at all.
            If .Rows.Count > 1 Then 'existe segmentos de média tensão vinculados
                For Each wdgr_Line As DataGridViewRow In .Rows
                    With wdgr_Line
                        If CDbl(IIf(IsNumeric(.Cells("id_segmento_media_tensao").Value), .Cells("id_segmento_media_tensao").Value, 0)) > 0 Then
                            idte_aux_date_invalid = CDate(IIf(IsDate(.Cells("dt_movimento").Value), .Cells("dt_movimento").Value, "01/01/1900"))

                            Valid_Patrimony = Valid_Patrimony And IsValid_Dmv_Period_Date_Patrimony(idte_aux_date_invalid, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text))
                        End If
                    End With
                Next

            End If
        End With

        'Verifica datas dos segmentos já vinculados ao patrimônio que estejam vigentes dentro do prazo para retirada
        If Valid_Patrimony = True Then 'caso não tenha detectado data inválida
            ' The removal grid is checked only when every install row passed.
            With Dwg_Segmento_Media_Tensao_Retirar
                If .Rows.Count > 1 Then 'existe segmentos de média tensão vinculados
                    For Each wdgr_Line As DataGridViewRow In .Rows
                        With wdgr_Line
                            If CDbl(IIf(IsNumeric(.Cells("id_segmento_media_tensao").Value), .Cells("id_segmento_media_tensao").Value, 0)) > 0 Then
                                idte_aux_date_invalid = CDate(IIf(IsDate(.Cells("dt_movimento").Value), .Cells("dt_movimento").Value, "01/01/1900"))

                                Valid_Patrimony = Valid_Patrimony And IsValid_Dmv_Period_Date_Patrimony(idte_aux_date_invalid, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text))
                            End If
                        End With
                    Next

                End If
            End With
        End If
    End Function

    ''' <summary>
    ''' An Id of zero or less does nothing. Otherwise the old id box is synced to Id, then the
    ''' segment is loaded into the "Old" fields using the installed-situation criterion.
    ''' </summary>
    Private Sub Search_Segment_Medium_Voltage_Old(ByVal Id As Double)
        Dim istr_message_rule As String = String.Empty

        If Id > 0 Then

            ' OrElse ensures CDbl on the text runs only after the numeric check has passed.
            If CDbl(IIf(IsNumeric(Txt_Id_Segmento_Media_Tensao_Old.Text), Txt_Id_Segmento_Media_Tensao_Old.Text, 0)) = 0 OrElse
                CDbl(Txt_Id_Segmento_Media_Tensao_Old.Text) <> Id Then
                Txt_Id_Segmento_Media_Tensao_Old.Text = CStr(Id)
            End If

            ' On failure the rule message for the installed situation, if any, is appended to the
            ' warning. On success the patrimony region is refreshed.
            If Set_Dmv_Segment_Medium_Voltage(Me, Id, "Old", Get_Criterion_Plot_Segment_Medium_Voltage_Situation_Installed) = False Then
                istr_message_rule = get_Message_Rule_Segment_Medium_Voltage_Situation(CDbl(Id_Segment_Medium_Voltage_Situation_Installed))
                MessageBox.Show("O segmento de média tensão não existe ou não atende as regras!" & vbCrLf &
                                IIf(istr_message_rule.Trim.Length > 0, istr_message_rule & vbCrLf, "") &
                                "Favor selecione outro registro.",
                                    Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                'Realiza o processo para refletir o patrimônio
                Gbx_Segmento_Media_Tensao_Retirar.Update()
                Search_Patrimony_Region()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Requires, in this order, a movement type, a positive Id and a patrimony. A missing movement
    ''' type shows an error, a missing patrimony shows a notice and focuses its box, and an Id of
    ''' zero or less is ignored silently.
    ''' </summary>
    Private Sub Search_Segment_Medium_Voltage_New(ByVal Id As Double)
        Dim istr_message_rule As String = String.Empty

        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0)) > 0 Then
            If Id > 0 Then

                If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then  'se possui patrimônio
                    'Controla atributo  Id do segmento
                    If CDbl(IIf(IsNumeric(Txt_Id_Segmento_Media_Tensao_New.Text), Txt_Id_Segmento_Media_Tensao_New.Text, 0)) = 0 OrElse
                        CDbl(Txt_Id_Segmento_Media_Tensao_New.Text) <> Id Then
                        Txt_Id_Segmento_Media_Tensao_New.Text = CStr(Id)
                    End If

                    ' Both the selection criterion and the rule message for the "New" segment
                    ' depend on the movement type, so changing the type changes which segments are
                    ' accepted.
                    If Set_Dmv_Segment_Medium_Voltage(Me, Id, "New", Get_Criterion_Segment_Medium_Voltage_Situation_Dmv(CLng(Txt_Id_Tipo_Pnt_Movimento.Text))) = False Then
                        istr_message_rule = get_Message_Rule_Segment_Medium_Voltage_Situation(Get_Id_Situation_Segment_Medium_Voltage_Dmv(CLng(Txt_Id_Tipo_Pnt_Movimento.Text)))
                        MessageBox.Show("O segmento de média tensão não existe ou não atende as regras!" & vbCrLf &
                                        IIf(istr_message_rule.Trim.Length > 0, istr_message_rule & vbCrLf, "") &
                                        "Favor selecione outro registro.",
                                            Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        'Realiza o processo para refletir o patrimônio
                        Gbx_Segmento_Media_Tensao_Instalar.Update()
                        Search_Patrimony_Region()
                    End If
                Else
                    MessageBox.Show("O código do patrimônio não foi definido!", Clas_Main.Default_MessageBox_System,
                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Txt_Id_Pat.Focus()
                    Txt_Id_Pat.SelectAll()
                End If
            End If
        Else
            MessageBox.Show("O tipo do movimento não foi selecionado!" & vbCrLf &
                            "Favor verifique.",
                                Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

#End Region

#Region "Métodos de localização integrada e defaut tabelas externas"

    ''' <summary>
    ''' Routing depends on istr_aux_search. When it is blank and the table is not the patrimony
    ''' table, the generic sub-table search runs. When it is non-empty, the old and/or new segment
    ''' search runs. Otherwise the patrimony id is set. A value containing both "old" and "new" runs
    ''' both searches. For the patrimony table with a whitespace-only istr_aux_search, the second
    ''' branch is taken and neither search matches, so nothing runs.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)

        If Table_Name <> Clas_Objetos.CO_Table_Pat AndAlso
            istr_aux_search.Trim.Length = 0 Then

            Search_Sub_Table_Default(Id, Table_Name, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""),
                                     "", Clas_Objetos.CO_Navigate_Broad, "", "", Nothing)

        ElseIf istr_aux_search.Length > 0 Then
            If istr_aux_search.ToLower.Contains("old") Then
                Search_Segment_Medium_Voltage_Old(Id)
            End If

            If istr_aux_search.ToLower.Contains("new") Then
                Search_Segment_Medium_Voltage_New(Id)
            End If

        ElseIf Table_Name = Clas_Objetos.CO_Table_Pat Then
            ' No date is passed, only the chosen id and a patrimony-type criterion derived from
            ' the movement type (0 when none is set).
            Set_Pat_Id(Me, Nothing, True, Id,
                            Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0))))

            ' The region refresh runs only if Set_Pat_Id left a positive id in Txt_Id_Pat.
            If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
                Search_Patrimony_Region()
            End If

        End If
    End Sub
#End Region

#Region "Métodos de exibição"

    ''' <summary>
    ''' Loads the commercial service order with the Txt_Parecer line-break stripping suspended, then
    ''' fills dates, patrimony, report and requisition. It ends with a notice when the order or
    ''' sub-order status is not accepted as concluded.
    ''' </summary>
    Private Sub Search_Service_Order_Commercial(ByVal Sequencia_Os As Double, ByVal Protocolo As Double, ByVal Sub_Protocolo As Long)
        ibln_control_search = False

        idte_os_conclusion = Set_Dmv_Os_Comercial(Me, Sequencia_Os, Protocolo, Sub_Protocolo)

        ibln_control_search = True

        ' A movement date before 1951 is treated as unset. For example, a default Date (year 1)
        ' makes both pickers take the order conclusion date.
        If idte_moviment.Year < 1951 Then
            Dtp_Dt_Instalacao.Value = idte_os_conclusion
            Dtp_Dt_Retirada.Value = idte_os_conclusion
        Else
            Dtp_Dt_Instalacao.Value = idte_moviment
            Dtp_Dt_Retirada.Value = idte_moviment
        End If

        Search_Patrimony()
        ' Report and requisition are loaded after the dates and patrimony, with the same False
        ' argument for both.
        Search_Report_Warehouse(False)
        Search_Requisition_Warehouse(False)

        If Not IsValid_Service_Ordem_Status_LinkCenter(Txt_Status_Os_Comercial.Text, Txt_Status_Sub_Os_Comercial.Text) Then
            MessageBox.Show(Message_Service_Orden_Not_Conclude, Default_MessageBox_System,
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Acts only while the patrimony id box is editable. A typed id reloads its period; otherwise a
    ''' patrimony is sought by the later of the install and removal dates, so install 10/03 and
    ''' removal 12/03 searches by 12/03.
    ''' </summary>
    Private Sub Search_Patrimony()

        If Txt_Id_Pat.ReadOnly = False Then
            If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
                Call Set_Pat_Period(Me, Txt_Id_Pat.Text, True, False)
            Else
                Call Set_Pat_Id(Me, IIf(Dtp_Dt_Instalacao.Value >= Dtp_Dt_Retirada.Value, Dtp_Dt_Instalacao.Value, Dtp_Dt_Retirada.Value), True, 0,
                                Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0))))
            End If
        End If
        ' The region is refreshed even when the id box is read-only and no lookup ran.
        Search_Patrimony_Region()
    End Sub
#End Region

#End Region

End Class
