Imports Falcon_Sup
Imports Falcon_Cad

'// Import steps that failed on good legacy rows (stubs/oracle), run twice through frm_Importa_Dados_Novo
'// (ImportTests.Run_Step) or by the buttons of frm_Relacao_Tabelas, reading the MariaDB rows back.
Public Class ImportRepairTests

    ''' <summary>
    ''' xUnit builds a new instance for every Fact, so each test first makes sure the shared ADODB
    ''' connection is open. The test expects Connect_Database to return an empty string, so any
    ''' other text it returns fails the test and shows that text.
    ''' </summary>
    Public Sub New()
        If Clas_MySQL.Adodb_Connection.State <> ADODB.ObjectStateEnum.adStateOpen Then Assert.Equal("", Mod_Start.Connect_Database())
    End Sub

    ''' <summary>
    ''' Forwards the SQL and its values in order to Execute_Parameters, so each ? placeholder takes
    ''' the next value. This lets the tests set up and clean up legacy and Falcon rows with
    ''' parameters.
    ''' </summary>
    Private Shared Sub Exec(pSql As String, ParamArray pValues() As Object)
        Clas_MySQL.Execute_Parameters(pSql, pValues)
    End Sub

    ''' <summary>
    ''' Reads result sets through ImportTests.Rows, so both test classes turn queries into
    ''' DataTables the same way.
    ''' </summary>
    Private Shared Function Rows(pSql As String, ParamArray pValues() As Object) As DataTable
        Return ImportTests.Rows(pSql, pValues)
    End Function

    '// Opens frm_Relacao_Tabelas as the Ferramentas menu does and clicks the button; a timer closes the message
    '// boxes it shows ("OK" at the end, the error otherwise).
    Private Shared Sub Click(pButton As String)
        ' The Using disposes both the timer and the window after each click. A test that clicks
        ' the same button twice therefore gets a fresh frm_Relacao_Tabelas for each run.
        Using ltmr As New Timer With {.Interval = 100}, lfrm As New frm_Relacao_Tabelas
            AddHandler ltmr.Tick, Sub()
                                      ' The tick runs on the UI thread while a modal message box
                                      ' pumps messages, so it can set DialogResult and end the
                                      ' box. Only forms whose type name contains "MessageBox" are
                                      ' touched, which leaves the relation window open. ToList
                                      ' copies OpenForms first, because closing boxes changes that
                                      ' collection during the loop.
                                      For Each lbox As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name.Contains("MessageBox")).ToList
                                          lbox.DialogResult = DialogResult.OK
                                      Next
                                  End Sub
            ' The timer must be running before the click, because PerformClick only returns once
            ' the button's handler ends, and a message box raised by the handler would block it
            ' otherwise.
            ltmr.Start()
            lfrm.Show()
            ' Find with True also searches nested containers. Index (0) throws when no control has
            ' that name, which fails the test at once.
            CType(lfrm.Controls.Find(pButton, True)(0), Button).PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' Each import step runs twice so the second run must replace the rows of the first. The count
    ''' of 2 shows nothing was duplicated. Installations 7 and 8 of region 1 come back as "7-1" and
    ''' "8-1". RESISTENCIA 4.5 and REATANCIA 6.25 go to cq_resistivo and cq_reativo while vl_r stays
    ''' 0. TENSAO_MAX 127 of installation 8 lands in the second row's vl_maxima_tensao.
    ''' </summary>
    <Fact>
    Public Sub Regulator_Installations_Keep_Their_Drop_Compensation_On_Both_Runs()
        Exec("DELETE FROM E2.IREGULADORA")
        Exec("DELETE FROM E2.EQ_REGULADOR")
        Exec("INSERT INTO E2.EQ_REGULADOR (IDEQREGULADOR, IDIREGULADORA, IDREGIAO, SERIAL, ATIVO) VALUES (1, 7, 1, 'R-1', 'S'), (2, 8, 1, 'R-2', 'S')")
        Exec("INSERT INTO E2.IREGULADORA (IDIREGULADORA, IDREGIAO, TIPO, RESISTENCIA, REATANCIA, TENSAO_MIN, TENSAO_MAX, SIMBOLO) VALUES (7, 1, 1, 4.5, 6.25, 118, 126, '[[10,20]]'), (8, 1, 2, 3, 2, 117, 127, '[[30,40]]')")
        ImportTests.Run_Step("chk_Importa_Regulador_Eq_Un")
        ImportTests.Run_Step("chk_Importa_Regulador_Eq_Un")
        Dim ltbl = Rows("SELECT u.`id_antigo`, d.`vl_r`, d.`cq_resistivo`, d.`cq_reativo`, d.`vl_maxima_tensao` FROM `un_regulador` u JOIN `un_regulador_del` d ON d.`id` = u.`id` ORDER BY u.`id_antigo`")
        Assert.Equal(2, ltbl.Rows.Count)
        Assert.Equal("7-1", CStr(ltbl.Rows(0)("id_antigo")))
        Assert.Equal(4.5, CDbl(ltbl.Rows(0)("cq_resistivo")))
        Assert.Equal(6.25, CDbl(ltbl.Rows(0)("cq_reativo")))
        Assert.Equal(0, CDbl(ltbl.Rows(0)("vl_r")))
        Assert.Equal(127, CDbl(ltbl.Rows(1)("vl_maxima_tensao")))
    End Sub

    <Fact>
    Public Sub Service_Drops_Are_Imported_Again_With_Their_Location_Rows()
        Exec("DELETE FROM E2.UC_MIG")
        ' Drop 501 is 12.5 long and drop 502 is 8 long, so ordering by vl_comprimento puts 8
        ' first.
        Exec("INSERT INTO E2.UC_MIG (IDUC, SEQUENCIAL, IDITRANSFOR, IDREGIAO, IDPONTOSC, POSICAO, DATA_INST_RAMAL, FASE_RAMAL, IDDISPOSICAO, IDFORMACAOCABO, IDISOLACAO, IDISOLACAO_NEUTRO, IDBITOLACABO, IDBITOLACABO_NEUTRO, IDMATERIALCABO, IDMATERIALCABO_NEUTRO, QTDE_UC, DIST_RAMAL_LIG) VALUES " &
             "(501, 1, 3, 1, 11, 1, '2016-04-02', 'ABN', '1', '2', '3', '3', '10', '10', '1', '1', 1, 12.5), (502, 1, 3, 1, 12, 1, '2016-04-02', 'AN', '1', '2', '3', '3', '6', '6', '2', '2', 1, 8)")
        ImportTests.Run_Step("chk_Importa_Ramal_Ligacao")
        ImportTests.Run_Step("chk_Importa_Ramal_Ligacao")
        ' The join with ramal_ligacao_dlo requires every drop to have its location row after the
        ' second run as well.
        Dim ltbl = Rows("SELECT r.`vl_comprimento` FROM `ramal_ligacao` r JOIN `ramal_ligacao_dlo` o ON o.`id` = r.`id` ORDER BY r.`vl_comprimento`")
        Assert.Equal(2, ltbl.Rows.Count)
        Assert.Equal(8, CDbl(ltbl.Rows(0)(0)))
        Assert.Equal(12.5, CDbl(ltbl.Rows(1)(0)))
    End Sub

    <Fact>
    Public Sub Medium_Voltage_Segments_Keep_Their_Legacy_Conductor_Code_Even_Empty()
        Exec("DELETE FROM E2.REDEPRIM")
        ' Segment 71 has an empty TIPO_CONDUTOR. CStr would throw on DBNull, so the assertion
        ' requires it stored as "" and not as NULL, while segment 72 keeps "336AL".
        Exec("INSERT INTO E2.REDEPRIM (IDREDEPRIM, COMPRIMENTO, FASES, TIPO_CONDUTOR, IDPONTOSC, IDPONTOSC_FONTE) VALUES (71, 40, 'ABC', '', 1, 2), (72, 25, 'ABC', '336AL', 2, 3)")
        ImportTests.Run_Step("chk_Importa_Segmento_Media_Tensao")
        ImportTests.Run_Step("chk_Importa_Segmento_Media_Tensao")
        Dim ltbl = Rows("SELECT `id_antigo_tipo_condutor` FROM `segmento_media_tensao` ORDER BY `id_antigo`")
        Assert.Equal({"", "336AL"}, ltbl.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray)
    End Sub

    <Fact>
    Public Sub Meters_Keep_A_Legacy_Key_Made_Of_Id_And_Brand_Letters()
        Exec("DELETE FROM E2.MEDIDORES")
        ' Meter 2001 of brand "LGVF" must get id_antigo "2001LGVF" (id then brand) and sigla
        ' "LGVF2001" (brand then id). Brand "07" keeps its leading zero, giving "200207".
        Exec("INSERT INTO E2.MEDIDORES (IDMEDIDOR, IDMARCA, IDUC) VALUES (2001, 'LGVF', NULL), (2002, '07', NULL)")
        ImportTests.Run_Step("chk_Importa_Eq_Medidor")
        ImportTests.Run_Step("chk_Importa_Eq_Medidor")
        Dim ltbl = Rows("SELECT `sigla`, `id_antigo` FROM `eq_medidor` ORDER BY `id`")
        Assert.Equal({"2001LGVF", "200207"}, ltbl.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("id_antigo"))).ToArray)
        Assert.Equal("LGVF2001", CStr(ltbl.Rows(0)("sigla")))
    End Sub

    <Fact>
    Public Sub Switch_Installations_Keep_A_Plate_Number_With_Letters()
        Exec("DELETE FROM E2.ISECCIONADORA")
        Exec("DELETE FROM E2.EQ_SECCIONADOR")
        ' Plate "P701" has to survive as text. Plate "702" shows that an all-digit plate also
        ' comes back as the same string.
        Exec("INSERT INTO E2.ISECCIONADORA (IDISECCIONADORA, IDREGIAO, TIPO, FASES, NUM_PLACA, SIMBOLO) VALUES (31, 1, 'F', 'ABC', 'P701', '[[1,2]]'), (32, 1, 'F', 'ABC', '702', '[[3,4]]')")
        ImportTests.Run_Step("chk_Importa_Seccionador_Eq_Un")
        ImportTests.Run_Step("chk_Importa_Seccionador_Eq_Un")
        Dim ltbl = Rows("SELECT o.`nr_placa` FROM `un_seccionador` u JOIN `un_seccionador_dlo` o ON o.`id` = u.`id` ORDER BY u.`id`")
        Assert.Equal({"P701", "702"}, ltbl.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray)
    End Sub

    <Fact>
    Public Sub Transformer_Equipment_Rows_Take_The_Id_Just_Inserted_And_A_Text_Serial()
        ' This step is run through the frm_Relacao_Tabelas button against the LEGADO table. The
        ' two joins require the del and dlo rows to share the equipment row's id. Serial "SER-61A"
        ' stays text, and RESISTENCIA '2' of equipment 62 becomes vl_r 2.
        Exec("DELETE FROM LEGADO.EQTRANSFORMADOR_LT")
        Exec("INSERT INTO LEGADO.EQTRANSFORMADOR_LT (NUMID, NOME_PART, SERIE, KVAN, RESISTENCIA, QTDFASES) VALUES ('61', 'Trafo A', 'SER-61A', '45', '1.5', '3'), ('62', 'Trafo B', '6200', '75', '2', '3')")
        Click("btn_Eq_Transformador")
        Click("btn_Eq_Transformador")
        Dim ltbl = Rows("SELECT e.`id_antigo`, d.`vl_r`, o.`numero_serie` FROM `eq_transformador` e JOIN `eq_transformador_del` d ON d.`id` = e.`id` JOIN `eq_transformador_dlo` o ON o.`id` = e.`id` ORDER BY e.`id_antigo`")
        Assert.Equal(2, ltbl.Rows.Count)
        Assert.Equal("SER-61A", CStr(ltbl.Rows(0)("numero_serie")))
        Assert.Equal(2, CDbl(ltbl.Rows(1)("vl_r")))
    End Sub

    <Fact>
    Public Sub Network_Points_Key_Their_Asset_Row_By_Their_Legacy_Id()
        Exec("DELETE FROM E2.PONTOSC")
        ' Points 905 and 907 must keep those legacy ids as their own ids, and each must have a
        ' ponto_notavel_pat row under the same id.
        Exec("INSERT INTO E2.PONTOSC (IDPONTOSC, IDREGIAO, COORDENADAX, COORDENADAY) VALUES (905, 1, 10, 20), (907, 1, 30, 40)")
        ImportTests.Run_Step("chk_Importa_Ponto_Notavel")
        ImportTests.Run_Step("chk_Importa_Ponto_Notavel")
        Dim ltbl = Rows("SELECT p.`id` FROM `ponto_notavel` p JOIN `ponto_notavel_pat` t ON t.`id` = p.`id` ORDER BY p.`id`")
        Assert.Equal({905, 907}, ltbl.Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToArray)
    End Sub

    <Fact>
    Public Sub Consumer_Bills_Are_Rebuilt_One_Row_Per_Bill()
        Exec("DELETE FROM `fatwin`.`nf`")
        ' The two consumers of zone 97 are what the bills are matched to, by zona, livro and
        ' conta.
        Exec("INSERT INTO `un_consumidor` (`zona`, `livro`, `conta`, `id_grupo_tensao`, `descricao`) VALUES (97, 1, 'C-1', 3, 'Conta 1'), (97, 1, 'C-2', 3, 'Conta 2')")
        Try
            ' The three bills are two for C-1 and C-2 in one reference month and one for C-1 in
            ' the next month. They must come back as three rows in that order. The comma in "95,5"
            ' must be read as a decimal separator, giving 95.5.
            Exec("INSERT INTO `fatwin`.`nf` (`grupo`, `mesano_ref`, `zona`, `livro`, `conta`, `itensserv`) VALUES ('B', 201703, '97', '1', 'C-1', '030201008=120'), ('B', 201703, '97', '1', 'C-2', '030201008=80'), ('B', 201704, '97', '1', 'C-1', '030201008=95,5')")
            Click("btn_Un_Consumidor_Faturamento")
            Click("btn_Un_Consumidor_Faturamento")
            Dim ltbl = Rows("SELECT c.`conta`, f.`ano_mes_referencia`, f.`kwh_total` FROM `un_consumidor_dft` f JOIN `un_consumidor` c ON c.`id` = f.`id_un_consumidor` ORDER BY f.`id`")
            Assert.Equal({"C-1", "C-2", "C-1"}, ltbl.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("conta"))).ToArray)
            Assert.Equal(95.5, CDbl(ltbl.Rows(2)("kwh_total")))
        Finally
            ' Deletes only the zone 97 consumers this test added.
            Exec("DELETE FROM `un_consumidor` WHERE `zona` = 97")
            Exec("DELETE FROM `fatwin`.`nf`")
        End Try
    End Sub

    <Fact>
    Public Sub Light_Point_Codes_Are_Built_From_Their_Electrical_Data()
        Exec("DELETE FROM `ponto_iluminacao_del`")
        Exec("DELETE FROM `ponto_iluminacao`")
        ' LAST_INSERT_ID is read right after the insert so that it names the new power type. Both
        ' del rows point at it, and the Finally deletes it.
        Exec("INSERT INTO `tipo_potencia_iluminacao` (`descricao`, `potencia_lampada`) VALUES ('Teste', 70.5)")
        Dim lint_Potencia = CInt(Rows("SELECT LAST_INSERT_ID()").Rows(0)(0))
        Try
            Exec("INSERT INTO `ponto_iluminacao` (`id`, `qt_lampadas`) VALUES (1, 2), (2, 1)")
            Exec("INSERT INTO `ponto_iluminacao_del` (`id`, `id_tipo_potencia_iluminacao`, `sg_tipo_braco_luminaria`, `ds_tipo_braco_luminaria`, `sg_tipo_lampada`, `ds_tipo_lampada`, `sg_tipo_fase_conexao`) VALUES " &
                 "(1, ?, 'BC', 'Braço curto', 'VS', 'Vapor de sódio', 'AN'), (2, ?, 'BL', 'Braço longo', 'LED', 'Led', 'BN')", lint_Potencia, lint_Potencia)
            ' The adjust button rebuilds sigla and descricao from the del row. Row 1 (BC, VS,
            ' power 70.5, 2 lamps, phase AN) yields "BC-VS/P(70,5000)-QL(2)#F(AN)". Row 2 joins
            ' its descriptions with " / ".
            Using lfrm As New frm_Importa_Dados_Novo
                lfrm.Show()
                CType(lfrm.Controls.Find("Btn_Ajusta_Siglas_Descricao", True)(0), Button).PerformClick()
            End Using
            Dim ltbl = Rows("SELECT `sigla`, `descricao` FROM `ponto_iluminacao` ORDER BY `id`")
            Assert.Equal("BC-VS/P(70,5000)-QL(2)#F(AN)", CStr(ltbl.Rows(0)("sigla")))
            Assert.Equal("Braço longo / Led / 70,5000 / 1 / BN", CStr(ltbl.Rows(1)("descricao")))
        Finally
            Exec("DELETE FROM `ponto_iluminacao_del`")
            Exec("DELETE FROM `ponto_iluminacao`")
            Exec("DELETE FROM `tipo_potencia_iluminacao` WHERE `id` = ?", lint_Potencia)
        End Try
    End Sub

    <Fact>
    Public Sub Electrical_Sets_Marked_Inactive_Are_Stored_Inactive()
        Exec("DELETE FROM E2.CONJUNTOS")
        ' 'S' gives True, 'N' gives False and a NULL flag gives True. Only 'N' stores the set as
        ' inactive.
        Exec("INSERT INTO E2.CONJUNTOS (IDCONJUNTO, NOME, CODIGO_ANEEL, ATIVO) VALUES (1, 'Norte', '12001', 'S'), (2, 'Sul', '12002', 'N'), (3, 'Leste', '12003', NULL)")
        ImportTests.Run_Step("chk_Importa_Conjunto_Eletrico")
        ImportTests.Run_Step("chk_Importa_Conjunto_Eletrico")
        Dim ltbl = Rows("SELECT `ativo` FROM `conjunto_eletrico` ORDER BY `id_antigo`")
        Assert.Equal({True, False, True}, ltbl.Rows.Cast(Of DataRow).Select(Function(r) CBool(r(0))).ToArray)
    End Sub

    '// The feeder's kV (TENSAO_OPERACIONAL) selects its operating voltage type, which keeps the 13.2.
    <Fact>
    Public Sub Feeders_Keep_Their_Operating_Voltage_In_Its_Voltage_Type()
        Exec("DELETE FROM E2.ALIMENTADORES")
        Exec("INSERT INTO E2.ALIMENTADORES (IDALIMENTADOR, IDSUBESTACAO, NOME, TENSAO_NOMINAL, TENSAO_OPERACIONAL) VALUES (1, 'SE01', 'AL-01', 13.8, 13.2), (2, 'SE01', 'AL-02', 13.8, 13.2)")
        ' Both feeders run at 13.2 under a nominal 13.8. The inserted tipo_tensao with valor 13.2
        ' is the type the second feeder must point at after the rerun, still holding 13.2.
        Exec("INSERT INTO `tipo_tensao` (`descricao`, `valor`) VALUES ('13,2 kV', 13.2)")
        Dim lint_Tipo = CInt(Rows("SELECT LAST_INSERT_ID()").Rows(0)(0))
        Try
            ImportTests.Run_Step("chk_Importa_Alimentador")
            ImportTests.Run_Step("chk_Importa_Alimentador")
            Dim ltbl = Rows("SELECT `id_tipo_tensao_operacao`, `vl_tipo_tensao_operacao` FROM `alimentador` ORDER BY `id`")
            Assert.Equal(2, ltbl.Rows.Count)
            Assert.Equal(lint_Tipo, CInt(ltbl.Rows(1)("id_tipo_tensao_operacao")))
            Assert.Equal(13.2, CDbl(ltbl.Rows(1)("vl_tipo_tensao_operacao")))
        Finally
            Exec("DELETE FROM `tipo_tensao` WHERE `id` = ?", lint_Tipo)
        End Try
    End Sub

    '// Each installation comes back once whatever its symbol: one vertex, none, or several.
    <Fact>
    Public Sub Transformer_Installations_Are_Imported_Once_Each_With_Or_Without_A_Symbol()
        Exec("DELETE FROM E2.ITRANSFOR")
        ' Symbols with one vertex, none, and two vertices each give exactly one un_transformador
        ' row, keyed "3-1", "4-1" and "5-1" by id and region.
        Exec("INSERT INTO E2.ITRANSFOR (IDITRANSFOR, IDREGIAO, POSICAO, SIMBOLO) VALUES (3, 1, 1, '[[10,20]]'), (4, 1, 1, NULL), (5, 1, 1, '[[1,2],[3,4]]')")
        ImportTests.Run_Step("chk_Importa_Transformador_Eq_Un")
        ImportTests.Run_Step("chk_Importa_Transformador_Eq_Un")
        Dim ltbl = Rows("SELECT `id_antigo` FROM `un_transformador` ORDER BY `id`")
        Assert.Equal({"3-1", "4-1", "5-1"}, ltbl.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray)
    End Sub

    '// So does each relay, placed at the first vertex of its symbol.
    <Fact>
    Public Sub Relays_Are_Imported_Once_Each_With_Or_Without_A_Symbol()
        Exec("DELETE FROM E2.RELES")
        ' Relay 3's symbol starts at [1,2], so its d_nox must be 1, the first vertex's x. Relays 1
        ' and 2 still appear once each.
        Exec("INSERT INTO E2.RELES (IDRELE, IDPONTOSC, POSICAO, SIMBOLO) VALUES (1, 905, 1, '[[10,20]]'), (2, 905, 1, NULL), (3, 905, 1, '[[1,2],[3,4]]')")
        ImportTests.Run_Step("chk_Importa_Reles")
        ImportTests.Run_Step("chk_Importa_Reles")
        Dim ltbl = Rows("SELECT `id_antigo`, `d_nox` FROM `reles` ORDER BY `id`")
        Assert.Equal({"1", "2", "3"}, ltbl.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray)
        Assert.Equal(1, CDbl(ltbl.Rows(2)("d_nox")))
    End Sub

    '// The consumer units of a drop are found again by its grouping columns, NULLs and the legacy phase code included.
    <Fact>
    Public Sub Service_Drop_Units_Are_Mapped_To_Their_Drop_When_A_Grouping_Column_Is_Null()
        Exec("DELETE FROM E2.UC_MIG")
        ' Drop 601 has NULL date and NULL neutral insulation, gauge and material, and phase
        ' 'ABNN'. Matching by grouping columns must still treat these NULLs as equal, so
        ' cv_ramal_ligacao_u links 601 to the drop of length 12.5.
        Exec("INSERT INTO E2.UC_MIG (IDUC, SEQUENCIAL, IDITRANSFOR, IDREGIAO, IDPONTOSC, POSICAO, DATA_INST_RAMAL, FASE_RAMAL, IDDISPOSICAO, IDFORMACAOCABO, IDISOLACAO, IDISOLACAO_NEUTRO, IDBITOLACABO, IDBITOLACABO_NEUTRO, IDMATERIALCABO, IDMATERIALCABO_NEUTRO, QTDE_UC, DIST_RAMAL_LIG) VALUES " &
             "(601, 1, 3, 1, 11, 1, NULL, 'ABNN', '1', '2', '3', NULL, '10', NULL, '1', NULL, 1, 12.5), (602, 1, 3, 1, 12, 1, '2016-04-02', 'AN', '1', '2', '3', '3', '6', '6', '2', '2', 1, 8)")
        ImportTests.Run_Step("chk_Importa_Ramal_Ligacao")
        ImportTests.Run_Step("chk_Importa_Ramal_Ligacao")
        Dim ltbl = Rows("SELECT c.`id_useall`, r.`vl_comprimento` FROM `conversao_nss`.`cv_ramal_ligacao_u` c JOIN `ramal_ligacao` r ON r.`id` = c.`id_falcon` ORDER BY c.`id_useall`")
        Assert.Equal({"601", "602"}, ltbl.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("id_useall"))).ToArray)
        Assert.Equal(12.5, CDbl(ltbl.Rows(0)("vl_comprimento")))
    End Sub

    '// On a machine whose decimal separator is a comma, a fractional position still goes into the segment's location row.
    <Fact>
    Public Sub Medium_Voltage_Segments_With_A_Fractional_Position_Are_Imported_Under_A_Comma_Culture()
        ' The thread culture is saved and restored in the Finally, so later tests on this thread
        ' run with their own culture.
        Dim lobj_Culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Try
            Exec("DELETE FROM E2.REDEPRIM")
            Exec("INSERT INTO E2.REDEPRIM (IDREDEPRIM, COMPRIMENTO, FASES, TIPO_CONDUTOR, IDPONTOSC, IDPONTOSC_FONTE, POSICAO, POSICAO_FONTE) VALUES (71, 40, 'ABC', '', 1, 2, 1.5, 2)")
            ImportTests.Run_Step("chk_Importa_Segmento_Media_Tensao")
            ImportTests.Run_Step("chk_Importa_Segmento_Media_Tensao")
            Dim ltbl = Rows("SELECT `posicao_1` FROM `segmento_media_tensao_dlo`")
            Assert.Equal(1, ltbl.Rows.Count)
            ' POSICAO 1.5 must reach the dlo row. CInt turns 1.5 into 2, its even neighbour, so
            ' the check expects 2.
            Assert.Equal(2, CInt(ltbl.Rows(0)("posicao_1")))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = lobj_Culture
        End Try
    End Sub

    '// A relay with no installation date takes the time of the import, not year 1.
    <Fact>
    Public Sub Relays_Without_An_Installation_Date_Take_The_Import_Time()
        Exec("DELETE FROM E2.RELES")
        ' Relay 1 has no DATA_IMPLANTACAO, so both its dates must fall in the current year. Relay
        ' 2 must keep the date it was given.
        Exec("INSERT INTO E2.RELES (IDRELE, IDPONTOSC, POSICAO, SIMBOLO, DATA_IMPLANTACAO) VALUES (1, 905, 1, '[[1,2]]', NULL), (2, 905, 1, '[[1,2]]', '2015-03-04')")
        ImportTests.Run_Step("chk_Importa_Reles")
        ImportTests.Run_Step("chk_Importa_Reles")
        Dim ltbl = Rows("SELECT `dt_instalacao`, `dt_cadastro` FROM `reles` ORDER BY `id`")
        Assert.Equal(2, ltbl.Rows.Count)
        Assert.Equal(Date.Today.Year, CDate(ltbl.Rows(0)("dt_instalacao")).Year)
        Assert.Equal(Date.Today.Year, CDate(ltbl.Rows(0)("dt_cadastro")).Year)
        Assert.Equal(#3/4/2015#, CDate(ltbl.Rows(1)("dt_instalacao")))
    End Sub

    '// A lamp takes its owner through the owner code map, as the other network items do; an unmapped code takes owner 1.
    <Fact>
    Public Sub Light_Points_Take_Their_Owner_From_The_Owner_Code_Map()
        Exec("DELETE FROM E2.LAMPADAS")
        Exec("INSERT INTO E2.LAMPADAS (IDLAMPADA, IDPONTOSC, POSICAO, QTDE, IDTIPOLAMPADA, IDPROPRIETARIO) VALUES (1, 905, 1, 1, 'VS', 'PART'), (2, 905, 1, 1, 'VS', 'OUTRO')")
        ' Maps owner code "PART" to Falcon owner 2. "OUTRO" stays unmapped, so lamp 2 must get
        ' owner 1.
        ImportTests.Map("proprietario", 2, "PART")
        Try
            ImportTests.Run_Step("chk_Importa_Ponto_Iluminacao")
            ImportTests.Run_Step("chk_Importa_Ponto_Iluminacao")
            Dim ltbl = Rows("SELECT o.`id_proprietario` FROM `ponto_iluminacao` p JOIN `ponto_iluminacao_dlo` o ON o.`id` = p.`id` ORDER BY p.`id_antigo`")
            Assert.Equal({2, 1}, ltbl.Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToArray)
        Finally
            ' Dropping the owner map table keeps the "PART" mapping from reaching other tests.
            Exec("DROP TABLE IF EXISTS `conversao_nss`.`cv_proprietario_u`")
        End Try
    End Sub

End Class
