Imports System.Reflection
Imports Falcon_Sup
Imports Falcon_Cad

'// The legacy migration (frm_Importa_Dados_Novo, "sequence" button) against the Oracle stand-in (stubs/oracle):
'// the test writes a few E2 rows, runs one step twice and reads the MariaDB rows back.
Public Class ImportTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test. It connects only
    ''' when the shared connection is not already open. Connect_Database returns text, and the
    ''' assertion expects it to be empty, so any text returned becomes the failure message.
    ''' </summary>
    Public Sub New()
        If Clas_MySQL.Adodb_Connection.State <> ADODB.ObjectStateEnum.adStateOpen Then Assert.Equal("", Mod_Start.Connect_Database())
    End Sub

    '// The code maps the tests make go again: the loader's conversao_nss has none (SchemaTests).
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test and drops both code maps that Map can create, so a map written by
        ' one test cannot serve another. IF EXISTS lets this pass after tests that never called
        ' Map.
        Clas_MySQL.Adodb_Connection.Execute("DROP TABLE IF EXISTS `conversao_nss`.`cv_tipo_subestacao_u`, `conversao_nss`.`cv_posicao_eq_compensador_reativo_u`")
    End Sub

    '// Runs the sequence with only pStep checked and the mapping checks skipped (Chk_Secreto), as a user
    '// would; returns the warnings box.
    Friend Shared Function Run_Step(pStep As String) As String
        ' The form is created but never shown. It is disposed at the end of the Using block, even
        ' when an assertion fails.
        Using lfrm As New frm_Importa_Dados_Novo
            ' Turning the select-all box off first leaves no step checked, so only the boxes
            ' checked next take part in the run.
            CType(lfrm.Controls.Find("chk_Marca_Desmarca_Todos", True)(0), CheckBox).Checked = False
            ' Controls.Find searches nested containers. Indexing the first match throws when no
            ' control has the name, so a renamed box fails the test here.
            For Each lstr_Name In {pStep, "Chk_Secreto"}
                CType(lfrm.Controls.Find(lstr_Name, True)(0), CheckBox).Checked = True
            Next
            ' The button's protected OnClick is called through reflection. PerformClick only
            ' raises Click when the button can be selected, and a button on a form that is never
            ' shown cannot be.
            GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lfrm.Controls.Find("btn_Inicia_Importacao_Na_Sequencia", True)(0), {EventArgs.Empty})
            Dim lstr_Avisos = lfrm.Controls.Find("txt_Erro_Importacao", True)(0).Text
            ' The whole warnings box is the failure message, so a step that stops early shows what
            ' it reported.
            Assert.True(lstr_Avisos.Contains("Conversão Finaliza!"), lstr_Avisos)
            Return lstr_Avisos
        End Using
    End Function

    ''' <summary>
    ''' Runs a parameterized query on the shared connection and fails the test if the query reports
    ''' failure. The recordset is returned as a DataTable, so assertions can index rows and columns.
    ''' </summary>
    Friend Shared Function Rows(pSql As String, ParamArray pValues() As Object) As DataTable
        Dim lrs As New ADODB.Recordset
        Assert.True(Clas_MySQL.Query_Consult_Parameters(pSql, lrs, pValues))
        Return lrs.ToDataTable
    End Function

    '// A legacy code map as frm_Converte_Tabelas makes it: conversao_nss.cv_<key>_u (id_falcon, id_useall).
    Friend Shared Sub Map(pKey As String, pId_Falcon As Integer, pCode As String)
        ' The unique key on id_useall allows one row per legacy code.
        Clas_MySQL.Adodb_Connection.Execute("CREATE TABLE IF NOT EXISTS `conversao_nss`.`cv_" & pKey & "_u` (`id` int(11) NOT NULL AUTO_INCREMENT, `id_falcon` bigint(1) NOT NULL DEFAULT '0', `id_useall` varchar(100) NOT NULL DEFAULT '', PRIMARY KEY (`id`), UNIQUE KEY `iuk_id_useall` (`id_useall`))")
        ' Because id_useall is unique, REPLACE deletes any earlier row with the same code before
        ' it inserts. A second Map for the same code therefore leaves only the newest id_falcon;
        ' for example, Map("tipo_subestacao", 3, "7") makes code "7" read as 3.
        Clas_MySQL.Execute_Parameters("REPLACE INTO `conversao_nss`.`cv_" & pKey & "_u` (`id_falcon`, `id_useall`) VALUES (?, ?)", pId_Falcon, pCode)
    End Sub

    <Fact>
    Public Sub Mapping_Check_Stops_At_An_Unmapped_Street_Type_And_Opens_Its_Map()
        ' Clearing the table first leaves exactly one street, whose TRAVESSA type has no map.
        Clas_MySQL.Adodb_Connection.Execute("DELETE FROM E2.RUAS")
        Clas_MySQL.Execute_Parameters("INSERT INTO E2.RUAS (IDRUA, TIPO, NOME) VALUES (1, 'TRAVESSA', ?)", "Sete")
        ' A default distribuidora row is added, using the sigla of the first empresa. The Finally
        ' block removes it by the same padrao and descricao values.
        Clas_MySQL.Execute_Parameters("INSERT INTO `distribuidora` (`sigla`, `descricao`, `padrao`) SELECT `sigla`, ?, 1 FROM `empresa` LIMIT 1", "Padrão")
        Try
            Using lfrm As New frm_Importa_Dados_Novo
                ' Unlike Run_Step, this form is shown; the assertion below then expects it to own
                ' exactly one window.
                lfrm.Show()
                ' Every step is left unchecked and Chk_Secreto is never checked, so the run
                ' reaches the mapping checks and stops at the unmapped street type.
                CType(lfrm.Controls.Find("chk_Marca_Desmarca_Todos", True)(0), CheckBox).Checked = False
                GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lfrm.Controls.Find("btn_Inicia_Importacao_Na_Sequencia", True)(0), {EventArgs.Empty})
                Assert.Contains("Existe tipo de ruas que não foram mapeadas!", lfrm.Controls.Find("txt_Erro_Importacao", True)(0).Text)
                Assert.IsType(Of frm_Converte_Logradouros)(Assert.Single(lfrm.OwnedForms))
            End Using
        Finally
            Clas_MySQL.Execute_Parameters("DELETE FROM `distribuidora` WHERE `padrao` = 1 AND `descricao` = ?", "Padrão")
        End Try
    End Sub

    <Fact>
    Public Sub Lookup_Table_Manufacturers_Are_Imported_And_Replaced_On_A_Second_Run()
        Clas_MySQL.Adodb_Connection.Execute("DELETE FROM E2.FABRICANTES")
        ' Two legacy manufacturers, WEG and ITB. Only WEG's name goes through a parameter; it
        ' changes before the second run.
        Clas_MySQL.Execute_Parameters("INSERT INTO E2.FABRICANTES (IDFABRICANTE, NOME) VALUES ('WEG', ?), ('ITB', 'Itaipu')", "WEG Equipamentos")
        Run_Step("chk_Importa_Fabricante")
        Clas_MySQL.Execute_Parameters("UPDATE E2.FABRICANTES SET NOME = ? WHERE IDFABRICANTE = 'WEG'", "WEG S.A.")
        ' The second run must update the existing rows rather than add new ones.
        Run_Step("chk_Importa_Fabricante")
        Dim ltbl = Rows("SELECT `sigla`, `descricao`, `id_tipo_pessoa` FROM `fabricante` ORDER BY `sigla`")
        ' Two rows means the second run did not duplicate WEG or ITB.
        Assert.Equal(2, ltbl.Rows.Count)
        ' ORDER BY sigla puts ITB in row 0 and WEG in row 1, so row 1 must carry the name from the
        ' second run.
        Assert.Equal("WEG S.A.", ltbl.Rows(1)("descricao"))
        Assert.Equal(2, CInt(ltbl.Rows(0)("id_tipo_pessoa")))
    End Sub

    <Fact>
    Public Sub Network_Substation_Takes_Its_Type_Through_The_Code_Map()
        Clas_MySQL.Adodb_Connection.Execute("DELETE FROM E2.SUBESTACOES")
        ' The legacy type code 7 is not an id in the new tables; it only reaches the row through
        ' the map written next.
        Clas_MySQL.Execute_Parameters("INSERT INTO E2.SUBESTACOES (GID, IDSUBESTACAO, TIPO, NOME, IDREGIAO, RESISTENCIA_MALHA) VALUES (1, 'SE01', 7, ?, 1, 2.5)", "Centro")
        Map("tipo_subestacao", 3, "7")
        Run_Step("chk_Importa_Subestacao")
        ' The step runs twice, and the count below must still be 1.
        Run_Step("chk_Importa_Subestacao")
        Dim ltbl = Rows("SELECT `sigla`, `descricao`, `id_antigo`, `id_tipo_subestacao`, `vl_r1` FROM `subestacao`")
        Assert.Equal(1, ltbl.Rows.Count)
        Assert.Equal("Centro", ltbl.Rows(0)("descricao"))
        Assert.Equal("SE01", CStr(ltbl.Rows(0)("id_antigo")))
        ' 3 is the id_falcon that Map gave to code "7".
        Assert.Equal(3, CInt(ltbl.Rows(0)("id_tipo_subestacao")))
        ' RESISTENCIA_MALHA 2.5 arrives as vl_r1.
        Assert.Equal(2.5, CDbl(ltbl.Rows(0)("vl_r1")))
    End Sub

    <Fact>
    Public Sub Equipment_Capacitor_Fills_Its_Extension_Tables()
        Clas_MySQL.Adodb_Connection.Execute("DELETE FROM E2.EQ_CAPACITOR")
        Clas_MySQL.Adodb_Connection.Execute("DELETE FROM E2.ICAPACITORA")
        ' IDICAPACITORA 9 and IDREGIAO 1 make the unit key "9-1". LOCALEQUIPTO 'R' goes through
        ' the map, and SERIAL "4711" is read back as the number 4711.
        Clas_MySQL.Execute_Parameters("INSERT INTO E2.EQ_CAPACITOR (IDEQCAPACITOR, IDICAPACITORA, IDREGIAO, LOCALEQUIPTO, SERIAL, MODELO, DATA_FABRICACAO, POTENCIA, ATIVO) VALUES (40, 9, 1, 'R', ?, 'BC-300', '2015-06-01 10:00:00', 300, 'S')", "4711")
        Map("posicao_eq_compensador_reativo", 2, "R")
        Run_Step("chk_Importa_Compensador_Reativo_Eq_Un")
        Run_Step("chk_Importa_Compensador_Reativo_Eq_Un")
        ' These are inner joins, so the count below is 1 only when the main row and all three
        ' extension rows (_del, _dlo, _pat) share one id.
        Dim ltbl = Rows("SELECT e.`id`, e.`id_antigo`, e.`id_antigo_un_compensador_reativo`, e.`id_posicao_eq_compensador_reativo`, o.`modelo`, o.`nr_serie`, o.`dt_fabricacao`" &
                        " FROM `eq_compensador_reativo` e JOIN `eq_compensador_reativo_del` d ON d.`id` = e.`id` JOIN `eq_compensador_reativo_dlo` o ON o.`id` = e.`id` JOIN `eq_compensador_reativo_pat` p ON p.`id` = e.`id`")
        Assert.Equal(1, ltbl.Rows.Count)
        Assert.Equal("9-1", CStr(ltbl.Rows(0)("id_antigo_un_compensador_reativo")))
        Assert.Equal(2, CInt(ltbl.Rows(0)("id_posicao_eq_compensador_reativo")))
        Assert.Equal(4711, CInt(ltbl.Rows(0)("nr_serie")))
        ' The fabrication date keeps its time of day, not just the date.
        Assert.Equal(#6/1/2015 10:00:00 AM#, CDate(ltbl.Rows(0)("dt_fabricacao")))
    End Sub

    '// The mapping checks after a step (ModConversao) list every legacy key with no row in the new tables, not only
    '// the first one.
    <Fact>
    Public Sub Mapping_Checks_List_Every_Unmapped_Feeder_And_Capacitor()
        ' The validation methods write into these controls, so plain unparented instances are
        ' enough to capture their text.
        Dim ltxt As New TextBox, lbar As New ToolStripProgressBar, lpct As New ToolStripStatusLabel, linf As New ToolStripStatusLabel
        Clas_MySQL.Adodb_Connection.Execute("DELETE FROM E2.ALIMENTADORES")
        Clas_MySQL.Adodb_Connection.Execute("DELETE FROM E2.EQ_CAPACITOR")
        Try
            ' Feeders 71 and 72 both point to bus 7 and to substation SE77.
            Clas_MySQL.Execute_Parameters("INSERT INTO E2.ALIMENTADORES (IDALIMENTADOR, IDBARRAMENTO, IDSUBESTACAO, NOME) VALUES (71, 7, 'SE77', ?), (72, 7, 'SE77', 'AL-72')", "AL-71")
            Clas_MySQL.Adodb_Connection.Execute("INSERT INTO E2.EQ_CAPACITOR (IDEQCAPACITOR, IDICAPACITORA, IDREGIAO) VALUES (9901, 9, 1), (9902, 9, 1)")
            Assert.False(ModConversao.Valida_Alimentador(ltxt, lbar, lpct, linf))
            ' Both feeders appear in one comma-separated list, each as "id - bus - substation".
            Assert.Contains("71 - 7 - SE77, 72 - 7 - SE77", ltxt.Text)
            Assert.False(ModConversao.Valida_Eq_Compensador_Reativo(ltxt, lbar, lpct, linf))
            ' Both capacitor ids appear together inside one pair of parentheses.
            Assert.Contains("(9901, 9902)", ltxt.Text)
        Finally
            ' Both tables are cleared again even when an assertion fails, so these rows cannot
            ' reach later tests.
            Clas_MySQL.Adodb_Connection.Execute("DELETE FROM E2.ALIMENTADORES")
            Clas_MySQL.Adodb_Connection.Execute("DELETE FROM E2.EQ_CAPACITOR")
        End Try
    End Sub

    '// The codes the conversion builds: a pole height of 10.5 m reads "10,5" in the characteristic's code, and every
    '// order of three phases, or of two with neutral, gives the standard one.
    <Fact>
    Public Sub Conversion_Codes_Keep_Decimal_Heights_And_Standard_Phase_Order()
        ' With 10.5 the height keeps its decimal part, written with a comma.
        Assert.Equal("DT10,5C300", ModConversao.Monta_Caracteristica_Sigla("DT", "C", 10.5, 300, ""))
        ' A whole height of 11 is written without any decimal part.
        Assert.Equal("DT11C300", ModConversao.Monta_Caracteristica_Sigla("DT", "C", 11, 300, ""))
        ' Worked orders: BCA and BAC both give ABC, and CBN gives BCN.
        Assert.Equal({"ABC", "ABC", "BCN"}, {"BCA", "BAC", "CBN"}.Select(Function(f) ModConversao.Ajusta_Fases_Padrao(f)).ToArray)
    End Sub

    '// A meter takes the legacy dates it has; one that is missing stays NULL (or takes its fallback), not 1900.
    <Fact>
    Public Sub Meters_Without_A_Scrap_Log_Or_A_Consumer_Keep_Their_Missing_Dates_Null()
        Clas_MySQL.Adodb_Connection.Execute("DELETE FROM E2.MEDIDORES")
        Clas_MySQL.Adodb_Connection.Execute("DELETE FROM E2.MEDIDORES_SUCATA_LOG")
        ' Meter 3001 has a fabrication date; meter 3002 has none.
        Clas_MySQL.Adodb_Connection.Execute("INSERT INTO E2.MEDIDORES (IDMEDIDOR, IDMARCA, DATA_FABRICACAO) VALUES (3001, 'M', '2019-01-02 00:00:00'), (3002, 'M', NULL)")
        ' Only meter 3001 gets a scrap log row.
        Clas_MySQL.Adodb_Connection.Execute("INSERT INTO E2.MEDIDORES_SUCATA_LOG (IDMEDIDOR, DATAHORA_ENVIO) VALUES (3001, '2020-05-06 07:08:09')")
        Run_Step("chk_Importa_Eq_Medidor")
        Dim ltbl = Rows("SELECT o.`dt_retirado`, o.`dt_instalacao`, o.`dt_fabricacao` FROM `eq_medidor` e JOIN `eq_medidor_dlo` o ON o.`id` = e.`id` ORDER BY e.`id`")
        Assert.Equal(2, ltbl.Rows.Count)
        Assert.Equal(#5/6/2020 7:08:09 AM#, CDate(ltbl.Rows(0)("dt_retirado")))
        ' Meter 3001 has no install date of its own, so dt_instalacao takes its fabrication date,
        ' 2019-01-02.
        Assert.Equal(#1/2/2019#, CDate(ltbl.Rows(0)("dt_instalacao")))
        ' Meter 3002 has no scrap log row, so dt_retirado stays NULL.
        Assert.True(IsDBNull(ltbl.Rows(1)("dt_retirado")))
        Assert.True(IsDBNull(ltbl.Rows(1)("dt_fabricacao")))
    End Sub

    '// A meter whose class, location or other code is not in the map keeps NULL there, not the previous meter's value.
    <Fact>
    Public Sub Meters_With_Unmapped_Codes_Do_Not_Take_The_Previous_Meters_Types()
        Clas_MySQL.Adodb_Connection.Execute("DELETE FROM E2.MEDIDORES")
        ' Meter 3001 carries codes the maps know. Meter 3002 carries codes 8, X, 7, 6, 5 and 11,
        ' which none of them know.
        Clas_MySQL.Adodb_Connection.Execute("INSERT INTO E2.MEDIDORES (IDMEDIDOR, IDMARCA, CLASSE, LOCAL, NUMERO_FASES, GRANDEZA_MEDIDA, DISPOSITIVO, MEIO_COMUNICACAO) VALUES (3001, 'M', '2', 'A', 3, 1, '9', '1'), (3002, 'M', '8', 'X', 7, 6, '5', '11')")
        Run_Step("chk_Importa_Eq_Medidor")
        Dim ltbl = Rows("SELECT e.`id_tipo_unidade`, e.`id_tipo_eq_medidor`, e.`id_situacao_eq_medidor`, e.`id_grandeza_medida_eq_medidor`, e.`id_modulo_corte_eq_medidor`, e.`id_tipo_comunicacao_eq_medidor`, d.`id_tipo_fases_polos`" &
                        " FROM `eq_medidor` e JOIN `eq_medidor_del` d ON d.`id` = e.`id` ORDER BY e.`id`")
        Assert.Equal(2, ltbl.Rows.Count)
        ' The expected values follow the column order of the SELECT above, from id_tipo_unidade
        ' through id_tipo_fases_polos.
        Assert.Equal({3, 1, 1, 1, 1, 5, 3}, ltbl.Rows(0).ItemArray.Select(Function(v) CInt(v)).ToArray)
        ' Every column of meter 3002 must be NULL, which shows none of meter 3001's values carried
        ' over.
        Assert.All(ltbl.Rows(1).ItemArray, Sub(v) Assert.True(IsDBNull(v)))
    End Sub

    '// The service drop update fills the drop's situation code and name from its situation.
    <Fact>
    Public Sub Service_Drops_Take_Their_Situation_Code_From_The_Update()
        Clas_MySQL.Adodb_Connection.Execute("DELETE FROM E2.UC_MIG")
        ' One legacy drop, with phases AN and one unit.
        Clas_MySQL.Adodb_Connection.Execute("INSERT INTO E2.UC_MIG (IDUC, SEQUENCIAL, IDITRANSFOR, IDREGIAO, IDPONTOSC, POSICAO, FASE_RAMAL, QTDE_UC, DIST_RAMAL_LIG) VALUES (701, 1, 3, 1, 11, 1, 'AN', 1, 9)")
        Run_Step("chk_Importa_Ramal_Ligacao")
        Dim ltbl = Rows("SELECT r.`sg_situacao_ramal_ligacao`, r.`ds_situacao_ramal_ligacao`, s.`sigla`, s.`descricao` FROM `ramal_ligacao` r JOIN `situacao_ramal_ligacao` s ON s.`id` = r.`id_situacao_ramal_ligacao`")
        Assert.Equal(1, ltbl.Rows.Count)
        ' The drop's copied sigla must match the sigla of the situation its id points to.
        Assert.Equal(ltbl.Rows(0)("sigla"), ltbl.Rows(0)("sg_situacao_ramal_ligacao"))
        Assert.Equal(ltbl.Rows(0)("descricao"), ltbl.Rows(0)("ds_situacao_ramal_ligacao"))
    End Sub

End Class
