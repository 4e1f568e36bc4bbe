Imports Falcon_Sup

'// Movimentações (DMV): parâmetros de uma movimentação e consultas de situação usadas pelas janelas de movimento.
Public Module Clas_Dmv

#Region "Parâmetros"

    '// Dados de uma movimentação de um item (ramal, medidor, unidade consumidora). Estrutura: as janelas declaram
    '// "Dim p As Dmv_Parameters = Nothing" e preenchem os campos, e passam Nothing quando não há item.
    Public Structure Dmv_Parameters
        Public Id_Table As String, Sg_Table As String, Ds_Table As String
        Public Id_Unity As Double, Ds_Unity As String, Amount_Unity As Integer
        Public Dt_Moviment As Date, Dt_Install As Date, Dt_Retired As Date
        Public Dt_Conection As Object, Dt_Turn_Off As Object, Dt_Deactivates As Object
        Public Id_Type_Eq_Movement As Object, Sg_Type_Eq_Movement As String, Ds_Type_Eq_Movement As String
        Public Id_Type_Unc_Movement As String, Sg_Type_Unc_Movement As String, Ds_Type_Unc_Movement As String
        Public Id_Type_Motive_Moviment As Object, Sg_Type_Motive_Moviment As String, Ds_Type_Motive_Moviment As String
        Public Id_Type_Situation_Dmv As String, Sg_Type_Situation_Dmv As String, Ds_Type_Situation_Dmv As String
        Public Id_Situation_Table As Object, Sg_Situation_Table As String, Ds_Situation_Table As String
        Public Id_Position_Table As Object, Sg_Position_Table As String, Ds_Position_Table As String
        Public Observation As String, Validation As String, Notion As String, Rule_Mov As String
        Public Deactivates As Boolean
        Public Id_Pat As Double, Ds_Pat As String, Id_Pat_Det As Object
        Public Pat_Model As String, Pat_Orden As String, Pat_Sub_Orden As String
        Public Id_Prj As Double?, Sg_Prj As String, Ds_Prj As String
        Public Id_Sequence_Os As Double, Protocol As Double, SubProtocol As Integer
        Public Id_Region As Double, Sg_Region As String, Ds_Region As String
        Public Id_Report_Warehouse As Integer, Ds_Report_Warehouse As String
        Public Id_Out_Warehouse As Integer, Ds_Out_Warehouse As String
        Public Id_Material_Warehouse As Object, Ds_Material_Warehouse As String
        Public Id_Material_Warehouse_Phase As Double, Ds_Material_Warehouse_Phase As String
        Public Id_Material_Warehouse_Neutral As Double, Ds_Material_Warehouse_Neutral As String
        Public Id_Segment_Conductor As Double, Sg_Segment_Conductor As String, Ds_Segment_Conductor As String
        Public Amount_Phases As Integer, Amount_Yarn As Integer
        Public Vl_Length As Double, Vl_Total_Length As Double, Vl_Length_Extra As Integer, Vl_Kilometer_Grid As Integer
        Public Vl_Total_Kilo_Phase As Double, Vl_Total_Kilo_Neutral As Double
        Public Identifier_Zone As String, Identifier_Book As String, Identifier_Account As String
    End Structure

#End Region

#Region "Consultas"

    '// Situação atual do ramal de ligação (0 quando não existe).
    Public Function Get_Call_Extension_Situation(ByVal pId As Long) As Double
        Return Val(Mv_Value("SELECT `id_situacao_ramal_ligacao` AS `v` FROM `ramal_ligacao` WHERE `id` = ?", pId) & "")
    End Function

    '// Situação atual do medidor (0 quando não existe).
    Public Function Get_Eq_Meterage_Situation(ByVal pId As Long) As Double
        Return Val(Mv_Value("SELECT `id_situacao_eq_medidor` AS `v` FROM `eq_medidor` WHERE `id` = ?", pId) & "")
    End Function

    '// Id do detalhe do patrimônio (ordem ODI/ODD) da região informada; 0 quando não há.
    Public Function Get_Id_Pat_Det_Movement(ByVal pId_Pat As Object, ByVal pId_Region As Long, ByVal pModel As String) As Integer
        Return CInt(Val(Mv_Value("SELECT `id` AS `v` FROM `pat_det` WHERE `id_pat` = ? AND `id_regiao` = ? AND `modelo_ordem_bd_vida` = ? ORDER BY `id` DESC LIMIT 1",
                                 Val(pId_Pat & ""), pId_Region, pModel) & ""))
    End Function

#End Region

End Module
