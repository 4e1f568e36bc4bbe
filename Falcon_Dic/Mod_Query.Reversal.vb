Imports Falcon_Sup

'// Estorno de movimentações (Frm_Movimento_Controle_Dmv): o item volta à situação, à data e à unidade que a linha
'// <item>_dmv guarda de antes do movimento, como em Upd_Eq_Meterage_Situation / Upd_Segment_Lower_Voltage_Situation.
Partial Public Module Mod_Query

#Region "Upd_* do estorno"

    '// Situação e data do item: pInstalled grava a data de instalação (sem a de retirada) e liga o item à unidade (e a
    '// unidade que guarda o item, ex.: un_consumidor.id_conjunto_medicao, volta a apontá-lo); senão grava a de retirada
    '// (sem a de instalação) e o tira da unidade.
    Private Function Mv_Upd_Item_Unit_Situation(ByVal pItem As String, ByVal pUnit As String, ByVal pId As Double, ByVal pId_Unit As Double,
                                                ByVal pSituation As Double, ByVal pDate As Date, ByVal pInstalled As Boolean) As Boolean
        If pId <= 0 Then Return True
        Dim lDate As Object = If(Mv_Date(pDate), DBNull.Value)
        Dim lValues As Dictionary(Of String, Object) = Mv_Dic("id_situacao_" & pItem, pSituation, "dt_movimentacao", lDate)
        lValues("dt_instalacao") = If(pInstalled, lDate, DBNull.Value)
        lValues("dt_retirado") = If(pInstalled, DBNull.Value, lDate)
        If pUnit.Length > 0 Then lValues("id_" & pUnit) = If(pInstalled AndAlso pId_Unit > 0, CObj(pId_Unit), DBNull.Value)
        If Not Mv_Update(pItem, pId, lValues) Then Return False
        If Mv_Columns(pItem & "_dlo").Count > 0 AndAlso Not Mv_Update(pItem & "_dlo", pId, lValues) Then Return False
        If pUnit.Length > 0 AndAlso pId_Unit > 0 AndAlso Mv_Columns(pUnit).Contains("id_" & pItem) Then
            If pInstalled Then
                Clas_MySQL.Execute_Parameters("UPDATE `" & pUnit & "` SET `id_" & pItem & "` = ? WHERE `id` = ?", pId, pId_Unit)
            Else
                Clas_MySQL.Execute_Parameters("UPDATE `" & pUnit & "` SET `id_" & pItem & "` = 0 WHERE `id` = ? AND `id_" & pItem & "` = ?", pId_Unit, pId)
            End If
        End If
        Return True
    End Function

    Public Function Upd_Eq_Transformer_Situation(ByVal pId As Double, ByVal pSituation As Double, ByVal pDate As Date, ByVal pInstalled As Boolean, ByVal pId_Unit As Double) As Boolean
        Return Mv_Upd_Item_Unit_Situation("eq_transformador", "un_transformador", pId, pId_Unit, pSituation, pDate, pInstalled)
    End Function

    '// A chave volta à unidade em que a movimentação a pôs (seccionador, transformador, regulador ou compensador).
    Public Function Upd_Eq_Disconnector_Situation(ByVal pId As Double, ByVal pSituation As Double, ByVal pDate As Date, ByVal pInstalled As Boolean, ByVal pId_Unit As Double,
                                                  Optional ByVal pUnit As String = "un_seccionador") As Boolean
        Return Mv_Upd_Item_Unit_Situation("eq_seccionador", pUnit.Replace("`", "").ToLower, pId, pId_Unit, pSituation, pDate, pInstalled)
    End Function

    Public Function Upd_Eq_Regulator_Situation(ByVal pId As Double, ByVal pSituation As Double, ByVal pDate As Date, ByVal pInstalled As Boolean, ByVal pId_Unit As Double) As Boolean
        Return Mv_Upd_Item_Unit_Situation("eq_regulador", "un_regulador", pId, pId_Unit, pSituation, pDate, pInstalled)
    End Function

    Public Function Upd_Eq_Compensator_Reactive_Situation(ByVal pId As Double, ByVal pSituation As Double, ByVal pDate As Date, ByVal pInstalled As Boolean, ByVal pId_Unit As Double) As Boolean
        Return Mv_Upd_Item_Unit_Situation("eq_compensador_reativo", "un_compensador_reativo", pId, pId_Unit, pSituation, pDate, pInstalled)
    End Function

    Public Function Upd_Conjunct_Meterage_Situation(ByVal pId As Double, ByVal pSituation As Double, ByVal pDate As Date, ByVal pInstalled As Boolean, ByVal pId_Unit As Double) As Boolean
        Return Mv_Upd_Item_Unit_Situation("conjunto_medicao", "un_consumidor", pId, pId_Unit, pSituation, pDate, pInstalled)
    End Function

    Public Function Upd_Notable_Point_Situation(ByVal pId As Double, ByVal pSituation As Double, ByVal pDate As Date, ByVal pInstalled As Boolean) As Boolean
        Return Mv_Upd_Item_Unit_Situation("ponto_notavel", "", pId, 0, pSituation, pDate, pInstalled)
    End Function

    Public Function Upd_Segment_Medium_Voltage_Situation(ByVal pId As Double, ByVal pSituation As Double, ByVal pDate As Date, ByVal pInstalled As Boolean) As Boolean
        Return Mv_Upd_Item_Unit_Situation("segmento_media_tensao", "", pId, 0, pSituation, pDate, pInstalled)
    End Function

    '// Ativa/desativa o item no projeto (prj_<item>), como Upd_Prj_Segment_Lower_Voltage_Active.
    Private Function Mv_Upd_Prj_Active(ByVal pItem As String, ByVal pId_Prj As Double, ByVal pId As Double, ByVal pActive As Boolean) As Boolean
        If pId_Prj <= 0 OrElse pId <= 0 Then Return True
        Clas_MySQL.Execute_Parameters("UPDATE `prj_" & pItem & "` SET `ativo` = ? WHERE `id_prj` = ? AND `id_" & pItem & "` = ?", If(pActive, 1, 0), pId_Prj, pId)
        Return True
    End Function

    Public Function Upd_Prj_Notable_Point_Active(ByVal pId_Prj As Double, ByVal pId_Notable_Point As Double, ByVal pActive As Boolean) As Boolean
        Return Mv_Upd_Prj_Active("ponto_notavel", pId_Prj, pId_Notable_Point, pActive)
    End Function

    Public Function Upd_Prj_Segment_Medium_Voltage_Active(ByVal pId_Prj As Double, ByVal pId_Segment As Double, ByVal pActive As Boolean) As Boolean
        Return Mv_Upd_Prj_Active("segmento_media_tensao", pId_Prj, pId_Segment, pActive)
    End Function

    '// Situação e posição da unidade consumidora; a data da movimentação estornada passa a pDate: ligada (pTurn_On),
    '// a de desligamento e a de desativação; desligada, a de ligação e a de conexão.
    Public Function Upd_Un_Consumer_Situation(ByVal pId As Double, ByVal pSituation As Double, ByVal pDate As Date, ByVal pPosition As Double, ByVal pTurn_On As Boolean) As Boolean
        Dim lDate As Object = If(Mv_Date(pDate), DBNull.Value)
        Dim lValues As Dictionary(Of String, Object) = Mv_Dic("id_situacao_un_consumidor", pSituation, "id_posicao_un_consumidor", pPosition)
        If pTurn_On Then lValues("dt_desligamento") = lDate : lValues("dt_desativacao") = lDate Else lValues("dt_ligacao") = lDate : lValues("dt_conexao") = lDate
        Return Mv_Update("un_consumidor", pId, lValues) And Mv_Update("un_consumidor_dlo", pId, lValues)
    End Function

    '// Estorno do desligamento: o medidor ou o ramal (pItem) que a unidade tinha volta como a sua retirada nesse dia (a
    '// linha <item>_dmv incluída) o guardou: situação e data de instalação, sem a de retirada, ligado à unidade; essa
    '// retirada fica estornada, com o seu controle. Sem retirada (ramal de várias unidades) não há o que restaurar.
    Public Function Upd_Un_Consumer_Item_Reverse(ByVal pItem As String, ByVal pId As Double, ByVal pId_Unit As Double, ByVal pDate As Date,
                                                 ByVal pType_Reverse As Object, ByVal pObservation As String, ByVal pId_Pat As Double) As Boolean
        Dim lDmv As DataTable = Mv_Table("SELECT `id`, `id_situacao_" & pItem & "`, `dt_instalacao` FROM `" & pItem & "_dmv` WHERE `id_" & pItem & "` = ? AND `id_un_consumidor` = ?" &
                                         " AND `id_tipo_eq_movimento` <> 1 AND `id_tipo_situacao_dmv` = ? AND DATE(`dt_movimento`) = ? ORDER BY `id` DESC LIMIT 1",
                                         pId, pId_Unit, Id_Type_Movement_Situation_Include, pDate.Date)
        If pId <= 0 OrElse lDmv.Rows.Count = 0 Then Return True
        With lDmv.Rows(0)
            Return Mv_Upd_Item_Unit_Situation(pItem, "un_consumidor", pId, pId_Unit, Mv_Num(.Item(1)), If(Mv_Date(.Item(2)), Nothing), True) AndAlso
                   Add_Control_Dmv(.Item(0), pItem & "_dmv", Id_Type_Movement_Situation_Reverse, pType_Reverse, pObservation, pId_Pat) AndAlso
                   Upd_Situation_Tables_Dmv(pItem & "_dmv", .Item(0), Id_Type_Movement_Situation_Reverse)
        End With
    End Function

#End Region

End Module
