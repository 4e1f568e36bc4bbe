Imports Falcon_Sup

'// Falcon_Rel report data and Falcon_Sys window jobs against MariaDB, on scratch tables of the
'// database falcon_test_sysrel.
Public Class SysRelTests

    ''' <summary>
    ''' Run and Scalar replace each {db} in their SQL with this name in backticks.
    ''' </summary>
    Private Const DB As String = "falcon_test_sysrel"

    Public Sub New()
        Test_Connection.Connect()
        Clas_MySQL.Adodb_Connection.Execute("CREATE DATABASE IF NOT EXISTS `" & DB & "`")
    End Sub

    ''' <summary>
    ''' Executes the statements in the order given; the first failure throws and skips the rest.
    ''' </summary>
    Private Shared Sub Run(ParamArray pSql() As String)
        For Each lstr_Sql As String In pSql
            Clas_MySQL.Adodb_Connection.Execute(lstr_Sql.Replace("{db}", "`" & DB & "`"))
        Next
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row; the query must succeed, and an empty result fails
    ''' at Rows(0).
    ''' </summary>
    Private Shared Function Scalar(pSql As String) As Object
        Dim lrs As ADODB.Recordset = Nothing
        Assert.True(Clas_MySQL.Query_Consult(pSql.Replace("{db}", "`" & DB & "`"), lrs))
        Return lrs.ToDataTable.Rows(0)(0)
    End Function

    <Fact>
    Public Sub Print_Cadastro_And_Listagem_Build_The_Catalogue_Rows()
        ' The view is dropped before its table, ids go in out of order (2, 1, 3) and row 3 is
        ' inactive, so sorting and filtering can both be checked.
        Run("DROP VIEW IF EXISTS {db}.`vw_tipo_rel`", "DROP TABLE IF EXISTS {db}.`tipo_rel`",
            "CREATE TABLE {db}.`tipo_rel` (`id` INT PRIMARY KEY, `sigla` VARCHAR(10), `descricao` VARCHAR(50), `padrao` TINYINT, `ativo` TINYINT)",
            "INSERT INTO {db}.`tipo_rel` VALUES (2, 'B', 'Beta', 0, 1), (1, 'A', 'Alfa', 1, 1), (3, 'C', 'Gama', 0, 0)",
            "CREATE VIEW {db}.`vw_tipo_rel` AS SELECT *, CONCAT(`sigla`, '-', `descricao`) AS `rotulo` FROM {db}.`tipo_rel`")

        '// the form's raw name works as the backticked table; model 1 drops the system columns
        Dim ldt_Cadastro As DataTable = Falcon_Rel.mod_Impressao.Build_Cadastro_Falcon_Tipo_Modelo(DB, "Frm_Cadastro_Tipo_Rel", 1)
        ' Ids come back sorted and the inactive row 3 is still present, since no criterion is
        ' given here.
        Assert.Equal({1, 2, 3}, ldt_Cadastro.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("id"))).ToArray)
        Assert.False(ldt_Cadastro.Columns.Contains("padrao"))
        ' A name already in backticks is accepted too, and model 0 keeps padrao.
        Assert.True(Falcon_Rel.mod_Impressao.Build_Cadastro_Falcon_Tipo_Modelo(DB, "`tipo_rel`", 0).Columns.Contains("padrao"))

        '// the listing reads the vw_ view and applies the criterion
        Dim ldt_Lista As DataTable = Falcon_Rel.mod_Impressao.Build_Listagem_Cadastros(DB, "tipo_rel", "`ativo` = 1")
        ' Only the active rows 1 and 2 remain, their rotulo computed by the view as
        ' sigla-descricao.
        Assert.Equal({"A-Alfa", "B-Beta"}, ldt_Lista.Rows.Cast(Of DataRow).Select(Function(r) r("rotulo").ToString).ToArray)
    End Sub

    <Fact>
    Public Sub Print_Prj_Report_And_List_Report_Build_Master_Detail_And_Laudo_Rows()
        ' Project 7 owns movements 1, 2, 4 and 5 and project 8 owns 3; movement 4 has situation 2
        ' and movement 5 falls in April.
        Run("DROP TABLE IF EXISTS {db}.`prj`", "DROP TABLE IF EXISTS {db}.`ponto_notavel_dmv`", "DROP TABLE IF EXISTS {db}.`laudo`",
            "CREATE TABLE {db}.`prj` (`id` INT PRIMARY KEY, `descricao` VARCHAR(50))",
            "CREATE TABLE {db}.`ponto_notavel_dmv` (`id` INT PRIMARY KEY, `id_prj` INT, `id_laudo` INT DEFAULT 0, `id_tipo_situacao_dmv` INT, `dt_movimento` DATETIME)",
            "CREATE TABLE {db}.`laudo` (`id` INT AUTO_INCREMENT PRIMARY KEY, `dt_laudo` DATETIME, `tabela` VARCHAR(64), `quantidade` INT, `observacao` VARCHAR(255))",
            "INSERT INTO {db}.`prj` VALUES (7, 'Obra 7'), (8, 'Obra 8')",
            "INSERT INTO {db}.`ponto_notavel_dmv` VALUES (1, 7, 0, 1, '2024-03-05'), (2, 7, 0, 1, '2024-03-20'), (3, 8, 0, 1, '2024-03-06'), (4, 7, 0, 2, '2024-03-07'), (5, 7, 0, 1, '2024-04-02')")

        ' Master prj filtered to id 7, detail ponto_notavel_dmv linked through id_prj; no date or
        ' situation filter applies, so all four of its movements come back.
        Dim lds_Prj As DataSet = Falcon_Rel.mod_Impressao.Build_Prj(DB, "prj", "`id` = 7", "ponto_notavel_dmv", "id_prj")
        Assert.Equal(1, lds_Prj.Tables("prj").Rows.Count)
        Assert.Equal(4, lds_Prj.Tables("ponto_notavel_dmv").Rows.Count)

        '// validation issues one laudo for the active movements of March without laudo (1, 2 and 3)
        Dim ldbl_Laudo As Double = Falcon_Sys.Frm_Valid_Technical_Opinion.Valid_Technical_Opinion(DB, "ponto_notavel_dmv", #3/1/2024#, #3/31/2024#, "ok")
        ' The value returned is the laudo key that Build_Report takes below.
        Assert.True(ldbl_Laudo > 0)
        ' Movements 1 to 3 now carry that laudo, so a second run finds none, issues nothing and
        ' returns 0.
        Assert.Equal(0.0, Falcon_Sys.Frm_Valid_Technical_Opinion.Valid_Technical_Opinion(DB, "ponto_notavel_dmv", #3/1/2024#, #3/31/2024#, "again"))

        Dim lds_Report As DataSet = Falcon_Rel.mod_Impressao.Build_Report(DB, ldbl_Laudo)
        ' quantidade records the three movements the laudo covered, and the detail table lists
        ' exactly those.
        Assert.Equal(3, CInt(lds_Report.Tables("laudo").Rows(0)("quantidade")))
        Assert.Equal({1, 2, 3}, lds_Report.Tables("ponto_notavel_dmv").Rows.Cast(Of DataRow).Select(Function(r) CInt(r("id"))).ToArray)
        ' The laudo is expected to be dated today, and the laudo table was recreated above, so a
        ' range of today finds just this one.
        Assert.Equal(1, Falcon_Rel.mod_Impressao.Build_List_Report(DB, Date.Today, Date.Today).Rows.Count)
        Assert.Equal(0, Falcon_Rel.mod_Impressao.Build_List_Report(DB, #1/1/2020#, #1/2/2020#).Rows.Count)
    End Sub

    <Fact>
    Public Sub Split_Of_A_Segment_Leaves_Two_Segments_Joined_At_The_Point()
        ' Segment 10 runs from P1 at x 0 to P2 at x 100 with a stored length of 120 and feeder 5;
        ' P3 lies on it at x 30.
        Run("DROP TABLE IF EXISTS {db}.`ponto_notavel`", "DROP TABLE IF EXISTS {db}.`segmento_media_tensao`", "DROP TABLE IF EXISTS {db}.`segmento_media_tensao_dlo`",
            "CREATE TABLE {db}.`ponto_notavel` (`id` INT PRIMARY KEY, `sigla` VARCHAR(10), `descricao` VARCHAR(50), `d_nox` DOUBLE, `d_noy` DOUBLE)",
            "CREATE TABLE {db}.`segmento_media_tensao` (`id` INT AUTO_INCREMENT PRIMARY KEY, `id_ponto_notavel_1` INT, `sg_ponto_notavel_1` VARCHAR(10), `id_ponto_notavel_2` INT, `sg_ponto_notavel_2` VARCHAR(10), " &
            "`f_nox` DOUBLE, `f_noy` DOUBLE, `s_nox` DOUBLE, `s_noy` DOUBLE, `vl_comprimento` DECIMAL(15,4), `id_alimentador` INT)",
            "CREATE TABLE {db}.`segmento_media_tensao_dlo` (`id` INT PRIMARY KEY, `id_ponto_notavel_1` INT, `id_ponto_notavel_2` INT, `id_regiao` INT)",
            "INSERT INTO {db}.`ponto_notavel` VALUES (1, 'P1', 'um', 0, 0), (2, 'P2', 'dois', 100, 0), (3, 'P3', 'tres', 30, 0)",
            "INSERT INTO {db}.`segmento_media_tensao` VALUES (10, 1, 'P1', 2, 'P2', 0, 0, 100, 0, 120, 5)",
            "INSERT INTO {db}.`segmento_media_tensao_dlo` VALUES (10, 1, 2, 4)")

        ' Splits segment 10 at point 3 and returns the id of the added segment.
        Dim ldbl_New As Double = Falcon_Sys.Frm_Divide_Segment_Notable_Point.Divide_Segment(DB, "segmento_media_tensao", 10, 3)

        Assert.True(ldbl_New > 10)
        ' The old row now ends at P3; the stored length is shared by position, 120 * 30 / 100 =
        ' 36, and the feeder is kept.
        Assert.Equal("1 3 P3 0 30 36.0000 5", Scalar("SELECT CONCAT_WS(' ', `id_ponto_notavel_1`, `id_ponto_notavel_2`, `sg_ponto_notavel_2`, `f_nox`, `s_nox`, `vl_comprimento`, `id_alimentador`) FROM {db}.`segmento_media_tensao` WHERE `id` = 10"))
        ' The new row covers P3 to P2 with the remainder, 120 * 70 / 100 = 84.
        Assert.Equal("3 2 P3 30 100 84.0000 5", Scalar("SELECT CONCAT_WS(' ', `id_ponto_notavel_1`, `id_ponto_notavel_2`, `sg_ponto_notavel_1`, `f_nox`, `s_nox`, `vl_comprimento`, `id_alimentador`) FROM {db}.`segmento_media_tensao` WHERE `id` = " & ldbl_New))
        ' The dlo row is copied under the new id with the new end points and the same region 4.
        Assert.Equal("3 2 4", Scalar("SELECT CONCAT_WS(' ', `id_ponto_notavel_1`, `id_ponto_notavel_2`, `id_regiao`) FROM {db}.`segmento_media_tensao_dlo` WHERE `id` = " & ldbl_New))
        ' A point id with no row in ponto_notavel yields 0 instead of a split.
        Assert.Equal(0.0, Falcon_Sys.Frm_Divide_Segment_Notable_Point.Divide_Segment(DB, "segmento_media_tensao", 10, 99))
    End Sub

    <Fact>
    Public Sub Filter_Query_Narrows_The_Grid_Sql()
        ' Row 2's account is B'2, the quote doubled inside the SQL literal.
        Run("DROP TABLE IF EXISTS {db}.`clientes_filtro`", "CREATE TABLE {db}.`clientes_filtro` (`id` INT PRIMARY KEY, `zona` INT, `conta` VARCHAR(20), `dt_conexao` DATETIME)",
            "INSERT INTO {db}.`clientes_filtro` VALUES (1, 1, 'A-1', '2024-01-01'), (2, 3, 'B''2', '2024-02-01'), (3, 5, 'A-3', '2024-03-01')")

        ' The table is aliased pri and WHERE is left open for the fragment each call returns.
        Dim lstr_Sql As String = "SELECT COUNT(*) FROM {db}.`clientes_filtro` `pri` WHERE "
        Assert.Equal(2L, CLng(Scalar(lstr_Sql & Falcon_Sys.Frm_Filters_DataGridView.Build_Filter_Query("zona", GetType(Integer), ">=", "3"))))
        ' The quote in B'2 must be escaped for the match to find row 2.
        Assert.Equal(1L, CLng(Scalar(lstr_Sql & Falcon_Sys.Frm_Filters_DataGridView.Build_Filter_Query("conta", GetType(String), "=", "B'2"))))
        ' Começa com is a prefix match: A-1 and A-3.
        Assert.Equal(2L, CLng(Scalar(lstr_Sql & Falcon_Sys.Frm_Filters_DataGridView.Build_Filter_Query("conta", GetType(String), "Começa com", "A"))))
        ' Only the March connection date is after 2024-02-15.
        Assert.Equal(1L, CLng(Scalar(lstr_Sql & Falcon_Sys.Frm_Filters_DataGridView.Build_Filter_Query("dt_conexao", GetType(Date), ">", "2024-02-15"))))
        ' A value that isn't a number for an Integer column gives an empty fragment.
        Assert.Equal("", Falcon_Sys.Frm_Filters_DataGridView.Build_Filter_Query("zona", GetType(Integer), "=", "abc"))
    End Sub

    <Fact>
    Public Sub List_Window_Totals_And_Filter_Buttons_Show_The_Owner_Rows_Of_Their_Key()
        ' The owner is named like the bus registration window and carries a Txt_Id with the key
        ' 987654.
        Dim lfrm_Owner As New Form With {.Name = "Frm_Cadastro_Barramento"}
        Dim ltxt_Id As New TextBox With {.Name = "Txt_Id", .Text = "987654"}
        lfrm_Owner.Controls.Add(ltxt_Id) : lfrm_Owner.Show()
        ' Rows for key 987654 are deleted first so leftovers from a failed run don't change the
        ' counts; only the second row has the Zona Rural region.
        Run("DELETE FROM `alimentador` WHERE `id_barramento` = 987654",
            "INSERT INTO `alimentador` (`descricao`, `id_barramento`, `ds_regiao`, `ativo`) VALUES ('urbano', 987654, 'Centro', 1), ('rural', 987654, 'Zona Rural', 1)")
        Try
            ' The button name ends in Alimentador, matching the list window that opens, and Id
            ' passes the key whose rows it shows.
            Falcon_Cad.Mod_Forms.Call_Form_List(lfrm_Owner, New ToolStripButton With {.Name = "Tsp_Barra_Opcoes_Tsb_Alimentador"}, New Falcon_Dic.Clas_Forms.Call_Forms With {.Id = 987654})
            Dim lfrm As Falcon_Cad.Frm_Lista_Alimentador = lfrm_Owner.OwnedForms.OfType(Of Falcon_Cad.Frm_Lista_Alimentador).Single
            Assert.Equal(2, lfrm.Dwg_Alimentador.Rows.Count)
            Assert.Equal("1", lfrm.Tsp_Alimentador_Tst_Qtd_Rural.Text)
            Assert.Equal("Rurais:", lfrm.Tsp_Alimentador_Tsb_Qtd_Rural.Text)

            '// the button (CheckOnClick) shows only its rows, and a second click shows all again
            lfrm.Tsp_Alimentador_Tsb_Qtd_Rural.PerformClick()
            Assert.Equal({"rural"}, lfrm.Dwg_Alimentador.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("descricao").Value.ToString).ToArray)
            lfrm.Tsp_Alimentador_Tsb_Qtd_Rural.PerformClick()
            Assert.Equal(2, lfrm.Dwg_Alimentador.Rows.Count)
            lfrm.Close()
        Finally
            ' Cleanup runs in Finally so the test rows and the owner form go even when an
            ' assertion fails.
            Run("DELETE FROM `alimentador` WHERE `id_barramento` = 987654")
            lfrm_Owner.Close()
        End Try
    End Sub

End Class
