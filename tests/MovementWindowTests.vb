Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Cad

'// Janelas de movimento de seccionador, conjunto de medição, medidor, ramal e unidade consumidora, abertas como o
'// programa as abre: cada linha _dmv guarda o item como estava antes do movimento (o estorno precisa dela).
Public Class MovementWindowTests

    ''' <summary>
    ''' Every window in these tests is shown as owned by this form, so each test finds the newest
    ''' one in OwnedForms.
    ''' </summary>
    Private ReadOnly iobj_Owner As New Form With {.Name = "Frm_Teste_Movimento_Janela"}

    Public Sub New()
        Test_Connection.Start_User()
        ' The owner is shown first, because the windows use it in Show(owner).
        iobj_Owner.Show()
    End Sub

    '// Período do patrimônio cobrindo hoje, com as ordens ODI e ODD da região 1.
    Private Shared Function Pat() As Double
        ' The period runs from a month before today to a month after, so today's movements fall
        ' inside it. Add's result is used as the new row's id.
        Dim lPat As Double = Add("pat", "descricao", "Período", "dt_inicio", Today.AddMonths(-1), "dt_termino", Today.AddMonths(1), "ativo", 1)
        Add("pat_det", "id_pat", lPat, "id_regiao", 1, "modelo_ordem_bd_vida", "ODI", "cod_ordem_bd_vida", "ODI-1")
        Add("pat_det", "id_pat", lPat, "id_regiao", 1, "modelo_ordem_bd_vida", "ODD", "cod_ordem_bd_vida", "ODD-1")
        Return lPat
    End Function

    '// Unidade ligada, com ramal e medidor instalados.
    Private Shared Sub Unit(ByRef pUnit As Double, ByRef pDrop As Double, ByRef pMeter As Double)
        ' The three ids are returned through the ByRef parameters. The drop and meter are created
        ' first, because the unit row refers to them.
        pDrop = Add("ramal_ligacao", "descricao", "ramal", "id_regiao", 1, "id_situacao_ramal_ligacao", Mod_Business_Rules.Id_Call_Extension_Situation_Installed)
        pMeter = Add("eq_medidor", "descricao", "medidor", "sigla", "M1", "id_regiao", 1, "id_situacao_eq_medidor", Mod_Business_Rules.Id_Eq_Meterage_Situation_Installed)
        pUnit = Add("un_consumidor", "descricao", "UC", "zlc", "333", "id_regiao", 1, "id_ramal_ligacao", pDrop, "id_eq_medidor", pMeter,
                    "id_situacao_un_consumidor", Mod_Business_Rules.Id_Un_Consumer_Situation_Turn_On)
        ' The _dlo row repeats the same drop and meter as the unit.
        Add("un_consumidor_dlo", "id", pUnit, "id_ramal_ligacao", pDrop, "id_eq_medidor", pMeter)
    End Sub

    <Fact>
    Public Sub Turn_Off_From_A_Pending_Row_Reads_Its_Period_And_Records_The_Drop_And_Meter_It_Removed()
        Dim lPat As Double = Pat()
        Dim lUnit, lDrop, lMeter As Double
        Unit(lUnit, lDrop, lMeter)

        '// Como a linha de Desativação de Frm_Cadastro_Clientes_Pendentes a abre: só o id do período.
        Dim lcls As New Clas_Forms.Call_Forms With {.Id = lUnit, .Id_Un_Consumer = lUnit, .Id_Eq_Meterage_Old = lMeter, .Id_Call_Extension_Old = lDrop,
                                                    .Dt_Movimento = Today, .Id_Pat = lPat, .Rule_Mov = Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_Off}
        Dim lfrm As New Frm_Movimento_Un_Consumidor_Dmv(lcls)
        lfrm.Show(iobj_Owner)
        ' The start date comes from the period id alone, a month before today.
        Assert.Equal(Today.AddMonths(-1).ToShortDateString, lfrm.Txt_Dt_Inicio.Text)
        lfrm.Txt_Id_Tipo_Unc_Movimento.Text = "1"
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

        ' The _dmv row keeps the meter and drop as they were before the turn-off.
        Assert.Equal(lMeter, CDbl(Db("SELECT `id_eq_medidor` FROM `un_consumidor_dmv` WHERE `id_un_consumidor` = ?", lUnit)))
        Assert.Equal(lDrop, CDbl(Db("SELECT `id_ramal_ligacao` FROM `un_consumidor_dmv` WHERE `id_un_consumidor` = ?", lUnit)))
        '// O ramal retirado fica "retirado", como na retirada pela janela do ramal; o medidor vai ao almoxarifado.
        Assert.Equal(Mod_Business_Rules.Id_Call_Extension_Situation_Retired, CDbl(Db("SELECT `id_situacao_ramal_ligacao` FROM `ramal_ligacao` WHERE `id` = ?", lDrop)))
        Assert.Equal(Mod_Business_Rules.Id_Eq_Meterage_Situation_In_Warehouse, CDbl(Db("SELECT `id_situacao_eq_medidor` FROM `eq_medidor` WHERE `id` = ?", lMeter)))
        Assert.Equal(Mod_Business_Rules.Id_Un_Consumer_Situation_Turn_Off, CDbl(Db("SELECT `id_situacao_un_consumidor` FROM `un_consumidor` WHERE `id` = ?", lUnit)))
    End Sub

    <Fact>
    Public Sub Drop_Replacement_Moves_The_Unit_And_Its_Location_Row_To_The_New_Drop()
        Dim lUnit, lDrop, lMeter As Double
        Unit(lUnit, lDrop, lMeter)
        ' The new drop has situation 2.
        Dim lNew As Double = Add("ramal_ligacao", "descricao", "novo", "id_situacao_ramal_ligacao", 2)

        ' The query is called directly with the replace rule, without any window.
        Assert.True(Mod_Query.Add_Call_Extension_Dmv(lNew, lDrop, lUnit, Today, Today, Clas_Objetos.CO_Rule_Mov_Eq_Replace, 1, 1, False, 1, 1, 1, "troca"))

        Assert.Equal(lNew, CDbl(Db("SELECT `id_ramal_ligacao` FROM `un_consumidor` WHERE `id` = ?", lUnit)))
        Assert.Equal(lNew, CDbl(Db("SELECT `id_ramal_ligacao` FROM `un_consumidor_dlo` WHERE `id` = ?", lUnit)))
        ' The replaced drop is marked as retired.
        Assert.Equal(Mod_Business_Rules.Id_Call_Extension_Situation_Retired, CDbl(Db("SELECT `id_situacao_ramal_ligacao` FROM `ramal_ligacao` WHERE `id` = ?", lDrop)))
        '// A linha da retirada guarda a situação de antes, que o estorno restaura.
        Assert.Equal(Mod_Business_Rules.Id_Call_Extension_Situation_Installed, CDbl(Db("SELECT `id_situacao_ramal_ligacao` FROM `ramal_ligacao_dmv` WHERE `id_ramal_ligacao` = ?", lDrop)))
    End Sub

    <Fact>
    Public Sub Switch_Replacement_From_A_Transformer_Unit_Reads_The_Old_Switch_Once_The_Period_Is_Typed_And_Targets_That_Unit()
        Dim lPat As Double = Pat()
        Dim lUnit As Double = Add("un_transformador", "descricao", "UT chave", "instalacao", "T-77", "id_regiao", 1)
        Dim lOld As Double = Add("eq_seccionador", "descricao", "chave antiga", "id_situacao_eq_seccionador", 1, "id_un_transformador", lUnit, "id_regiao", 1)
        Dim lNew As Double = Add("eq_seccionador", "descricao", "chave nova", "id_situacao_eq_seccionador", 2)

        '// A unidade transformadora abre a lista de chaves, que abre a troca da chave escolhida.
        Mod_Forms.Call_Form(iobj_Owner, New Button With {.Name = "Btn_Cadastro_Un_Transformador"}, New Clas_Forms.Call_Forms)
        Dim lfrm_Unit As Frm_Cadastro_Un_Transformador = iobj_Owner.OwnedForms.Last
        Type(lfrm_Unit.Txt_Id, lUnit)
        lfrm_Unit.Tsp_Barra_Opcoes_Tsb_Eq_Seccionador.PerformClick()
        Dim lfrm_List As Frm_Lista_Eq_Seccionador = lfrm_Unit.OwnedForms.Last
        ' The list row is picked by its id cell, so the old switch is chosen whatever the row
        ' order.
        Dim lRow As DataGridViewRow = lfrm_List.Dwg_Eq_Seccionador.Rows.Cast(Of DataGridViewRow).First(Function(r) CDbl(r.Cells("id").Value) = lOld)
        lRow.Selected = True
        lfrm_List.Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Trocar.PerformClick()
        Dim lfrm As Frm_Movimento_Eq_Seccionador_Dmv = lfrm_List.OwnedForms.Last

        Assert.Same(lfrm.Tcl_Instalacao_Tpg_Un_Transformador, lfrm.Tcl_Instalacao.SelectedTab)
        Assert.Equal(lUnit.ToString, lfrm.Txt_Id_Un_Transformador.Text)
        ' With no period typed yet, the old switch's description is still empty.
        Assert.Equal("", lfrm.Txt_Ds_Eq_Seccionador_Old.Text)
        Type(lfrm.Txt_Id_Pat, lPat)
        ' Typing the period is what loads the old switch.
        Assert.Equal("chave antiga", lfrm.Txt_Ds_Eq_Seccionador_Old.Text)

        '// Com o motivo escolhido, a chave nova refaz o parecer, da chave antiga sem número de série.
        Type(lfrm.Txt_Id_Tipo_Motivo_Movimento, Add("tipo_motivo_movimento", "descricao", "Manutenção"))
        Type(lfrm.Txt_Id_Eq_Seccionador_New, lNew)
        ' The old switch has no serial number, so the text shows 0.
        Assert.Contains("número de série 0 ( chave antiga )", lfrm.Txt_Parecer.Text)
    End Sub

    <Fact>
    Public Sub Pending_Exchange_Row_Opens_The_Meter_Removal_With_The_Meter_And_Region_Names()
        Dim lPat As Double = Pat()
        Dim lUnit, lDrop, lMeter As Double
        Unit(lUnit, lDrop, lMeter)
        ' The pending exchange row uses the unit's id and names meter M1.
        Add("clientes_pendentes_troca", "id", lUnit, "descricao", "UC troca", "zona", 3, "livro", 3, "conta", "3", "id_eq_medidor", lMeter, "sg_eq_medidor", "M1",
            "id_regiao", 1, "dt_movimento", Today, "os_id_class_comercial_sub", "30.12.06")

        Mod_Forms.Call_Form(iobj_Owner, New Button With {.Name = "Btn_Cadastro_Clientes_Pendentes"}, New Clas_Forms.Call_Forms)
        Dim lfrm As Frm_Cadastro_Clientes_Pendentes = iobj_Owner.OwnedForms.Last
        Type(lfrm.Txt_Id_Pat, lPat)
        ' Sets the window's period directly.
        Mod_Query.Set_Pat_Period(lfrm, lPat, True, False)
        lfrm.Chk_Filter_All.Checked = True
        lfrm.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        Dim lGrid As DataGridView = lfrm.Dwg_Clientes_Pendentes_Troca
        Dim lRow As DataGridViewRow = lGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) CDbl(r.Cells("id").Value) = lUnit)
        lRow.Selected = True
        ' The protected double-click handler is invoked for column 0 of the chosen row, as a
        ' user's double-click would trigger it.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lGrid, {New DataGridViewCellEventArgs(0, lRow.Index)})

        ' Single fails when the double-click opens no removal window, or more than one.
        Dim lfrm_Mov As Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv = lfrm.OwnedForms.OfType(Of Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv).Single
        Assert.Equal("M1", lfrm_Mov.Txt_Sg_Eq_Medidor.Text)
    End Sub

    <Fact>
    Public Sub Meter_Replacement_From_The_Unit_Reads_A_Typed_Period_And_The_Next_Movement_Starts_From_The_New_Meter()
        Dim lPat As Double = Pat()
        Dim lUnit, lDrop, lMeter As Double
        Unit(lUnit, lDrop, lMeter)
        '// Uma unidade que passa nas regras da janela: ponto, transformador, seccionador e coordenadas.
        Clas_MySQL.Execute_Parameters("UPDATE `un_consumidor` SET `id_tipo_padrao_medicao` = 1, `id_ponto_notavel` = ?, `id_un_transformador` = ?, `in_un_seccionador` = 'S1', `f_nox` = 1, `f_noy` = 1 WHERE `id` = ?",
                                      Add("ponto_notavel", "descricao", "PN", "id_regiao", 1), Add("un_transformador", "descricao", "UT"), lUnit)
        Dim lNew As Double = Add("eq_medidor", "descricao", "medidor novo", "sigla", "M2", "id_situacao_eq_medidor", Mod_Business_Rules.Id_Eq_Meterage_Situation_In_Warehouse)

        Mod_Forms.Call_Form(iobj_Owner, New Button With {.Name = "Btn_Cadastro_Un_Consumidor"}, New Clas_Forms.Call_Forms)
        Dim lfrm_Unit As Frm_Cadastro_Un_Consumidor = iobj_Owner.OwnedForms.Last
        Type(lfrm_Unit.Txt_Id, lUnit)
        ' The drop and meter tab is selected before its button is clicked.
        lfrm_Unit.Tcl_Dados.SelectedTab = lfrm_Unit.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor
        lfrm_Unit.Btn_Eq_Medidor_Dmv.PerformClick()
        Dim lfrm As Frm_Movimento_Eq_Medidor_Dmv = lfrm_Unit.OwnedForms.OfType(Of Frm_Movimento_Eq_Medidor_Dmv).Last
        Type(lfrm.Txt_Id_Pat, lPat)
        ' Typing the period fills in its start date.
        Assert.Equal(Today.AddMonths(-1).ToShortDateString, lfrm.Txt_Dt_Inicio.Text)
        Type(lfrm.Txt_Id_Eq_Medidor, lNew)
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        Assert.Equal(lNew, CDbl(Db("SELECT `id_eq_medidor` FROM `un_consumidor` WHERE `id` = ?", lUnit)))

        '// Depois da troca, o próximo movimento parte do medidor novo.
        lfrm_Unit.Btn_Eq_Medidor_Dmv.PerformClick()
        ' A second window opened from the same unit must show the new meter as the old one.
        Assert.Equal(lNew.ToString, lfrm_Unit.OwnedForms.OfType(Of Frm_Movimento_Eq_Medidor_Dmv).Last.Txt_Id_Eq_Medidor_Old.Text)
    End Sub

    <Fact>
    Public Sub Metering_Set_Removal_From_The_Menu_Takes_A_Typed_Set_And_Period_And_Saves()
        Dim lPat As Double = Pat()
        Dim lSet As Double = Add("conjunto_medicao", "descricao", "conjunto", "id_situacao_conjunto_medicao", 1, "id_regiao", 1)

        '// Como o menu de movimentos a abre: só a regra e a data.
        Dim lfrm As New Frm_Movimento_Conjunto_Medicao_Dmv(New Clas_Forms.Call_Forms With {.Rule_Mov = Clas_Objetos.CO_Rule_Mov_Eq_Remove, .Dt_Movimento = Today})
        lfrm.Show(iobj_Owner)
        Type(lfrm.Txt_Id_Conjunto_Medicao_Old, lSet)
        Assert.Equal("conjunto", lfrm.Txt_Ds_Conjunto_Medicao_Old.Text)
        Type(lfrm.Txt_Id_Pat, lPat)
        ' The end date comes from the period, a month after today.
        Assert.Equal(Today.AddMonths(1).ToShortDateString, lfrm.Txt_Dt_Termino.Text)
        ' A removal reads the ODD order of region 1 from the period.
        Assert.Equal("ODD-1", lfrm.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text)
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

        ' Exactly one movement row is saved for the set.
        Assert.Equal(1.0, CDbl(Db("SELECT COUNT(*) FROM `conjunto_medicao_dmv` WHERE `id_conjunto_medicao` = ?", lSet)))
        Assert.Equal(Mod_Business_Rules.Id_Eq_Meterage_Situation_In_Warehouse, CDbl(Db("SELECT `id_situacao_conjunto_medicao` FROM `conjunto_medicao` WHERE `id` = ?", lSet)))
    End Sub

    '// Troca de regulador aberta pela lista de equipamentos da unidade, com o período do patrimônio digitado.
    <Fact>
    Public Sub Regulator_Replacement_From_The_Unit_List_Saves_With_Only_The_Period_Typed()
        Dim lPat As Double = Pat()
        Dim lUnit As Double = Add("un_regulador", "descricao", "UR teste", "id_regiao", 1)
        Dim lOld As Double = Add("eq_regulador", "descricao", "antigo", "id_situacao_eq_regulador", 1, "id_un_regulador", lUnit, "id_regiao", 1)
        Dim lNew As Double = Add("eq_regulador", "descricao", "novo", "id_situacao_eq_regulador", 2, "id_regiao", 1)

        Mod_Forms.Call_Form(iobj_Owner, New Button With {.Name = "Btn_Cadastro_Un_Regulador"}, New Clas_Forms.Call_Forms)
        Dim lfrm_Unit As Frm_Cadastro_Un_Regulador = iobj_Owner.OwnedForms.Last
        Type(lfrm_Unit.Txt_Id, lUnit)
        lfrm_Unit.Tsp_Barra_Opcoes_Tsb_Eq_Regulador.PerformClick()
        Dim lfrm_List As Frm_Lista_Eq_Regulador = lfrm_Unit.OwnedForms.OfType(Of Frm_Lista_Eq_Regulador).Last
        ' The unit has only the old regulator, so row 0 is that regulator.
        lfrm_List.Dwg_Eq_Regulador.Rows(0).Selected = True
        lfrm_List.Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Trocar.PerformClick()
        Dim lfrm As Frm_Movimento_Eq_Regulador_Dmv = lfrm_List.OwnedForms.OfType(Of Frm_Movimento_Eq_Regulador_Dmv).Last
        Type(lfrm.Txt_Id_Pat, lPat)
        Type(lfrm.Txt_Id_Eq_Regulador, lNew)
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

        ' After saving, the new regulator belongs to the unit.
        Assert.Equal(lUnit, CDbl(Db("SELECT `id_un_regulador` FROM `eq_regulador` WHERE `id` = ?", lNew)))
        ' The new regulator's row takes the period's ODI order.
        Assert.Equal("ODI-1", Db("SELECT `pat_det_cod_ordem_bd_vida` FROM `eq_regulador_dmv` WHERE `id_eq_regulador` = ?", lNew))
    End Sub

    '// Laudo do almoxarifado sem linhas: nenhuma linha manda o material para desativação, então a retirada grava
    '// sem a caixa desativa (a análise da requisição, que trava a gravação, fica vazia).
    <Fact>
    Public Sub Metering_Set_Removal_With_A_Report_Without_Lines_Saves_Without_The_Deactivation_Box()
        Dim lPat As Double = Pat()
        ' The set carries a material id for the report to be checked against.
        Dim lSet As Double = Add("conjunto_medicao", "descricao", "conjunto laudo", "id_situacao_conjunto_medicao", 1, "id_regiao", 1, "id_material_almox", 77)
        ' The report is created in the warehouse database and has no lines.
        Dim lReport As Double = Add(Clas_Main.Integracao.BD_Almox & ".report_warehouse", "descricao", "laudo sem linhas")

        Dim lfrm As New Frm_Movimento_Conjunto_Medicao_Dmv(New Clas_Forms.Call_Forms With {.Rule_Mov = Clas_Objetos.CO_Rule_Mov_Eq_Remove, .Dt_Movimento = Today})
        lfrm.Show(iobj_Owner)
        Type(lfrm.Txt_Id_Conjunto_Medicao_Old, lSet)
        Type(lfrm.Txt_Id_Pat, lPat)
        Type(lfrm.Txt_Id_Laudo_Almox, lReport)
        ' With no lines in the report, the deactivation box stays unchecked and the analysis text
        ' stays empty.
        Assert.False(lfrm.Chk_Desativa.Checked)
        Assert.Equal("", lfrm.Txt_Analise_Requisicao.Text)
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

        Assert.Equal(1.0, CDbl(Db("SELECT COUNT(*) FROM `conjunto_medicao_dmv` WHERE `id_conjunto_medicao` = ?", lSet)))
    End Sub

    <Fact>
    Public Sub Switch_Removal_With_A_Report_Without_Lines_Does_Not_Ask_For_The_Deactivation_Box()
        Dim lPat As Double = Pat()
        Dim lOld As Double = Add("eq_seccionador", "descricao", "chave laudo", "id_situacao_eq_seccionador", 1, "id_regiao", 1, "id_material_almox", 78)
        Dim lReport As Double = Add(Clas_Main.Integracao.BD_Almox & ".report_warehouse", "descricao", "laudo sem linhas")

        ' Here the old switch arrives as Id_Old rather than being typed in.
        Dim lfrm As New Frm_Movimento_Eq_Seccionador_Dmv(New Clas_Forms.Call_Forms With {.Rule_Mov = Clas_Objetos.CO_Rule_Mov_Eq_Remove, .Id_Old = lOld, .Dt_Movimento = Today})
        lfrm.Show(iobj_Owner)
        Type(lfrm.Txt_Id_Pat, lPat)
        ' The material id 78 is read from the old switch.
        Assert.Equal("78", lfrm.Txt_Id_Material_Almox_Old.Text)
        Type(lfrm.Txt_Id_Laudo_Almox, lReport)
        Assert.False(lfrm.Chk_Desativa.Checked)
        Assert.Equal("", lfrm.Txt_Analise_Requisicao.Text)
    End Sub

    '// Um segmento ou ponto levado à lista de retirada leva a sua própria data de instalação, como os demais campos do lado retirado.
    <Fact>
    Public Sub Items_Added_To_The_Removal_List_Keep_Their_Own_Dates()
        For Each lstr_Item As String In {"Segmento_Media_Tensao", "Segmento_Baixa_Tensao", "Ponto_Notavel"}
            ' The table name and situation column both come from the lower-cased item name. Each
            ' row is installed on 10 May 2020.
            Dim lId As Double = Add(lstr_Item.ToLower, "descricao", "datas", "id_situacao_" & lstr_Item.ToLower, 1, "id_regiao", 1, "dt_instalacao", #5/10/2020#)
            ' The menu item's name is built to match the removal entry for that kind of item. Each
            ' pass creates a new period.
            Mod_Forms.Call_Form_Mov(iobj_Owner, New ToolStripMenuItem With {.Name = "Tsp_" & lstr_Item & "_Dmv_Tsddb_Opcao_Tsmi_Retirar"},
                                    New Clas_Forms.Call_Forms With {.Id_Old = lId, .Rule_Mov = Clas_Objetos.CO_Rule_Mov_Pnt_Remove, .Id_Pat = Pat(), .Ds_Pat = "Período",
                                                                    .Dt_Pat_Start = Today.AddMonths(-1), .Dt_Pat_Finish = Today.AddMonths(1), .Dt_Movimento = Today})
            Dim lfrm As Form = iobj_Owner.OwnedForms.Last
            Fld(lfrm, "Txt_Id_Tipo_Pnt_Movimento").Text = Mod_Business_Rules.Id_Type_Pnt_Moviment_Emergency
            ' Only the boxes this window has are found; any that are missing are skipped.
            For Each lctl As Control In {"Txt_Id_Tipo_Pnt_Mov_Clas", "Txt_Id_Tipo_Pnt_Causas", "Txt_Id_Tipo_Motivo_Movimento"}.SelectMany(Function(n) lfrm.Controls.Find(n, True))
                lctl.Text = "1"
            Next
            CType(Fld(lfrm, "Btn_Adiciona_" & lstr_Item & "_Retirar"), Button).PerformClick()

            ' Under the pt-BR culture the date reads 10/05/2020, which is the row's own install
            ' date and not today.
            Assert.Equal("10/05/2020", CType(Fld(lfrm, "Dwg_" & lstr_Item & "_Retirar"), DataGridView).Rows(0).Cells("dt_instalacao").Value)
        Next
    End Sub

End Class
