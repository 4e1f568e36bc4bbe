' Looks up the records a low-voltage segment movement needs: the segment being removed ("Old"),
' the segment being installed ("New"), the patrimony and its region details, and the warehouse
' report and requisition tied to a commercial service order. Localizar_Sub_Tabelas is the public
' entry point. It dispatches on istr_aux_search and the table name to a generic sub-table search,
' to the Old or New segment lookups, or to a patrimony load, and each path that succeeds ends in
' Search_Patrimony_Region. Text box values are read through an IsNumeric guard, so non-numeric
' text counts as zero. The Verificar functions test whether an id exists in the project table or
' in grid rows.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Partial Public Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

#Region "Atributos"
#End Region

#Region "Search Configuration Data"

#Region "Dmv"

#Region "Localizar"

#Region "Sub Tabelas"
    ''' <summary>
    ''' Does nothing, with no message, when Id is zero or negative. The segment is checked against
    ''' the fixed installed-situation criterion.
    ''' </summary>
    Private Sub Search_Segment_Lower_Voltage_Old(ByVal Id As Double)
        Dim lstr_msn As String = String.Empty

        If Id > 0 Then

            ' Thanks to OrElse, the second CDbl only runs when the text is numeric and non-zero.
            ' Text "15" with Id 15 is left as it is, while blank text or "12" is overwritten.
            If CDbl(IIf(IsNumeric(Txt_Id_Segmento_Baixa_Tensao_Old.Text), Txt_Id_Segmento_Baixa_Tensao_Old.Text, 0)) = 0 OrElse
                Not CDbl(Txt_Id_Segmento_Baixa_Tensao_Old.Text) = Id Then
                Txt_Id_Segmento_Baixa_Tensao_Old.Text = Id
            End If

            ' On failure, the rule-specific message is added only when it is not blank, so the box
            ' never shows an empty line between the two fixed sentences.
            If Not Mod_Query.Set_Dmv_Segment_Lower_Voltage(Me, Id, "Old", Mod_Business_Rules.Get_Criterion_Plot_Segment_Lower_Voltage_Situation_Installed) Then
                lstr_msn = Mod_Business_Rules.get_Message_Rule_Segment_Lower_Voltage_Situation(CDbl(Mod_Business_Rules.Id_Segment_Lower_Voltage_Situation_Installed))

                MessageBox.Show("O segmento de baixa tensão não existe ou não atende as regras!" & vbNewLine &
                                IIf(lstr_msn.Trim.Length > 0, String.Concat(lstr_msn, vbNewLine), "") &
                                "Favor selecione outro registro.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' The group box is repainted before the region lookup refreshes dependent fields.
                Gbx_Segmento_Baixa_Tensao_Retirar.Update()

                Search_Patrimony_Region()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the Old side, this needs a movement type and a patrimony id, and the required
    ''' situation comes from the movement type instead of a fixed criterion.
    ''' </summary>
    Private Sub Search_Segment_Lower_Voltage_New(ByVal Id As Double)
        Dim lstr_msn As String = String.Empty

        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0)) > 0 Then
            ' A non-positive Id exits silently, while a missing movement type or patrimony raises
            ' a message.
            If Id > 0 Then
                If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then

                    If CDbl(IIf(IsNumeric(Txt_Id_Segmento_Baixa_Tensao_New.Text), Txt_Id_Segmento_Baixa_Tensao_New.Text, 0)) = 0 OrElse
                        Not CDbl(Txt_Id_Segmento_Baixa_Tensao_New.Text) = Id Then
                        Txt_Id_Segmento_Baixa_Tensao_New.Text = Id
                    End If

                    If Not Mod_Query.Set_Dmv_Segment_Lower_Voltage(Me, Id, "New", Mod_Business_Rules.Get_Id_Situation_Segment_Lower_Voltage_Dmv(Txt_Id_Tipo_Pnt_Movimento.Text)) Then
                        lstr_msn = Mod_Business_Rules.get_Message_Rule_Segment_Lower_Voltage_Situation(Mod_Business_Rules.Get_Id_Situation_Segment_Lower_Voltage_Dmv(Txt_Id_Tipo_Pnt_Movimento.Text))

                        MessageBox.Show("O segmento de baixa tensão não existe ou não atende as regras!" & vbNewLine &
                                        IIf(lstr_msn.Trim.Length > 0, String.Concat(lstr_msn, vbNewLine), "") &
                                        "Favor selecione outro registro.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        Gbx_Segmento_Baixa_Tensao_Instalar.Update()

                        Search_Patrimony_Region()
                    End If
                Else
                    ' Focus and selection return to the patrimony box so the user can type the id
                    ' straight away.
                    MessageBox.Show("O código do patrimônio não foi definido!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Txt_Id_Pat.Focus()
                    Txt_Id_Pat.SelectAll()
                End If
            End If
        Else
            MessageBox.Show("O tipo do movimento não foi selecionado!" & vbNewLine &
                            "Favor verifique.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' A blank istr_aux_search with any table other than the patrimony table goes to the generic
    ''' search. For example, "old" runs only the Old lookup, while "OLD_NEW" runs both, because the
    ''' match is case-insensitive and not exclusive.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        If Not Table_Name = Clas_Objetos.CO_Table_Pat AndAlso
            istr_aux_search.Trim.Length = 0 Then
            Search_Sub_Table_Default(Id, Table_Name, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), "", Clas_Objetos.CO_Navigate_Broad, "", "", Nothing)
        Else
            ' Length is tested here without Trim. An all-space istr_aux_search with a
            ' non-patrimony table reaches this branch and matches neither "old" nor "new", so
            ' nothing runs.
            If istr_aux_search.Length > 0 Then
                If istr_aux_search.ToLower.Contains("old") Then
                    Search_Segment_Lower_Voltage_Old(Id)
                End If

                If istr_aux_search.ToLower.Contains("new") Then
                    Search_Segment_Lower_Voltage_New(Id)
                End If
            Else
                ' The patrimony is loaded by Id with Date.MinValue as the date. Its type criterion
                ' comes from the movement type, which is 0 when the text is not numeric.
                If Table_Name = Clas_Objetos.CO_Table_Pat Then
                    Set_Pat_Id(Me, Date.MinValue, True, Id, Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0))))

                    If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
                        Search_Patrimony_Region()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Search_Service_Order_Commercial(ByVal Sequencia_Os As Double, ByVal Protocolo As Double, ByVal Sub_Protocolo As Long)
        ' The flag is False only while the order is loaded and is set back to True afterward. If
        ' Set_Dmv_Os_Comercial throws, the flag stays False.
        ibln_control_search = False
        idte_os_conclusion = Set_Dmv_Os_Comercial(Me, Sequencia_Os, Protocolo, Sub_Protocolo)
        ibln_control_search = True

        ' A movement date before 1951, such as Date.MinValue with year 1, counts as unset, and
        ' both pickers take the order's conclusion date.
        If idte_moviment.Year < 1951 Then
            Dtp_Dt_Instalacao.Value = idte_os_conclusion
            Dtp_Dt_Retirada.Value = idte_os_conclusion
        Else
            Dtp_Dt_Instalacao.Value = idte_moviment
            Dtp_Dt_Retirada.Value = idte_moviment
        End If

        ' These run after the pickers are set, because Search_Patrimony uses the picker dates when
        ' no patrimony id is entered.
        Search_Patrimony()
        Search_Report_Warehouse()
        Search_Requisition_Warehouse()

        ' The status check only warns and runs after all lookups, so the loaded data stays in
        ' place even when the order is not concluded.
        If Not Mod_Business_Rules.IsValid_Service_Ordem_Status_LinkCenter(Txt_Status_Os_Comercial.Text, Txt_Status_Sub_Os_Comercial.Text) Then
            MessageBox.Show(Message_Service_Orden_Not_Conclude, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub Search_Patrimony()
        ' A read-only patrimony box skips the reload, but the region refresh below still runs.
        If Not Txt_Id_Pat.ReadOnly Then
            If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
                Set_Pat_Period(Me, CDbl(Txt_Id_Pat.Text), True, False)
            Else
                ' The search uses the later of the two dates. For example, installation on the
                ' 10th and removal on the 5th searches with the 10th.
                Set_Pat_Id(Me, IIf(Dtp_Dt_Instalacao.Value >= Dtp_Dt_Retirada.Value,
                                   Dtp_Dt_Instalacao.Value,
                                   Dtp_Dt_Retirada.Value),
                           True,
                           0,
                           Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0))))
            End If
        End If

        Search_Patrimony_Region()
    End Sub

    ''' <summary>
    ''' Each side needs both a patrimony id and its own region id above zero. New uses the
    ''' installation date with "ODI", Old uses the removal date with "ODD", and both can run in one
    ''' call.
    ''' </summary>
    Private Sub Search_Patrimony_Region()
        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 AndAlso
            CDbl(IIf(IsNumeric(Txt_Id_Regiao_New.Text), Txt_Id_Regiao_New.Text, 0)) > 0 Then
            Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text), CLng(Txt_Id_Regiao_New.Text), Dtp_Dt_Instalacao.Value, "ODI", "New")
        End If

        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 AndAlso
            CDbl(IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0)) > 0 Then
            Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text), CLng(Txt_Id_Regiao_Old.Text), Dtp_Dt_Retirada.Value, "ODD", "Old")
        End If
    End Sub

    ''' <summary>
    ''' Non-numeric report or order text is passed as 0, and Other_Report is forwarded unchanged.
    ''' </summary>
    Private Sub Search_Report_Warehouse(Optional ByVal Other_Report As Boolean = False)
        Mod_Query.Set_Dmv_Laudo_Almoxarifado(Me,
                                             CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)),
                                             CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)),
                                             Other_Report,
                                             "",
                                             "")
    End Sub

    ''' <summary>
    ''' Besides the requisition and sequence, the commercial order and sub-order ids are passed,
    ''' each defaulting to 0 when not numeric.
    ''' </summary>
    Private Sub Search_Requisition_Warehouse(Optional ByVal Other_Requisition As Boolean = False)
        Mod_Query.Set_Dmv_Requisicao_Almoxarifado(Me,
                                             CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)),
                                             CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)),
                                             CDbl(IIf(IsNumeric(Txt_Id_Os_Comercial.Text), Txt_Id_Os_Comercial.Text, 0)),
                                             CLng(IIf(IsNumeric(Txt_Id_Sub_Os_Comercial.Text), Txt_Id_Sub_Os_Comercial.Text, 0)),
                                             Other_Requisition,
                                             "")
    End Sub
