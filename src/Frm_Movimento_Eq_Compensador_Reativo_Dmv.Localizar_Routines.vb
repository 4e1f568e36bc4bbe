' Fills the reactive compensator movement form from lookups. A commercial service order sets both
' dates, then the asset period with its ODI/ODD movements, then the warehouse report and the
' warehouse request, in that order. A sub-table lookup goes through a default search and then
' through branches chosen by table name. Every step reads ids from the form's textboxes that
' earlier steps may have written, so the call order matters. Any textbox that is not numeric
' counts as 0, which skips the step that depends on it. Validation runs only when a warehouse
' report id or warehouse output id is positive.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos

Partial Public Class Frm_Movimento_Eq_Compensador_Reativo_Dmv
    Inherits System.Windows.Forms.Form

#Region "Sub Tabelas"
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)

        ' The default search runs first, so the branches below read textboxes it may just have
        ' filled. Backticks are stripped from the table name before every comparison.
        Call Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), "", CO_Navigate_Broad, "", "", Nothing)

        '// A typed period also brings its dates and its ODI/ODD orders, as Localizar_Patrimonio does.
        If Table_Name.Replace("`", "") = CO_Table_Pat AndAlso Id > 0 Then
            Call Set_Pat_Period(Me, Id, True, False)
            ' ODI pairs the installation date with the current region. The next line pairs ODD
            ' with the removal date and the old region.
            If CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) > 0 Then Call Set_Pat_Det_Movement(Me, Id, CLng(Txt_Id_Regiao.Text), Dtp_Dt_Instalacao.Value, "ODI", "Old")
            If CDbl(IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0)) > 0 Then Call Set_Pat_Det_Movement(Me, Id, CLng(Txt_Id_Regiao_Old.Text), Dtp_Dt_Retirada.Value, "ODD", "Old")
        End If

        '-Carrega dados da sub tabela Tabela de Eq_Compensador_Reativo---------------------------------------------------------
        If Table_Name.Trim.ToLower.Replace("`", "") = CO_Table_Eq_Compensador_Reativo.Trim.ToLower.Replace("`", "") Then
            ' The old equipment and the new equipment are loaded before the warehouse ids are
            ' checked for validation.
            Call Localizar_Dados_Eq_Compensador_Reativo()
            If CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)) > 0 OrElse _
                CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)) > 0 Then
                Call Valida_Informacao()
            End If
        End If

        ' Runs for every table name, including names that match neither branch above.
        Call Set_Text_Laudo()

    End Sub
#End Region

#Region "Rotina de Busca"
    Private Sub Localizar_Os_Comercial(ByVal Sequencia_Os As Long, ByVal Protocolo As Double, ByVal Sub_Protocolo As Long)
        ' The flag stays False only while Set_Dmv_Os_Comercial runs and is set True again right
        ' after it.
        ibln_control_search = False
        Dim ldt_dt_inicial As Date = Set_Dmv_Os_Comercial(Me, Sequencia_Os, Protocolo, Sub_Protocolo)
        ibln_control_search = True

        ' Both pickers get the order's start date, so Localizar_Patrimonio searches from that
        ' date.
        Dtp_Dt_Instalacao.Value = ldt_dt_inicial
        Dtp_Dt_Retirada.Value = ldt_dt_inicial

        'Carrega dados do patrimônio
        Call Localizar_Patrimonio()

        'Carrega dados do laudo do almoxarifado
        Call Localizar_Laudo_Almoxarifado()

        'Carrega dados do pedido de almoxarifado
        Call Localizar_Requisicao_Almoxarifado()

        If CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)) > 0 OrElse _
            CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)) > 0 Then
            Call Valida_Informacao()
        End If

    End Sub
    Private Sub Localizar_Patrimonio()
        ' The asset is looked up at the later of the two dates. For example, an installation on
        ' the 10th and a removal on the 5th search from the 10th.
        Call Set_Pat_Id(Me, CDate(IIf(Dtp_Dt_Instalacao.Value >= Dtp_Dt_Retirada.Value, Dtp_Dt_Instalacao.Value, Dtp_Dt_Retirada.Value)), True, 0, 0)

        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) > 0 Then
            ' A movement is loaded only when both the asset id and the region id are positive.
            Call Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text), CLng(Txt_Id_Regiao.Text), Dtp_Dt_Instalacao.Value, "ODI", "Old")
        End If
        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0)) > 0 Then
            Call Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text), CLng(Txt_Id_Regiao_Old.Text), Dtp_Dt_Retirada.Value, "ODD", "Old")
        End If
    End Sub
    Private Sub Localizar_Laudo_Almoxarifado(Optional ByVal Outro_Laudo As Boolean = False)
        ' A non-numeric report id or sequence is passed as 0.
        Call Set_Dmv_Laudo_Almoxarifado(Me, CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)), CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)), Outro_Laudo, "", "")

        If CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)) > 0 Then
            ' The detail grid reads from the warehouse database, and only when the report lookup
            ' left a positive id.
            Call Load_Sub_Tables_DataGridView(CO_Table_Report_Details_Warehouse, _
                                      New DataGridView() {Dwg_Laudo_Det_Almox}, _
                                          Get_Criterion_Report_Details_Warehouse(CDbl(Txt_Id_Laudo_Almox.Text)), _
                                          "", False, Nothing, Falcon_Sup.Clas_Main.Integracao.BD_Almox, False, -1, False)
        End If

    End Sub

    Private Sub Localizar_Requisicao_Almoxarifado()
        Call Set_Dmv_Requisicao_Almoxarifado(Me, CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)), CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)), CDbl(IIf(IsNumeric(Txt_Id_Os_Comercial.Text), Txt_Id_Os_Comercial.Text, 0)), CLng(IIf(IsNumeric(Txt_Id_Sub_Os_Comercial.Text), Txt_Id_Sub_Os_Comercial.Text, 0)), False, "")
        If CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)) > 0 Then
            ' As with the report, the output details load only for a positive output id.
            Call Load_Sub_Tables_DataGridView(CO_Table_Out_Details_Warehouse, _
                                              New DataGridView() {Dwg_Saida_Det_Almox}, _
                                                  Get_Criterion_Out_Details_Warehouse(CDbl(Txt_Id_Saida_Almox.Text)), _
                                                  "", False, Nothing, Falcon_Sup.Clas_Main.Integracao.BD_Almox, False, -1, False)
        End If
    End Sub
    ''' <summary>
    ''' Old equipment is loaded with the "Old" tag and new equipment with the "New" tag, each only
    ''' when its id is positive.
    ''' </summary>
    Private Sub Localizar_Dados_Eq_Compensador_Reativo()
        'Carrega dados do equipamento de compensador reativo
        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Compensador_Reativo_Old.Text), Txt_Id_Eq_Compensador_Reativo_Old.Text, 0)) > 0 Then _
            Call Set_Dmv_Eq_Compensator_Reactive(Me, CDbl(Txt_Id_Eq_Compensador_Reativo_Old.Text), "Old")
        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Compensador_Reativo.Text), Txt_Id_Eq_Compensador_Reativo.Text, 0)) > 0 Then _
            Call Set_Dmv_Eq_Compensator_Reactive(Me, CDbl(Txt_Id_Eq_Compensador_Reativo.Text), "New")
    End Sub

#End Region

End Class
