' Fills the form's two meter slots from database lookups: the meter taken out ("Old") and the
' meter put in ("New"), each with its region. It also pulls in the related service order, asset
' period and warehouse records. Localizar reads both meter ids and, when a meter has no region,
' falls back to the consumer unit's region before reading the region code and description.
' Localizar_Os_Comercial drives the order-based path: it loads the order, copies the order's date
' into both date pickers, then runs the asset, report and requisition searches in that order,
' because later steps read text boxes that earlier steps filled. Text box values are turned into
' numbers behind IsNumeric guards, so blank or non-numeric text counts as zero.
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_DataGrid
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Mod_Query
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Main.Integracao
Imports Falcon_Sup.Clas_StatusStrip
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Date_Time
Imports Falcon_Sup.Clas_Manipulate_File
Imports Falcon_Dic.Mod_Business_Rules
Partial Public Class Frm_Movimento_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each meter id above zero gets its code and description from the meter table and its region
    ''' id from the meter view. The new-slot region block below sits outside the id check, so it
    ''' runs even when the new id is zero.
    ''' </summary>
    Private Sub Localizar()
        If ilng_id_equipamento_medidor_old > 0 Then
            Txt_Id_Eq_Medidor_Old.Text = ilng_id_equipamento_medidor_old
            Txt_Sg_Eq_Medidor_Old.Text = Get_Value_Field_Table("`sigla`", CO_Table_Eq_Medidor, "`id` = " & ilng_id_equipamento_medidor_old,
                                 System.String.Empty)
            Txt_Ds_Eq_Medidor_Old.Text = Get_Value_Field_Table("`descricao`", CO_Table_Eq_Medidor, "`id` = " & ilng_id_equipamento_medidor_old,
                                 System.String.Empty)
            Txt_Id_Regiao_Old.Text = Get_Value_Field_Table("`id_regiao`", CO_View_Eq_Medidor, "`id` = " & ilng_id_equipamento_medidor_old, 0)

            ' A region of zero or non-numeric text means the meter view gave none, so the consumer
            ' unit's region is used if a unit id above zero is typed. Example: region text "0" and
            ' unit text "15" make the region that of unit 15.
            If CDbl(IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0)) = 0 Then
                If CDbl(IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)) > 0 Then Txt_Id_Regiao_Old.Text = Get_Value_Field_Table("`id_regiao`", CO_View_Un_Consumidor, "`id` = " & CDbl(Txt_Id_Un_Consumidor.Text), 0)
            End If

            Txt_Sg_Regiao_Old.Text = Get_Value_Field_Table("`sigla`", CO_Table_Regiao, "`id` = " & CLng(Txt_Id_Regiao_Old.Text), "")
            Txt_Ds_Regiao_Old.Text = Get_Value_Field_Table("`descricao`", CO_Table_Regiao, "`id` = " & CLng(Txt_Id_Regiao_Old.Text), "")
        End If

        If ilng_id_equipamento_medidor_new > 0 Then
            Txt_Id_Eq_Medidor.Text = ilng_id_equipamento_medidor_new
            Txt_Sg_Eq_Medidor.Text = Get_Value_Field_Table("`sigla`", CO_Table_Eq_Medidor, "`id` = " & ilng_id_equipamento_medidor_new,
                                 System.String.Empty)
            Txt_Ds_Eq_Medidor.Text = Get_Value_Field_Table("`descricao`", CO_Table_Eq_Medidor, "`id` = " & ilng_id_equipamento_medidor_new,
                                 System.String.Empty)
            Txt_Id_Regiao.Text = Get_Value_Field_Table("`id_regiao`", CO_View_Eq_Medidor, "`id` = " & ilng_id_equipamento_medidor_new, 0)
        End If

        ' Runs on every call, so the new region's code and description are always refreshed, with
        ' the consumer unit fallback when no meter region is set.
        If CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) = 0 Then
            If CDbl(IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)) > 0 Then Txt_Id_Regiao.Text = Get_Value_Field_Table("`id_regiao`", CO_View_Un_Consumidor, "`id` = " & CDbl(Txt_Id_Un_Consumidor.Text), 0)
        End If

        Txt_Sg_Regiao.Text = Get_Value_Field_Table("`sigla`", CO_Table_Regiao, "`id` = " & CLng(Txt_Id_Regiao.Text), "")
        Txt_Ds_Regiao.Text = Get_Value_Field_Table("`descricao`", CO_Table_Regiao, "`id` = " & CLng(Txt_Id_Regiao.Text), "")

        Localizar_Dados_Eq_Medidor()
    End Sub

    ''' <summary>
    ''' Loads the record for Id into the controls tied to Table_Name, then runs follow-ups for
    ''' specific tables. Backticks are stripped so quoted and unquoted table names compare equal.
    ''' </summary>
    Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        Dim lstr_Identifier_Un_Consumer As String = String.Empty

        Search_Sub_Table_Default(Id, Table_Name, _
                                 Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True), , CO_Navigate_Broad, , , Nothing)

        '// A typed period also brings its dates and its ODI/ODD orders, as the service order path does.
        If Table_Name.Replace("`", "") = CO_Table_Pat AndAlso Id > 0 Then
            Set_Pat_Period(Me, Id, True, False)
            ' Each movement lookup runs only for a region above zero: the current region uses the
            ' installation date, and the old region uses the removal date.
            If CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) > 0 Then Set_Pat_Det_Movement(Me, Id, CLng(Txt_Id_Regiao.Text), Dtp_Dt_Instalacao.Value, "ODI", "Old")
            If CDbl(IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0)) > 0 Then Set_Pat_Det_Movement(Me, Id, CLng(Txt_Id_Regiao_Old.Text), Dtp_Dt_Retirada.Value, "ODD", "Old")
        End If

        ' The meter table is matched ignoring case and spaces. A meter already in use is refused;
        ' otherwise its details are loaded.
        If Table_Name.Trim.ToLower.Replace("`", "") = CO_Table_Eq_Medidor.Trim.ToLower.Replace("`", "") Then
            If Id > 0 Then
                If IsValid_Meterage_In_Use(Id, IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)) Then
                    ' Finds the consumer unit holding this meter so the error message can show its
                    ' identifier; an empty result leaves that extra line out of the message.
                    lstr_Identifier_Un_Consumer = Get_Value_Field_Table("`zlc`", CO_View_Un_Consumidor, "`id_eq_medidor` = " & Id, System.String.Empty, , True)
                    lstr_Identifier_Un_Consumer = Format_Identifier_Unity_Consumer(lstr_Identifier_Un_Consumer)
                    MessageBox.Show(Message_Eq_Meterage_In_Use & IIf(lstr_Identifier_Un_Consumer.Trim.Length > 0, vbNewLine & "Z.L.C: " & lstr_Identifier_Un_Consumer, ""), _
                                    Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Resetting the new meter fields to id 0 stops the refused meter from staying
                    ' on the form.
                    Txt_Id_Eq_Medidor.Text = "0"
                    Txt_Sg_Eq_Medidor.Clear()
                    Txt_Ds_Eq_Medidor.Clear()
                Else
                    Localizar_Dados_Eq_Medidor()

                    ' Validation runs only once a warehouse report or requisition id is set,
                    ' matching the order-based path.
                    If CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)) > 0 OrElse _
                        CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)) > 0 Then
                        Valida_Informacao()
                    End If
                End If
            End If
        End If

        ' Runs for every table, including the refused-meter case.
        Set_Text_Laudo()
    End Sub

    Private Sub Localizar_Os_Comercial(ByVal Sequencia_Os As Long, ByVal Protocolo As Double, ByVal Sub_Protocolo As Long)
        Dim ldat_dt_control As Date

        ' The flag is False only while Set_Dmv_Os_Comercial fills the form, and is set back to
        ' True right after it returns.
        ibln_control_search = False
        ldat_dt_control = Set_Dmv_Os_Comercial(Me, Sequencia_Os, Protocolo, Sub_Protocolo)
        ibln_control_search = True

        ' Both pickers take the date the order returned, so the asset lookup below starts from
        ' equal dates.
        Dtp_Dt_Instalacao.Value = ldat_dt_control
        Dtp_Dt_Retirada.Value = ldat_dt_control

        Localizar_Patrimonio()
        Localizar_Laudo_Almoxarifado()
        Localizar_Requisicao_Almoxarifado()

        If CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)) > 0 OrElse _
            CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)) > 0 Then
            Valida_Informacao()
        End If
    End Sub

    Private Sub Localizar_Patrimonio()
        ' Picks the asset period by the later of the two dates. Example: installation on day 10
        ' and removal on day 5 gives day 10; equal dates give the installation date.
        Set_Pat_Id(Me, IIf(Dtp_Dt_Instalacao.Value >= Dtp_Dt_Retirada.Value, Dtp_Dt_Instalacao.Value, Dtp_Dt_Retirada.Value), _
                   True, 0, 1)

        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 AndAlso _
            CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) > 0 Then
            ' Needs both an asset id and a region above zero; otherwise no movement is looked up
            ' for that slot.
            Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text), CLng(Txt_Id_Regiao.Text), Dtp_Dt_Instalacao.Value, "ODI", "Old")
        End If

        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 AndAlso _
            CDbl(IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0)) > 0 Then
            Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text), CLng(Txt_Id_Regiao_Old.Text), Dtp_Dt_Retirada.Value, "ODD", "Old")
        End If
    End Sub

    Private Sub Localizar_Laudo_Almoxarifado(Optional ByVal Outro_Laudo As Boolean = False)
        ' Passes the typed report id (0 when blank) and the order sequence. The detail grid then
        ' loads from the warehouse database only if a report id above zero results, and the report
        ' text is refreshed.
        Set_Dmv_Laudo_Almoxarifado(Me, CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)), CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)), Outro_Laudo)

        If CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)) > 0 Then
            Load_Sub_Tables_DataGridView(CO_Table_Report_Details_Warehouse, _
                                         New System.Windows.Forms.DataGridView() {Dwg_Laudo_Det_Almox}, _
                                         Get_Criterion_Report_Details_Warehouse(CDbl(Txt_Id_Laudo_Almox.Text)), _
                                         , False, Nothing, BD_Almox)

            Set_Text_Laudo()
        End If
    End Sub

    Private Sub Localizar_Requisicao_Almoxarifado()
        ' Works like the report search, but also matches on the order id and sub-order id. Its
        ' detail grid loads only when a requisition id above zero results.
        Set_Dmv_Requisicao_Almoxarifado(Me, CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)), CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)), CDbl(IIf(IsNumeric(Txt_Id_Os_Comercial.Text), Txt_Id_Os_Comercial.Text, 0)), CLng(IIf(IsNumeric(Txt_Id_Sub_Os_Comercial.Text), Txt_Id_Sub_Os_Comercial.Text, 0)))

        If CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)) > 0 Then
            Load_Sub_Tables_DataGridView(CO_Table_Out_Details_Warehouse, _
                                         New System.Windows.Forms.DataGridView() {Dwg_Saida_Det_Almox}, _
                                         Get_Criterion_Out_Details_Warehouse(CDbl(Txt_Id_Saida_Almox.Text)), _
                                         , False, Nothing, BD_Almox)
        End If
    End Sub

    Private Sub Localizar_Dados_Eq_Medidor()
        ' Each meter slot loads separately and is skipped when its id is zero or non-numeric, so a
        ' form with only one meter filled still gets that meter's details.
        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor_Old.Text), Txt_Id_Eq_Medidor_Old.Text, 0)) > 0 Then Set_Dmv_Eq_Meterage(Me, CDbl(Txt_Id_Eq_Medidor_Old.Text), "Old")
        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)) > 0 Then Set_Dmv_Eq_Meterage(Me, CDbl(Txt_Id_Eq_Medidor.Text), "New")
    End Sub
End Class
