' These private routines look up records for a regulator equipment movement. Each reads
' identifiers from the form's text boxes, treats non-numeric text as zero, and passes the form
' itself to shared helper routines. The patrimony lookup runs first and then requests details for
' the installation side and the removal side. The warehouse lookups also load a detail grid from
' the warehouse database, but only when the entered id is positive.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_DataGrid
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Clas_Main

Partial Public Class Frm_Movimento_Eq_Regulador_Dmv
    Inherits System.Windows.Forms.Form

#Region " Functions "

    Private Sub Localizar_Patrimonio()

        ' The later of the two picker dates is passed, so equal dates pick the installation date.
        ' This call runs even when no ids are entered.
        Call Set_Pat_Id(Me, IIf(Dtp_Dt_Instalacao.Value >= Dtp_Dt_Retirada.Value, Dtp_Dt_Instalacao.Value, Dtp_Dt_Retirada.Value), True, 0, 0)

        ' Runs after Set_Pat_Id, so Txt_Id_Pat is re-read here. Both ids must be positive: "12"
        ' with "abc" skips the call, because "abc" becomes 0.
        If IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0) > 0 AndAlso
           IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0) > 0 Then Call Set_Pat_Det_Movement(Me, Txt_Id_Pat.Text, Txt_Id_Regiao.Text, Dtp_Dt_Instalacao.Value, "ODI", "Old")

        ' The removal side uses the old region, the removal date and "ODD".
        If IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0) > 0 AndAlso
           IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0) > 0 Then Call Set_Pat_Det_Movement(Me, Txt_Id_Pat.Text, Txt_Id_Regiao_Old.Text, Dtp_Dt_Retirada.Value, "ODD", "Old")

    End Sub

    Private Sub Localizar_Laudo_Almoxarifado(Optional ByVal Outro_Laudo As Boolean = False)

        ' A blank or non-numeric field is sent as 0.
        Call Set_Dmv_Laudo_Almoxarifado(Me, IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0), IIf(IsNumeric(Txt_Sequencia_Os.Text),
                                        Txt_Sequencia_Os.Text, 0), Outro_Laudo, "", "")

        ' Txt_Id_Laudo_Almox is read again after the helper call, so the grid loads only if it
        ' still holds a positive id.
        If IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0) > 0 Then Call Load_Sub_Tables_DataGridView(CO_Table_Report_Details_Warehouse,
            New System.Windows.Forms.DataGridView() {Dwg_Laudo_Det_Almox}, Get_Criterion_Report_Details_Warehouse(Txt_Id_Laudo_Almox.Text), "", False, Nothing, Integracao.BD_Almox, False, -1, False)

    End Sub

    Private Sub Localizar_Requisicao_Almoxarifado()

        Call Set_Dmv_Requisicao_Almoxarifado(Me, IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0), IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0),
                                             IIf(IsNumeric(Txt_Id_Os_Comercial.Text), Txt_Id_Os_Comercial.Text, 0), IIf(IsNumeric(Txt_Id_Sub_Os_Comercial.Text), Txt_Id_Sub_Os_Comercial.Text,
                                             0), False, "")

        ' Loads the detail grid only when the exit id is positive after the helper call.
        If IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0) > 0 Then Call Load_Sub_Tables_DataGridView(CO_Table_Out_Details_Warehouse,
            New System.Windows.Forms.DataGridView() {Dwg_Saida_Det_Almox}, Get_Criterion_Out_Details_Warehouse(Txt_Id_Saida_Almox.Text), "", False, Nothing, Integracao.BD_Almox, False, -1, False)

    End Sub

    Private Sub Localizar_Dados_Eq_Regulador()

        ' The old unit is looked up before the new one. Each is skipped on its own when its id is
        ' zero or not numeric.
        If IIf(IsNumeric(Txt_Id_Eq_Regulador_Old.Text), Txt_Id_Eq_Regulador_Old.Text, 0) > 0 Then Call Set_Dmv_Eq_Regulator(Me, Txt_Id_Eq_Regulador_Old.Text, "Old")
        If IIf(IsNumeric(Txt_Id_Eq_Regulador.Text), Txt_Id_Eq_Regulador.Text, 0) > 0 Then Call Set_Dmv_Eq_Regulator(Me, Txt_Id_Eq_Regulador.Text, "New")

    End Sub

#End Region

End Class
