Imports Falcon_Sup
Imports Falcon_Dic

'// Regras de movimentação (Falcon_Dic): cada tipo de movimento grava suas linhas e muda o item e o patrimônio;
'// o estorno da janela de controle desfaz um; as validações recusam data fora do período e perfil sem permissão.
Public Class DicMovementTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so Connect runs before every test.
    ''' </summary>
    Public Sub New()
        Test_Connection.Connect()
    End Sub

    '// Medidor antigo instalado na unidade, medidor novo no almoxarifado e a ordem ODI do patrimônio.
    Private Shared Sub Meters(ByRef pUnit As Double, ByRef pOld As Double, ByRef pNew As Double, ByRef pPat_Det As Double)
        pUnit = Add("un_consumidor", "descricao", "UC teste", "zlc", "00101000001")
        pOld = Add("eq_medidor", "descricao", "antigo", "id_situacao_eq_medidor", Mod_Business_Rules.Id_Eq_Meterage_Situation_Installed)
        pNew = Add("eq_medidor", "descricao", "novo", "id_situacao_eq_medidor", Mod_Business_Rules.Id_Eq_Meterage_Situation_In_Warehouse)
        ' Links the old meter to the unit, giving the replacement a meter to remove.
        Mod_Query.Upd_Un_Consumer_Eq_Meterage(pOld, pUnit)
        ' The 2024 period contains the movement date 3/10/2024 used by the tests.
        Dim lPat As Double = Add("pat", "descricao", "Período", "dt_inicio", #1/1/2024#, "dt_termino", #12/31/2024#)
        ' The pat_det carries the ODI order code "ODI-77", which the replacement is expected to
        ' copy into eq_medidor_pat.
        pPat_Det = Add("pat_det", "id_pat", lPat, "id_regiao", 1, "modelo_ordem_bd_vida", "ODI", "cod_ordem_bd_vida", "ODI-77")
    End Sub

    <Fact>
    Public Sub Meter_Replace_Writes_Install_And_Removal_Rows_And_Moves_The_Meter()
        Dim lUnit, lOld, lNew, lPat_Det As Double
        Meters(lUnit, lOld, lNew, lPat_Det)

        ' The new meter is passed first and the old one second, under the replace rule, with
        ' lPat_Det in the position for the patrimony detail.
        Assert.True(Mod_Query.Add_Eq_Meterage_Dmv(lNew, lOld, lUnit, #3/10/2024#, #3/10/2024#, Clas_Objetos.CO_Rule_Mov_Eq_Replace, 1, 1, False, 1, 1, "troca", 0,
                                                  0, 0, 0, lPat_Det, 0, 0, "", 0, "", "", ""))

        '// A retirada é a linha pai e guarda a situação de antes, que o estorno restaura.
        Dim lParent As Double = CDbl(Db("SELECT `id` FROM `eq_medidor_dmv` WHERE `id_eq_medidor` = ?", lOld))
        ' The new meter's movement row points at the removal row through id_parent.
        Assert.Equal(lParent, CDbl(Db("SELECT `id_parent` FROM `eq_medidor_dmv` WHERE `id_eq_medidor` = ?", lNew)))
        Assert.Equal(Mod_Business_Rules.Id_Eq_Meterage_Situation_Installed, CDbl(Db("SELECT `id_situacao_eq_medidor` FROM `eq_medidor_dmv` WHERE `id` = ?", lParent)))
        ' After the replacement, the unit points at the new meter and the old meter is back in the
        ' warehouse.
        Assert.Equal(lNew, CDbl(Db("SELECT `id_eq_medidor` FROM `un_consumidor` WHERE `id` = ?", lUnit)))
        Assert.Equal(Mod_Business_Rules.Id_Eq_Meterage_Situation_In_Warehouse, CDbl(Db("SELECT `id_situacao_eq_medidor` FROM `eq_medidor` WHERE `id` = ?", lOld)))
        Assert.Equal("ODI-77", Db("SELECT `odi` FROM `eq_medidor_pat` WHERE `id` = ?", lNew))
    End Sub

    <Fact>
    Public Sub Reverse_As_The_Control_Window_Does_Restores_The_Old_Meter()
        Dim lUnit, lOld, lNew, lPat_Det As Double
        Meters(lUnit, lOld, lNew, lPat_Det)
        ' This shorter call has no pat_det, and its return value is not checked. It only sets up
        ' the movement to be reversed.
        Mod_Query.Add_Eq_Meterage_Dmv(lNew, lOld, lUnit, #3/10/2024#, #3/10/2024#, Clas_Objetos.CO_Rule_Mov_Eq_Replace, 1, 1, False, 1, 1, "", 0)
        ' MAX(id) picks the latest movement row of the old meter.
        Dim lId As Double = CDbl(Db("SELECT MAX(`id`) FROM `eq_medidor_dmv` WHERE `id_eq_medidor` = ?", lOld))
        '// Estornos de uma execução anterior a uma recarga de eq_medidor_dmv apontariam para o mesmo id.
        Clas_MySQL.Execute_Parameters("DELETE FROM `controle_dmv` WHERE `id_dmv` = ? AND `tabela` = 'eq_medidor_dmv'", lId)

        '// Os passos de Frm_Movimento_Controle_Dmv.Reverse_Dmv para o medidor.
        Assert.True(Mod_Query.Add_Control_Dmv(lId, "eq_medidor_dmv", Mod_Business_Rules.Id_Type_Movement_Situation_Reverse, 1, "estorno", 0))
        ' The order follows the window: mark the movement as reversed, send the new meter back to
        ' the warehouse, reinstall the old meter on the movement date, then point the unit back at
        ' it.
        Assert.True(Mod_Query.Upd_Situation_Tables_Dmv("eq_medidor_dmv", lId, Mod_Business_Rules.Id_Type_Movement_Situation_Reverse))
        Assert.True(Mod_Query.Upd_Eq_Meterage_Situation(lNew, Mod_Business_Rules.Id_Eq_Meterage_Situation_In_Warehouse, Nothing, 0, False))
        Assert.True(Mod_Query.Upd_Eq_Meterage_Situation(lOld, Mod_Business_Rules.Id_Eq_Meterage_Situation_Installed, #3/10/2024#, 0, True))
        Assert.True(Mod_Query.Upd_Un_Consumer_Eq_Meterage(lOld, lUnit))

        Assert.Equal(lOld, CDbl(Db("SELECT `id_eq_medidor` FROM `un_consumidor` WHERE `id` = ?", lUnit)))
        Assert.Equal(Mod_Business_Rules.Id_Type_Movement_Situation_Reverse, CDbl(Db("SELECT `id_tipo_situacao_dmv` FROM `eq_medidor_dmv` WHERE `id` = ?", lId)))
        ' Exactly one control row is expected, which the DELETE above guarantees by removing stale
        ' rows for this id.
        Assert.Equal(1.0, CDbl(Db("SELECT COUNT(*) FROM `controle_dmv` WHERE `id_dmv` = ? AND `tabela` = 'eq_medidor_dmv'", lId)))
    End Sub

    <Fact>
    Public Sub Segment_Replace_From_The_Window_Grids_Installs_One_And_Retires_The_Other()
        Dim lOld As Double = Add("segmento_baixa_tensao", "descricao", "antigo", "id_situacao_segmento_baixa_tensao", Mod_Business_Rules.Id_Segment_Lower_Voltage_Situation_Installed)
        Dim lNew As Double = Add("segmento_baixa_tensao", "descricao", "novo", "id_situacao_segmento_baixa_tensao", 5)
        Dim lGrids As New List(Of DataGridView)
        ' The grids are built new first, then old, so lGrids(0) is the installed segment and
        ' lGrids(1) the removed one.
        For Each lId As Double In {lNew, lOld}
            ' Turning off AllowUserToAddRows leaves Rows(0) as the only row, with no placeholder
            ' new row.
            Dim lGrid As New DataGridView With {.AllowUserToAddRows = False}
            For Each lCol As String In {"id", "id_segmento_baixa_tensao", "dt_movimento", "id_tipo_eq_movimento", "id_regiao", "id_situacao_segmento_baixa_tensao"}
                lGrid.Columns.Add(lCol, lCol)
            Next
            ' Each row starts with id 0. The new segment gets movement type 1 and situation 5; the
            ' old one gets 3 and 1.
            lGrid.Rows.Add(0, lId, #5/2/2024#, If(lId = lNew, 1, 3), 1, If(lId = lNew, 5, 1))
            lGrids.Add(lGrid)
        Next

        ' Both optional arguments are passed as Nothing; only the two grids drive the movement.
        Assert.True(Mod_Query.Add_Segment_Lower_Voltage_Dmv(lGrids(0), lGrids(1), Nothing, Nothing))

        Assert.Equal(Mod_Business_Rules.Id_Segment_Lower_Voltage_Situation_Installed, CDbl(Db("SELECT `id_situacao_segmento_baixa_tensao` FROM `segmento_baixa_tensao` WHERE `id` = ?", lNew)))
        ' The retired segment is expected to end at situation 4.
        Assert.Equal(4.0, CDbl(Db("SELECT `id_situacao_segmento_baixa_tensao` FROM `segmento_baixa_tensao` WHERE `id` = ?", lOld)))
        ' After the save, the grids' id cells are expected to hold the written movement ids. The
        ' new row's id_parent must equal the old row's id.
        Assert.Equal(CDbl(lGrids(1).Rows(0).Cells("id").Value), CDbl(Db("SELECT `id_parent` FROM `segmento_baixa_tensao_dmv` WHERE `id` = ? AND `id_segmento_baixa_tensao` = ?", lGrids(0).Rows(0).Cells("id").Value, lNew)))
    End Sub

    <Fact>
    Public Sub Consumer_Unit_Turn_Off_Writes_Its_Movement_And_Situation()
        ' The unit starts in the Turn_On situation, so the Turn_Off rule changes it.
        Dim lUnit As Double = Add("un_consumidor", "descricao", "UC", "zlc", "00202000002", "id_situacao_un_consumidor", Mod_Business_Rules.Id_Un_Consumer_Situation_Turn_On)

        Assert.True(Mod_Query.Add_Un_consumer_Dmv(lUnit, #6/1/2024#, Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_Off, 1, True, Nothing, 1, "", 0))

        Assert.Equal(Mod_Business_Rules.Id_Un_Consumer_Situation_Turn_Off, CDbl(Db("SELECT `id_situacao_un_consumidor` FROM `un_consumidor` WHERE `id` = ?", lUnit)))
        ' The unit's zlc is expected to be copied into its movement row.
        Assert.Equal("00202000002", Db("SELECT `zlc` FROM `un_consumidor_dmv` WHERE `id_un_consumidor` = ?", lUnit))
    End Sub

    <Fact>
    Public Sub Validations_Refuse_A_Date_Outside_The_Period_And_A_Profile_That_May_Not_Move()
        ' A 2025 date lies outside the 1/1/2024–12/31/2024 period, so the check must refuse it.
        Assert.False(Mod_Business_Rules.IsValid_Dmv_Period_Date_Patrimony(#1/1/2025#, #1/1/2024#, #12/31/2024#))
        ' Rule_Remove is narrowed to the install rule only: remove is refused and install is
        ' allowed.
        Clas_Main.Usuario.Rule_Remove = Clas_Objetos.CO_Rule_Mov_Eq_Install
        Assert.False(Mod_Business_Rules.IsValid_Acess_Profile_Mov(Clas_Objetos.CO_Rule_Mov_Eq_Remove))
        Assert.True(Mod_Business_Rules.IsValid_Acess_Profile_Mov(Clas_Objetos.CO_Rule_Mov_Eq_Install))
        ' Usuario is shared through Clas_Main, so "*" is put back for the tests that follow.
        Clas_Main.Usuario.Rule_Remove = "*"
    End Sub

    '// As regras da unidade consumidora, com os argumentos na ordem em que a janela os passa.
    <Fact>
    Public Sub Consumer_Unit_Rules_Read_Region_Then_Point_And_A_Text_Installation()
        Dim lPoint As Double = Add("ponto_notavel", "descricao", "PN", "id_regiao", 1)
        ' The region box comes first and the point box second. The point belongs to region 1, so
        ' "1" passes and "2" fails.
        Assert.True(Mod_Business_Rules.IsValid_Region_Notable_Point(New TextBox With {.Text = "1"}, New TextBox With {.Text = lPoint.ToString}))
        Assert.False(Mod_Business_Rules.IsValid_Region_Notable_Point(New TextBox With {.Text = "2"}, New TextBox With {.Text = lPoint.ToString}))
        Assert.True(Mod_Business_Rules.IsValid_Information_Disconnector_Installation(New TextBox With {.Text = "S1"}))
        ' The new point has no medium-voltage segment, so it passes this check.
        Assert.True(Mod_Business_Rules.IsValid_Notable_Point_Not_Segment_Medium_Voltage(lPoint, ""))
    End Sub
End Class