#End Region

#Region "Verificar"

#Region "Verificar Registro Dados"
    ''' <summary>
    ''' The filter is built as text that joins the current project id and Id, so the check is
    ''' limited to segments of that project.
    ''' </summary>
    Private Function Valid_Exists_Id_Segment_Lower_Voltage_Prj(ByVal Id As Double) As Boolean
        Return Mod_Hand.Valid_Registry_Table(Clas_Objetos.CO_Column_Id_Segmento_Baixa_Tensao,
                                             Clas_Objetos.CO_Table_Prj_Segmento_Baixa_Tensao,
                                              "`id_prj` = " & icls_Parameters_Forms.Id_Project & " AND " &
                                              Clas_Objetos.CO_Column_Id_Segmento_Baixa_Tensao & " = " & Id,
                                              Clas_Main.Integracao.BD_Falcon)

    End Function

    ''' <summary>
    ''' Scans rows in order and stops at the first match. The column name is the segment-id constant
    ''' with its backticks removed, and an empty grid returns False.
    ''' </summary>
    Private Function Valid_Exists_Id_Segment_Lower_Voltage_DataGridView(ByRef DataGridView_Owner As DataGridView, ByVal Id As Double) As Boolean
        Dim lblnReturn As Boolean = False

        For Each Row_Aux As DataGridViewRow In DataGridView_Owner.Rows
            If Row_Aux.Cells(Clas_Objetos.CO_Column_Id_Segmento_Baixa_Tensao.Replace("`", "")).Value = Id Then
                lblnReturn = True
                Exit For
            End If
        Next

        Return lblnReturn
    End Function

    ''' <summary>
    ''' Both this and the requisition check scan the same grid, Dwg_Segmento_Baixa_Tensao_Laudo_Dmv,
    ''' and differ only in the column they compare.
    ''' </summary>
    Private Function Valid_Exists_Id_Report_Warehouse_DataGridView(ByVal Id As Double) As Boolean
        Dim lblnReturn As Boolean = False

        For Each Row_Aux As DataGridViewRow In Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.Rows
            If Row_Aux.Cells("id_laudo_almox").Value = Id Then
                lblnReturn = True
                Exit For
            End If
        Next

        Return lblnReturn
    End Function

    Private Function Valid_Exists_Id_Requisition_Warehouse_DataGridView(ByVal Id As Double) As Boolean
        Dim lblnReturn As Boolean = False

        For Each Row_Aux As DataGridViewRow In Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.Rows
            ' This compares the id_saida_almox column of the shared grid with the late-bound cell
            ' value.
            If Row_Aux.Cells("id_saida_almox").Value = Id Then
                lblnReturn = True
                Exit For
            End If
        Next

        Return lblnReturn
    End Function
#End Region

#End Region

#End Region

#End Region

#End Region

End Class
