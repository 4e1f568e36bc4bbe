Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Cad

'// Estorno na janela de controle (Frm_Movimento_Controle_Dmv) de movimentos feitos nas suas janelas: equipamento numa
'// unidade, item de rede, unidade consumidora e conjunto de medição voltam como estavam; um estorno que não consegue
'// restaurar deixa as linhas incluídas.
Public Class ReversalTests

    ''' <summary>
    ''' Every window the tests open is owned by this form, so Open and Reverse can pick the newest
    ''' window as the last entry of its OwnedForms.
    ''' </summary>
    Private ReadOnly iobj_Owner As New Form With {.Name = "Frm_Teste_Estorno"}

    ''' <summary>
    ''' xUnit builds a new instance for each fact, so the user is started and the owner shown again
    ''' before every test; the owner must be visible before windows can be shown over it.
    ''' </summary>
    Public Sub New()
        Test_Connection.Start_User()
        iobj_Owner.Show()
    End Sub

    '// Abre a janela de movimento pela rota do menu (as que a rota não lista o programa cria direto, como
    '// Frm_Gerenciador.Open_Form), com o período do patrimônio e a data do movimento.
    Private Function Open(pType As Type, pPat As Double, pRule As String, pCall As Clas_Forms.Call_Forms) As Form
        ' The fixed period runs from 1 Jan 2024 to 31 Dec 2024, and the movement date of 10 Mar
        ' 2024 falls inside it.
        With pCall
            .Rule_Mov = pRule : .Id_Pat = pPat : .Ds_Pat = "Período" : .Dt_Pat_Start = #1/1/2024# : .Dt_Pat_Finish = #12/31/2024# : .Dt_Movimento = #3/10/2024#
        End With
        ' The number of owned windows before the menu call tells whether the menu route opened
        ' anything.
        Dim lCount As Integer = iobj_Owner.OwnedForms.Length
        ' The menu item name comes from the window type. For example,
        ' Frm_Movimento_Eq_Transformador_Dmv gives Tsp_Barra_Opcoes_Tsb_Eq_Transformador_Dmv.
        Mod_Forms.Call_Form_Mov(iobj_Owner, New ToolStripMenuItem With {.Name = "Tsp_Barra_Opcoes_Tsb_" & pType.Name.Replace("Frm_Movimento_", "")}, pCall)
        ' If no window was added, the type is built directly with the call object as its only
        ' constructor argument. Activator throws if the type has no such constructor.
        If iobj_Owner.OwnedForms.Length = lCount Then CType(Activator.CreateInstance(pType, pCall), Form).Show(iobj_Owner)
        ' The window just opened is taken to be the last owned form.
        Return iobj_Owner.OwnedForms.Last
    End Function

    '// Na janela de controle: período do patrimônio do movimento, motivo, Filtrar, a linha na aba da tabela e Estornar.
    Private Sub Reverse(pTable As String, pId As Double)
        ' The control window is opened through the same menu route with an empty call object.
        Mod_Forms.Call_Form_Mov(iobj_Owner, New ToolStripMenuItem With {.Name = "Tsp_Barra_Opcoes_Tsb_Controle_Dmv"}, New Clas_Forms.Call_Forms)
        Dim lfrm As Frm_Movimento_Controle_Dmv = iobj_Owner.OwnedForms.Last
        ' The period typed is the movement row's own id_pat, so the filter covers that movement.
        Type(lfrm.Txt_Id_Pat, Db("SELECT `id_pat` FROM `" & pTable & "` WHERE `id` = ?", pId))
        lfrm.Chk_All.Checked = True
        lfrm.Txt_Id_Tipo_Estorno_Dmv.Text = "1"
        ' The tab key is Tcl_Dados_Tpg_ followed by the table name without _dmv, passed through
        ' Mod_Head.Get_First_ToUpper.
        lfrm.Tcl_Dados.SelectedTab = lfrm.Tcl_Dados.TabPages("Tcl_Dados_Tpg_" & Mod_Head.Get_First_ToUpper(pTable.Replace("_dmv", "")))
        ' The filter must run before the grid is read, because the grid on the selected tab is
        ' filled by it.
        lfrm.Tsp_Barra_Opcoes_Tsb_Filtrar.PerformClick()
        Dim lGrid As DataGridView = lfrm.Tcl_Dados.SelectedTab.Controls.OfType(Of DataGridView).First
        lGrid.ClearSelection()
        ' First throws if the filter did not list the movement. Only that row is selected, so
        ' Estornar acts on it alone.
        lGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) CDbl(r.Cells("id").Value) = pId).Selected = True
        lfrm.Tsp_Barra_Opcoes_Tsb_Estornar.PerformClick()
        ' The control window is closed so that it does not remain among the owner's windows for
        ' the next call.
        lfrm.Close()
    End Sub

    '// Troca de transformador pela janela (como em EventsMovementTests) e devolve a linha pai (a retirada).
    Private Function Replace_Transformer(ByRef pUnit As Double, ByRef pOld As Double, ByRef pNew As Double) As Double
        Dim lPat As Double = Pat("ODI", "id_regiao", 1)
        ' The old transformer is installed in the unit with situation 1 and install date 5 Jan
        ' 2020. These are the values the first test expects back after the reversal.
        pUnit = Add("un_transformador", "descricao", "UT estorno", "id_regiao", 1)
        pOld = Add("eq_transformador", "descricao", "antigo", "id_situacao_eq_transformador", 1, "id_un_transformador", pUnit, "id_regiao", 1, "dt_instalacao", #1/5/2020#)
        ' The new transformer has situation 2, position 3 and no unit. The reversal must return it
        ' to this state.
        pNew = Add("eq_transformador", "descricao", "novo", "id_situacao_eq_transformador", 2, "id_posicao_eq_transformador", 3, "id_material_almox", 77)
        Dim lfrm As Frm_Movimento_Eq_Transformador_Dmv = Open(GetType(Frm_Movimento_Eq_Transformador_Dmv), lPat, Clas_Objetos.CO_Rule_Mov_Eq_Replace,
                                                              New Clas_Forms.Call_Forms With {.Id_Old = pOld, .Id_Un_Transformador = pUnit})
        lfrm.Txt_Id_Tipo_Pnt_Movimento.Text = Mod_Business_Rules.Id_Type_Pnt_Moviment_Emergency
        Type(lfrm.Txt_Id_Eq_Transformador_New, pNew)
        ' A warehouse out row is created in the almox database and typed into the window's out box
        ' before saving.
        Type(lfrm.Txt_Id_Saida_Almox, Add("`almox`.`out_warehouse`", "descricao", "Saída estorno", "sequencia_os", 0))
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        ' The parent row is the old transformer's row with id_parent = 0. Child rows point to it
        ' through id_parent, as the counts in the tests assume.
        Return CDbl(Db("SELECT `id` FROM `eq_transformador_dmv` WHERE `id_eq_transformador` = ? AND `id_parent` = 0", pOld))
    End Function

    <Fact>
    Public Sub Transformer_Replacement_Reversed_Puts_The_Old_One_Back_In_The_Unit()
        Dim lUnit, lOld, lNew As Double
        Dim lId As Double = Replace_Transformer(lUnit, lOld, lNew)

        Reverse("eq_transformador_dmv", lId)

        Assert.Equal(lUnit, CDbl(Db("SELECT `id_un_transformador` FROM `eq_transformador` WHERE `id` = ?", lOld)))
        Assert.Equal(1.0, CDbl(Db("SELECT `id_situacao_eq_transformador` FROM `eq_transformador` WHERE `id` = ?", lOld)))
        Assert.Equal(#1/5/2020#, CDate(Db("SELECT `dt_instalacao` FROM `eq_transformador` WHERE `id` = ?", lOld)))
        Assert.True(IsDBNull(Db("SELECT `dt_retirado` FROM `eq_transformador` WHERE `id` = ?", lOld)))
        Assert.True(IsDBNull(Db("SELECT `id_un_transformador` FROM `eq_transformador` WHERE `id` = ?", lNew)))
        Assert.Equal(2.0, CDbl(Db("SELECT `id_situacao_eq_transformador` FROM `eq_transformador` WHERE `id` = ?", lNew)))
        ' Zero rows other than situation 2 among the parent and its children means the whole
        ' family changed together. A single child left behind would make the count 1.
        Assert.Equal(0.0, CDbl(Db("SELECT COUNT(*) FROM `eq_transformador_dmv` WHERE (`id` = ? OR `id_parent` = ?) AND `id_tipo_situacao_dmv` <> 2", lId, lId)))
    End Sub

    <Fact>
    Public Sub Reversal_That_Cannot_Restore_Leaves_The_Movement_Included()
        Dim lUnit, lOld, lNew As Double
        Dim lId As Double = Replace_Transformer(lUnit, lOld, lNew)
        ' Deleting the old transformer after the replacement leaves the reversal nothing to
        ' restore.
        Clas_MySQL.Execute_Parameters("DELETE FROM `eq_transformador` WHERE `id` = ?", lOld)

        Reverse("eq_transformador_dmv", lId)

        ' Every row of the family must still be in situation 1. For example, a parent changed to 2
        ' with an unchanged child would give a count of 1.
        Assert.Equal(0.0, CDbl(Db("SELECT COUNT(*) FROM `eq_transformador_dmv` WHERE (`id` = ? OR `id_parent` = ?) AND `id_tipo_situacao_dmv` <> 1", lId, lId)))
    End Sub

    <Fact>
    Public Sub Medium_Voltage_Span_Removal_Reversed_Installs_The_Span_Again()
        Dim lPat As Double = Pat("ODD", "id_regiao", 1)
        Dim lSpan As Double = Add("segmento_media_tensao", "descricao", "vão estorno", "id_situacao_segmento_media_tensao", Mod_Business_Rules.Id_Segment_Medium_Voltage_Situation_Installed, "id_regiao", 1)
        Dim lfrm As Frm_Movimento_Segmento_Media_Tensao_Dmv = Open(GetType(Frm_Movimento_Segmento_Media_Tensao_Dmv), lPat, Clas_Objetos.CO_Rule_Mov_Pnt_Remove,
                                                                  New Clas_Forms.Call_Forms With {.Id_Old = lSpan})
        lfrm.Txt_Id_Tipo_Pnt_Movimento.Text = Mod_Business_Rules.Id_Type_Pnt_Moviment_Emergency
        lfrm.Txt_Id_Tipo_Pnt_Mov_Clas.Text = "1" : lfrm.Txt_Id_Tipo_Pnt_Causas.Text = "1" : lfrm.Txt_Id_Tipo_Motivo_Movimento.Text = "1"
        ' The span is added to the removal list before Save, so the save has a span to remove.
        lfrm.Btn_Adiciona_Segmento_Media_Tensao_Retirar.PerformClick()
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        ' The movement row is looked up by span id. The span was just created, so it has only this
        ' movement.
        Dim lId As Double = CDbl(Db("SELECT `id` FROM `segmento_media_tensao_dmv` WHERE `id_segmento_media_tensao` = ?", lSpan))

        Reverse("segmento_media_tensao_dmv", lId)

        Assert.Equal(Mod_Business_Rules.Id_Segment_Medium_Voltage_Situation_Installed, CDbl(Db("SELECT `id_situacao_segmento_media_tensao` FROM `segmento_media_tensao` WHERE `id` = ?", lSpan)))
        ' The single row ends in situation 2, the same value the transformer test expects.
        Assert.Equal(2.0, CDbl(Db("SELECT `id_tipo_situacao_dmv` FROM `segmento_media_tensao_dmv` WHERE `id` = ?", lId)))
    End Sub

    <Fact>
    Public Sub Consumer_Unit_Turn_Off_Reversed_Turns_The_Unit_On_Again()
        Dim lPat As Double = Pat("ODD", "id_regiao", 1)
        Dim lMeter As Double = Add("eq_medidor", "descricao", "medidor", "id_situacao_eq_medidor", 1, "id_regiao", 1, "dt_instalacao", #1/5/2020#)
        Dim lDrop As Double = Add("ramal_ligacao", "descricao", "ramal", "id_situacao_ramal_ligacao", 1, "id_regiao", 1, "dt_instalacao", #1/5/2020#)
        '// O ramal só desta unidade (o desligamento só retira o ramal que não serve a outras).
        Clas_MySQL.Execute_Parameters("UPDATE `un_consumidor_dlo` SET `id_ramal_ligacao` = 0 WHERE `id_ramal_ligacao` = ?", lDrop)
        ' The unit starts turned on, at position 1, with the meter and the drop installed. These
        ' are the values the reversal must restore.
        Dim lUnit As Double = Add("un_consumidor", "descricao", "UC estorno", "zlc", "00303000003", "id_regiao", 1, "id_eq_medidor", lMeter, "id_ramal_ligacao", lDrop,
                                  "id_situacao_un_consumidor", Mod_Business_Rules.Id_Un_Consumer_Situation_Turn_On, "id_posicao_un_consumidor", 1)
        ' The call object carries the unit and its current meter and drop as the old equipment.
        Dim lfrm As Frm_Movimento_Un_Consumidor_Dmv = Open(GetType(Frm_Movimento_Un_Consumidor_Dmv), lPat, Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_Off,
                                                          New Clas_Forms.Call_Forms With {.Id_Un_Consumer = lUnit, .Id_Eq_Meterage_Old = lMeter, .Id_Call_Extension_Old = lDrop})
        ' The period box is cleared before lPat is typed into it.
        lfrm.Txt_Id_Pat.Clear() : Type(lfrm.Txt_Id_Pat, lPat) : lfrm.Txt_Id_Tipo_Unc_Movimento.Text = "1"
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        ' This checks that the turn-off was saved, so the later assertions really test the
        ' reversal.
        Assert.Equal(Mod_Business_Rules.Id_Un_Consumer_Situation_Turn_Off, CDbl(Db("SELECT `id_situacao_un_consumidor` FROM `un_consumidor` WHERE `id` = ?", lUnit)))

        Reverse("un_consumidor_dmv", CDbl(Db("SELECT `id` FROM `un_consumidor_dmv` WHERE `id_un_consumidor` = ?", lUnit)))

        Assert.Equal(Mod_Business_Rules.Id_Un_Consumer_Situation_Turn_On, CDbl(Db("SELECT `id_situacao_un_consumidor` FROM `un_consumidor` WHERE `id` = ?", lUnit)))
        Assert.Equal(1.0, CDbl(Db("SELECT `id_posicao_un_consumidor` FROM `un_consumidor` WHERE `id` = ?", lUnit)))
        Assert.True(IsDBNull(Db("SELECT `dt_desligamento` FROM `un_consumidor` WHERE `id` = ?", lUnit)))
        '// O medidor e o ramal voltam instalados na unidade, e as suas retiradas ficam estornadas.
        Assert.Equal(lMeter & "/" & lDrop, Db("SELECT CONCAT(`id_eq_medidor`, '/', `id_ramal_ligacao`) FROM `un_consumidor` WHERE `id` = ?", lUnit))
        ' Table and column names are built from the item. For eq_medidor, this gives
        ' id_situacao_eq_medidor, table eq_medidor_dmv and column id_eq_medidor.
        For Each lItem As String In {"eq_medidor", "ramal_ligacao"}
            Dim lId As Double = If(lItem = "eq_medidor", lMeter, lDrop)
            ' CONCAT_WS joins the values with spaces, and IFNULL turns a null removal date into
            ' '-'. The result is situation 1, install date 5 Jan 2020 and no removal.
            Assert.Equal("1 2020-01-05 00:00:00 -", Db("SELECT CONCAT_WS(' ', `id_situacao_" & lItem & "`, `dt_instalacao`, IFNULL(`dt_retirado`, '-')) FROM `" & lItem & "` WHERE `id` = ?", lId))
            ' "1 2" means exactly one movement row for the item in this unit, and its lowest
            ' situation is 2.
            Assert.Equal("1 2", Db("SELECT CONCAT(COUNT(*), ' ', MIN(`id_tipo_situacao_dmv`)) FROM `" & lItem & "_dmv` WHERE `id_" & lItem & "` = ? AND `id_un_consumidor` = ?", lId, lUnit))
        Next
    End Sub

    <Fact>
    Public Sub Metering_Set_Removal_Reversed_Puts_The_Set_Back_In_The_Unit()
        Dim lPat As Double = Pat("ODD", "id_regiao", 1)
        Dim lSet As Double = Add("conjunto_medicao", "descricao", "conjunto", "id_situacao_conjunto_medicao", 1)
        ' The set is linked to the unit through id_conjunto_medicao, which the removal clears.
        Dim lUnit As Double = Add("un_consumidor", "descricao", "UC conjunto", "zlc", "00404000004", "id_regiao", 1, "id_conjunto_medicao", lSet)
        Dim lfrm As Frm_Movimento_Conjunto_Medicao_Dmv = Open(GetType(Frm_Movimento_Conjunto_Medicao_Dmv), lPat, Clas_Objetos.CO_Rule_Mov_Eq_Remove,
                                                             New Clas_Forms.Call_Forms With {.Id_Old = lSet, .Id_Un_Consumer = lUnit})
        '// A ordem de serviço dá a data do movimento, e por ela o período do patrimônio.
        Dim lOs As Double = Add("`" & Clas_Main.Integracao.BD_LinkCenter & "`.`os_comercial`", "sequencia_os", 0, "dt_execucao", #3/10/2024#)
        ' The sequence becomes the row id plus 700000. For example, id 15 gives 700015, the same
        ' value typed into Txt_Sequencia_Os below.
        Clas_MySQL.Execute_Parameters("UPDATE `" & Clas_Main.Integracao.BD_LinkCenter & "`.`os_comercial` SET `sequencia_os` = `id` + 700000 WHERE `id` = ?", lOs)
        Type(lfrm.Txt_Sequencia_Os, lOs + 700000)
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        ' The removal must have set the unit's set id to 0 before the reversal is tried.
        Assert.Equal(0.0, CDbl(Db("SELECT `id_conjunto_medicao` FROM `un_consumidor` WHERE `id` = ?", lUnit)))

        Reverse("conjunto_medicao_dmv", CDbl(Db("SELECT `id` FROM `conjunto_medicao_dmv` WHERE `id_conjunto_medicao` = ?", lSet)))

        ' After the reversal, the unit points to the set again and the set is back in situation 1.
        Assert.Equal(lSet, CDbl(Db("SELECT `id_conjunto_medicao` FROM `un_consumidor` WHERE `id` = ?", lUnit)))
        Assert.Equal(1.0, CDbl(Db("SELECT `id_situacao_conjunto_medicao` FROM `conjunto_medicao` WHERE `id` = ?", lSet)))
    End Sub

End Class
