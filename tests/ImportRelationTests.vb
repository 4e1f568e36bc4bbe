Imports Falcon_Sup
Imports Falcon_Cad

'// The imports of frm_Relacao_Tabelas (the window that relates and imports the legacy tables) against the
'// Oracle stand-in's LEGADO.*_LT tables: the test writes a few source rows, clicks the buttons and reads the
'// MariaDB rows back.
Public Class ImportRelationTests

    Public Sub New()
        If Clas_MySQL.Adodb_Connection.State <> ADODB.ObjectStateEnum.adStateOpen Then Assert.Equal("", Mod_Start.Connect_Database())
    End Sub

    Private Shared Sub Exec(pSql As String, ParamArray pValues() As Object)
        Clas_MySQL.Execute_Parameters(pSql, pValues)
    End Sub

    Private Shared Function Rows(pSql As String, ParamArray pValues() As Object) As DataTable
        Return ImportTests.Rows(pSql, pValues)
    End Function

    '// Opens frm_Relacao_Tabelas as the Ferramentas menu does and clicks the button; a timer closes the message
    '// boxes it shows ("OK" at the end, the error otherwise).
    Private Shared Sub Click(pButton As String)
        Using ltmr As New Timer With {.Interval = 100}, lfrm As New frm_Relacao_Tabelas
            AddHandler ltmr.Tick, Sub()
                                      For Each lbox As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name.Contains("MessageBox")).ToList
                                          lbox.DialogResult = DialogResult.OK
                                      Next
                                  End Sub
            ltmr.Start()
            lfrm.Show()
            CType(lfrm.Controls.Find(pButton, True)(0), Button).PerformClick()
        End Using
    End Sub

    '// Phases written in small letters ("abn": two phases and the neutral) give the segment two phases, as "ABN"
    '// does; the third phase keeps the "not informed" material 1.
    <Fact>
    Public Sub Medium_Voltage_Segment_In_Small_Letters_Counts_Its_Neutral_Apart()
        Exec("DELETE FROM LEGADO.REDEPRIMARIA_LT")
        Exec("INSERT INTO LEGADO.REDEPRIMARIA_LT (NUMID, FASES, QTDFASES, MAT_FAS, MAT_NEU, NOX, NOY, FONTEX, FONTEY, COMPRIMENTO) VALUES ('881', 'abn', '2', 'CAZ', 'CAZ', '10', '20', '30', '40', '15')")
        Exec("INSERT INTO `conversao_nss`.`condutor_material` (`id_falcon`, `codigo_sgd`) VALUES (2, 'CAZ')")
        Try
            Click("btn_Segmento_Media_Tensao")
            Dim ltbl = Rows("SELECT c.`id_material_fase_2`, c.`id_material_fase_3`, c.`id_material_neutro` FROM `segmento_media_tensao` s JOIN `segmento_condutor` c ON c.`id` = s.`id_segmento` WHERE s.`id_antigo` = 881")
            Assert.Equal(1, ltbl.Rows.Count)
            Assert.Equal({2, 1, 2}, {CInt(ltbl.Rows(0)(0)), CInt(ltbl.Rows(0)(1)), CInt(ltbl.Rows(0)(2))})
        Finally
            Exec("DELETE FROM `conversao_nss`.`condutor_material` WHERE `codigo_sgd` = 'CAZ'")
            Exec("DELETE FROM LEGADO.REDEPRIMARIA_LT")
        End Try
    End Sub

    '// A consumer whose coordinates meet no notable point has no region, even right after one that met a point.
    <Fact>
    Public Sub Consumer_Without_A_Notable_Point_Gets_No_Region_Of_The_Consumer_Before()
        Exec("DELETE FROM LEGADO.CONSUMIDOR_LT")
        Exec("INSERT INTO LEGADO.CONSUMIDOR_LT (INSTALACAO, CONTA, NOX, NOY, NOXPE, NOYPE, NOME, NUMERO, NUMID) VALUES ('I-1', '1200001', '501', '601', '0', '0', 'Primeiro', '10', '71'), ('I-2', '1200002', '502', '602', '0', '0', 'Segundo', '12', '72')")
        Exec("INSERT INTO `ponto_notavel` (`r_nox`, `r_noy`, `id_regiao`) VALUES (501, 601, 7)")
        Dim lint_Ponto = CInt(Rows("SELECT LAST_INSERT_ID()").Rows(0)(0))
        Try
            Click("btn_Un_Consumidor")
            Dim ltbl = Rows("SELECT d.`id_regiao` FROM `un_consumidor` c JOIN `un_consumidor_dlo` d ON d.`id` = c.`id` ORDER BY c.`id_antigo`")
            Assert.Equal(2, ltbl.Rows.Count)
            Assert.Equal(7, CInt(ltbl.Rows(0)(0)))
            Assert.True(IsDBNull(ltbl.Rows(1)(0)))
        Finally
            Exec("DELETE FROM `ponto_notavel` WHERE `id` = ?", lint_Ponto)
            Exec("DELETE FROM LEGADO.CONSUMIDOR_LT")
        End Try
    End Sub

    '// The switch equipment takes its feeder from the switch unit it is installed in.
    <Fact>
    Public Sub Switch_Equipment_Takes_The_Feeder_Of_Its_Switch_Unit()
        Exec("DELETE FROM LEGADO.USECCIONADORA_LT")
        Exec("DELETE FROM LEGADO.EQSECCIONADOR_LT")
        Exec("DELETE FROM LEGADO.REDEPRIMARIA_LT")
        Exec("INSERT INTO LEGADO.USECCIONADORA_LT (INSTALACAO, FASES, QTDFASES, NOX, NOY, NUMID) VALUES ('CH-9', 'ABC', '3', '11', '21', '91')")
        Exec("INSERT INTO LEGADO.REDEPRIMARIA_LT (NUMID, USECCIONADORA, ALIMENTADOR, FASES) VALUES ('991', 'CH-9', 'AL-Z', 'ABC')")
        Exec("INSERT INTO LEGADO.EQSECCIONADOR_LT (INSTALACAO, TOMBAMENTO, SERIE, QTDFASES, NUMID) VALUES ('CH-9', 'T-9', 'S-9', '3', '92')")
        Exec("INSERT INTO `conversao_nss`.`alimentador` (`id_falcon`, `codigo_sgd`) VALUES (5, 'AL-Z')")
        Try
            Click("btn_Un_Seccionador")
            Click("btn_Eq_Seccionador")
            Dim ltbl = Rows("SELECT d.`id_alimentador` FROM `eq_seccionador` e JOIN `eq_seccionador_dlo` d ON d.`id` = e.`id`")
            Assert.Equal(1, ltbl.Rows.Count)
            Assert.Equal(5, CInt(ltbl.Rows(0)(0)))
        Finally
            Exec("DELETE FROM `conversao_nss`.`alimentador` WHERE `codigo_sgd` = 'AL-Z'")
            Exec("DELETE FROM LEGADO.USECCIONADORA_LT")
            Exec("DELETE FROM LEGADO.EQSECCIONADOR_LT")
            Exec("DELETE FROM LEGADO.REDEPRIMARIA_LT")
        End Try
    End Sub

    '// Building the metering systems again when a link cannot be written (a legacy consumer id past the column's
    '// range) leaves the systems and links there were before.
    <Fact>
    Public Sub Metering_Systems_Stay_When_Building_Them_Again_Fails()
        Dim lint_Sistema = CInt(Add("sistema_medicao", "descricao", "Antigo", "id_ramal", 1))
        Add("sistema_medicao_instalacao", "id_sistema_medicao", lint_Sistema, "id_un_consumidor", 11)
        Exec("INSERT INTO `ramal_ligacao_antigo` (`id_falcon`, `id_antigo`) VALUES (5, 12), (6, 3000000000)")
        Try
            Click("btn_Monta_Sistema_Medicao")
            Assert.Equal(1, Rows("SELECT 1 FROM `sistema_medicao` s JOIN `sistema_medicao_instalacao` i ON i.`id_sistema_medicao` = s.`id` WHERE s.`descricao` = 'Antigo'").Rows.Count)
        Finally
            Exec("DELETE FROM `ramal_ligacao_antigo` WHERE `id_antigo` IN (12, 3000000000)")
            Exec("DELETE FROM `sistema_medicao_instalacao`")
            Exec("DELETE FROM `sistema_medicao`")
        End Try
    End Sub

    '// On the import window's mapping screen (frm_Converte_Tabelas), a legacy code already related and related
    '// again to another Falcon row, answering Yes to the question, moves to that row.
    <Fact>
    Public Sub Legacy_Code_Related_Again_Moves_To_The_New_Falcon_Row()
        Using ltmr As New Timer With {.Interval = 100}, lfrm As New frm_Importa_Dados_Novo
            AddHandler ltmr.Tick, Sub()
                                      For Each lbox As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name.Contains("MessageBox")).ToList
                                          lbox.DialogResult = DialogResult.Yes
                                      Next
                                  End Sub
            ltmr.Start()
            lfrm.Show()
            CType(lfrm.Controls.Find("btn_DePara_Situacao_Eq_Transformador", True)(0), Button).PerformClick()
            Dim lfrm_Map = Assert.Single(lfrm.OwnedForms)
            Try
                CType(Fld(lfrm_Map, "btn_Carrega"), Button).PerformClick()
                Dim lgrd_U = CType(Fld(lfrm_Map, "dwg_Tabela_U"), DataGridView), lgrd_Falcon = CType(Fld(lfrm_Map, "dwg_Tabela_Falcon"), DataGridView)
                lgrd_U.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("IDITEM").Value) = "R").Selected = True
                For Each lint_Row In {0, 1}
                    lgrd_Falcon.Rows(lint_Row).Selected = True
                    CType(Fld(lfrm_Map, "btn_Inclui"), Button).PerformClick()
                Next
                Dim ltbl = Rows("SELECT `id_falcon` FROM `conversao_nss`.`cv_situacao_eq_transformador_u` WHERE `id_useall` = 'R'")
                Assert.Equal(1, ltbl.Rows.Count)
                Assert.Equal(CInt(lgrd_Falcon.Rows(1).Cells("id").Value), CInt(ltbl.Rows(0)(0)))
            Finally
                lfrm_Map.Close()
                Exec("DROP TABLE IF EXISTS `conversao_nss`.`cv_situacao_eq_transformador_u`")
            End Try
        End Using
    End Sub

    '// The mapping check stops at each legacy code with no mapping and opens a screen that can relate it: a
    '// regulator's apparent power opens the apparent power's screen, a transformer's tap or a regulator's TC/TP
    '// value one listing the voltage types or ratios. The codes of each screen are mapped, as the user does, and
    '// the check run again.
    <Fact>
    Public Sub Mapping_Check_Opens_A_Screen_That_Can_Relate_Each_Unmapped_Code()
        Dim llst_Keys As New List(Of String)
        Exec("DELETE FROM E2.RUAS")
        Exec("DELETE FROM E2.EQ_REGULADOR")
        Exec("DELETE FROM E2.IREGULADORA")
        Exec("DELETE FROM E2.EQ_TRANSFORMADOR")
        Exec("INSERT INTO E2.EQ_REGULADOR (IDEQREGULADOR, IDIREGULADORA, IDREGIAO, POTENCIA) VALUES (1, 7, 1, 150)")
        Exec("INSERT INTO E2.IREGULADORA (IDIREGULADORA, IDREGIAO, TC_PRIMARIO, TC_SECUNDARIO, TP_PRIMARIO, TP_SECUNDARIO) VALUES (7, 1, 600, 5, 13800, 120)")
        Exec("INSERT INTO E2.EQ_TRANSFORMADOR (IDEQTRANSFORMADOR, IDREGIAO, TAP_PRIMARIO, TAP_SECUNDARIO) VALUES (1, 1, 13800, 220)")
        Exec("INSERT INTO `distribuidora` (`sigla`, `descricao`, `padrao`) SELECT `sigla`, ?, 1 FROM `empresa` LIMIT 1", "Padrão")
        Try
            Do
                Using lfrm As New frm_Importa_Dados_Novo
                    lfrm.Show()
                    CType(lfrm.Controls.Find("chk_Marca_Desmarca_Todos", True)(0), CheckBox).Checked = False
                    GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Fld(lfrm, "btn_Inicia_Importacao_Na_Sequencia"), {EventArgs.Empty})
                    If lfrm.OwnedForms.Length = 0 Then Exit Do
                    Dim lfrm_Map = Assert.Single(lfrm.OwnedForms)
                    Dim lstr_Key = CStr(lfrm_Map.GetType.GetField("istr_Tabela_Falcon", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(lfrm_Map))
                    Assert.True(CType(Fld(lfrm_Map, "dwg_Tabela_Falcon"), DataGridView).Columns.Contains("id"), lstr_Key)
                    If Fld(lfrm, "txt_Erro_Importacao").Text.Contains("potência aparente do equipamento regulador") Then Assert.Equal("tipo_potencia_aparente_eq_regulador", lstr_Key)
                    Assert.DoesNotContain(lstr_Key, llst_Keys)
                    llst_Keys.Add(lstr_Key)
                    Dim lrs As New ADODB.Recordset
                    Assert.True(Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password))
                    Assert.True(Clas_Oracle.Query_Consult_Oracle(ModConversao.Get_Query_Converte_Tabelas(lstr_Key, ""), lrs, False, True))
                    For Each lrow As DataRow In lrs.ToDataTable.Rows
                        ImportTests.Map(lstr_Key, 1, CStr(lrow("IDITEM")))
                    Next
                    Clas_Oracle.Disconnect_Oracle()
                    lfrm_Map.Close()
                End Using
            Loop
            Assert.Contains("tipo_potencia_aparente_eq_regulador", llst_Keys)
            Assert.Contains("relacao_potencia_secundario_regulador", llst_Keys)
        Finally
            For Each lstr_Key In llst_Keys
                Exec("DROP TABLE IF EXISTS `conversao_nss`.`cv_" & lstr_Key & "_u`")
            Next
            Exec("DELETE FROM E2.EQ_REGULADOR")
            Exec("DELETE FROM E2.IREGULADORA")
            Exec("DELETE FROM E2.EQ_TRANSFORMADOR")
            Exec("DELETE FROM `distribuidora` WHERE `padrao` = 1 AND `descricao` = ?", "Padrão")
        End Try
    End Sub

End Class
