Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Cad

'// Janelas de movimento abertas pela rota do programa (Mod_Forms.Call_Form_Mov): a troca de transformador é recusada
'// com inconsistência aberta e gravada depois de resolvida; a retirada de segmento de média tensão pela grade o retira.
Public Class EventsMovementTests

    ''' <summary>
    ''' xUnit creates a new instance per test, so each test gets its own owner form for the movement
    ''' windows.
    ''' </summary>
    Private ReadOnly iobj_Owner As New Form With {.Name = "Frm_Teste_Movimento"}

    Public Sub New()
        Test_Connection.Start_User()
        iobj_Owner.Show()
    End Sub

    '// Abre a janela de movimento como o menu da lista faz e devolve a instância aberta.
    Private Function Open(pMenu As String, pPat As Double, pRule As String, pOld As Double, Optional pUnit As Double = 0) As Form
        Dim lcls As New Clas_Forms.Call_Forms With {.Id_Old = pOld, .Rule_Mov = pRule, .Id_Un_Transformador = pUnit, .Id_Pat = pPat, .Ds_Pat = "Período",
                                                    .Dt_Pat_Start = #1/1/2024#, .Dt_Pat_Finish = #12/31/2024#, .Dt_Movimento = #3/10/2024#}
        Mod_Forms.Call_Form_Mov(iobj_Owner, New ToolStripMenuItem With {.Name = pMenu}, lcls)
        Return iobj_Owner.OwnedForms.Last
    End Function

    <Fact>
    Public Sub Transformer_Replace_Is_Refused_While_A_Finding_Is_Open_And_Recorded_Once_Resolved()
        Dim lPat As Double = Pat("ODI")
        Dim lUnit As Double = Add("un_transformador", "descricao", "UT teste", "id_regiao", 1)
        Dim lOld As Double = Add("eq_transformador", "descricao", "antigo", "id_situacao_eq_transformador", 1, "id_un_transformador", lUnit, "id_regiao", 1)
        ' The new transformer has almox material 77 but no warehouse output yet. That missing
        ' output is the open finding.
        Dim lNew As Double = Add("eq_transformador", "descricao", "novo", "id_situacao_eq_transformador", 2, "id_posicao_eq_transformador", 3, "id_material_almox", 77)
        Dim lOut As Double = Add("`almox`.`out_warehouse`", "descricao", "Saída teste", "sequencia_os", 0)

        ' The returned Form is cast to the window type, so the menu name must open this window or
        ' the cast fails.
        Dim lfrm As Frm_Movimento_Eq_Transformador_Dmv = Open("Tsp_Eq_Transformador_Dmv_Tsddb_Opcao_Tsmi_Trocar", lPat, Clas_Objetos.CO_Rule_Mov_Eq_Replace, lOld, lUnit)
        lfrm.Txt_Id_Tipo_Pnt_Movimento.Text = Mod_Business_Rules.Id_Type_Pnt_Moviment_Emergency
        Type(lfrm.Txt_Id_Eq_Transformador_New, lNew)

        '// Sem a saída do almoxarifado do novo transformador a validação fica aberta e a gravação é recusada.
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        ' A refused save switches to the validation tab and writes no movement row.
        Assert.Same(lfrm.Tcl_Dados_Tpg_Validacao, lfrm.Tcl_Dados.SelectedTab)
        Assert.Equal(0.0, CDbl(Db("SELECT COUNT(*) FROM `eq_transformador_dmv` WHERE `id_eq_transformador_new` = ?", lNew)))

        ' Typing the warehouse output resolves the finding, leaving the requisition analysis
        ' empty.
        Type(lfrm.Txt_Id_Saida_Almox, lOut)
        Assert.Equal("", lfrm.Txt_Analise_Requisicao.Text)
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

        ' The replacement writes two rows that both carry the new transformer's id.
        Assert.Equal(2.0, CDbl(Db("SELECT COUNT(*) FROM `eq_transformador_dmv` WHERE `id_eq_transformador_new` = ?", lNew)))
        Assert.Equal(lUnit, CDbl(Db("SELECT `id_un_transformador` FROM `eq_transformador` WHERE `id` = ?", lNew)))
        Assert.Equal(1.0, CDbl(Db("SELECT `id_situacao_eq_transformador` FROM `eq_transformador` WHERE `id` = ?", lNew)))
        ' The removed transformer loses its unit link, which becomes NULL.
        Assert.True(IsDBNull(Db("SELECT `id_un_transformador` FROM `eq_transformador` WHERE `id` = ?", lOld)))
    End Sub

    <Fact>
    Public Sub Medium_Voltage_Span_Removal_Through_The_Window_Grid_Retires_The_Span()
        Dim lPat As Double = Pat("ODD")
        Dim lSpan As Double = Add("segmento_media_tensao", "descricao", "vão teste", "id_situacao_segmento_media_tensao", Mod_Business_Rules.Id_Segment_Medium_Voltage_Situation_Installed, "id_regiao", 1)

        Dim lfrm As Frm_Movimento_Segmento_Media_Tensao_Dmv = Open("Tsp_Segmento_Media_Tensao_Dmv_Tsddb_Opcao_Tsmi_Retirar", lPat, Clas_Objetos.CO_Rule_Mov_Pnt_Remove, lSpan)
        lfrm.Txt_Id_Tipo_Pnt_Movimento.Text = Mod_Business_Rules.Id_Type_Pnt_Moviment_Emergency
        ' The classification, cause and reason ids are filled so that the save can pass
        ' validation.
        lfrm.Txt_Id_Tipo_Pnt_Mov_Clas.Text = "1"
        lfrm.Txt_Id_Tipo_Pnt_Causas.Text = "1"
        lfrm.Txt_Id_Tipo_Motivo_Movimento.Text = "1"
        ' The span must be added to the removal grid first, because the save writes from that
        ' grid.
        lfrm.Btn_Adiciona_Segmento_Media_Tensao_Retirar.PerformClick()
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

        Assert.Equal(1.0, CDbl(Db("SELECT COUNT(*) FROM `segmento_media_tensao_dmv` WHERE `id_segmento_media_tensao` = ?", lSpan)))
        Assert.Equal(4.0, CDbl(Db("SELECT `id_situacao_segmento_media_tensao` FROM `segmento_media_tensao` WHERE `id` = ?", lSpan)))
    End Sub

    <Fact>
    Public Sub Drop_Swap_Records_The_Removed_Drop_On_The_Removal_Date()
        Dim lPat As Double = Pat("ODD")
        Dim lOld As Double = Add("ramal_ligacao", "descricao", "ramal antigo", "id_regiao", 1, "id_situacao_ramal_ligacao", Mod_Business_Rules.Id_Call_Extension_Situation_Installed)
        Dim lNew As Double = Add("ramal_ligacao", "descricao", "ramal novo", "id_situacao_ramal_ligacao", 2)
        Dim lUnit As Double = Add("un_consumidor", "descricao", "UC troca", "id_regiao", 1, "id_ramal_ligacao", lOld)

        '// Como a unidade consumidora abre a troca do ramal.
        Dim lfrm As New Frm_Movimento_Ramal_Ligacao_Dmv(New Clas_Forms.Call_Forms With {.Id_Old = lOld, .Rule_Mov = Clas_Objetos.CO_Rule_Mov_Eq_Replace, .Id_Un_Consumer = lUnit,
                                                                                    .Identifier_Zone = "3", .Identifier_Book = "3", .Identifier_Account = "3", .Dt_Conection = #3/10/2024#})
        lfrm.Show(iobj_Owner)
        Type(lfrm.Txt_Id_Pat, lPat)
        Type(lfrm.Txt_Id_Ramal_Ligacao_New, lNew)
        lfrm.Dtp_Dt_Instalacao.Value = #3/10/2024#
        ' The removal date, 3/5, comes before the installation date, 3/10. .Date below drops any
        ' time part stored with the dates.
        lfrm.Dtp_Dt_Retirada.Value = #3/5/2024#
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

        '// O ramal retirado fica com a data da retirada; o novo, com a da instalação.
        Assert.Equal(#3/5/2024#, CDate(Db("SELECT `dt_movimento` FROM `ramal_ligacao_dmv` WHERE `id_ramal_ligacao` = ?", lOld)).Date)
        Assert.Equal(#3/5/2024#, CDate(Db("SELECT `dt_retirado` FROM `ramal_ligacao` WHERE `id` = ?", lOld)).Date)
        Assert.Equal(#3/10/2024#, CDate(Db("SELECT `dt_movimento` FROM `ramal_ligacao_dmv` WHERE `id_ramal_ligacao` = ?", lNew)).Date)
    End Sub

    <Fact>
    Public Sub Drop_Swap_Adding_A_Report_Or_Requisition_Without_Its_Id_Warns_Instead_Of_Failing()
        ' No old drop and no unit are given; only the rule and the connection date are set.
        Dim lfrm As New Frm_Movimento_Ramal_Ligacao_Dmv(New Clas_Forms.Call_Forms With {.Rule_Mov = Clas_Objetos.CO_Rule_Mov_Eq_Replace, .Dt_Conection = #3/10/2024#})
        lfrm.Show(iobj_Owner)
        '// Os materiais dos ramais estão preenchidos, mas os códigos do laudo e da requisição ficaram em branco.
        lfrm.Txt_Id_Material_Almox_Fase_Old.Text = "5"
        lfrm.Txt_Id_Material_Almox_Fase_New.Text = "5"
        lfrm.Txt_Id_Laudo_Almox.Text = ""
        lfrm.Txt_Id_Saida_Almox.Text = ""

        ' Controls on an unselected tab page are not visible, and CanSelect needs Visible and
        ' Enabled. The tab is therefore selected before the check.
        lfrm.Tcl_Dados.SelectedTab = lfrm.Tcl_Dados_Tpg_Almoxarifado
        Assert.True(lfrm.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.CanSelect AndAlso lfrm.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.CanSelect)
        lfrm.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.PerformClick()
        lfrm.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.PerformClick()

        ' Counting skips the placeholder new row, so 0 means neither click added a line to its
        ' grid.
        Assert.Equal(0, lfrm.Dwg_Ramal_Ligacao_Laudo_Dmv.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal(0, lfrm.Dwg_Ramal_Ligacao_Saida_Dmv.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        lfrm.Close()
    End Sub

End Class
