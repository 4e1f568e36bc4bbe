Imports System.Globalization
Imports System.Threading
Imports Falcon_Sup

'// Falcon_Sup and the ADODB stand-in against the local MariaDB (scratch database falcon_test_sup).
Public Class SupTests

    ''' <summary>
    ''' Statements below name their tables with this prefix, leaving the current database, set to
    ''' the main one by Connect, untouched.
    ''' </summary>
    Private Const Test_Db As String = "falcon_test_sup"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test reconnects if needed and re-ensures
    ''' the scratch database; IF NOT EXISTS makes the repeat harmless.
    ''' </summary>
    Public Sub New()
        Test_Connection.Connect()
        Clas_MySQL.Adodb_Connection.Execute("CREATE DATABASE IF NOT EXISTS " & Test_Db)
    End Sub

    <Fact>
    Public Sub Recordset_Is_Buffered_While_The_Connection_Updates()
        With Clas_MySQL.Adodb_Connection
            ' CREATE OR REPLACE starts each run with exactly three rows, ids 1 to 3, the second
            ' with a NULL valor.
            .Execute("CREATE OR REPLACE TABLE " & Test_Db & ".item (id INT AUTO_INCREMENT PRIMARY KEY, descricao VARCHAR(50), valor DECIMAL(15,4))")
            .Execute("INSERT INTO " & Test_Db & ".item (descricao, valor) VALUES ('a', 1.5), ('b', NULL), ('c', 3)")
        End With
        Dim lrs As New ADODB.Recordset
        Assert.True(Clas_MySQL.Query_Consult("SELECT id, descricao, valor FROM " & Test_Db & ".item ORDER BY id", lrs, True, True))
        Assert.Equal(3, lrs.RecordCount)
        Dim lint_Rows = 0
        Do Until lrs.EOF
            '// upper-case names find the lower-case columns; NULL is DBNull
            If IsDBNull(lrs.Fields("VALOR").Value) Then Assert.Equal("b", lrs!descricao.Value)
            ' Each row is updated on the same connection while the recordset is still being
            ' walked; the loop must still visit all three rows.
            Clas_MySQL.Adodb_Connection.Execute("UPDATE " & Test_Db & ".item SET descricao = UPPER(descricao) WHERE id = " & lrs.Fields.Item("ID").Value)
            lint_Rows += 1
            lrs.MoveNext()
        Loop
        Assert.Equal(3, lint_Rows)
        lrs.Close()
        ' A second Close on a closed recordset is expected not to throw; State 0 is ADODB's
        ' adStateClosed.
        lrs.Close()
        Assert.Equal(0, lrs.State)
        ' Each description was upper-cased in id order, so the concatenation without separator
        ' reads ABC.
        Assert.Equal("ABC", Clas_Main.GetValorCampoTabela("GROUP_CONCAT(descricao ORDER BY id SEPARATOR '')", Test_Db & ".item", "1 = 1", ""))
    End Sub

    <Fact>
    Public Sub Failing_Statement_Leaves_Its_Message_Until_The_Next_Call()
        With Clas_MySQL.Adodb_Connection
            ' The failing statement throws and leaves exactly one error naming the table; the next
            ' successful Execute empties the collection.
            Assert.ThrowsAny(Of Exception)(Sub() .Execute("SELECT * FROM " & Test_Db & ".no_such_table"))
            Assert.Equal(1, .Errors.Count)
            Assert.Contains("no_such_table", .Errors(.Errors.Count - 1).Description)
            .Execute("SELECT 1")
            Assert.Equal(0, .Errors.Count)
        End With
    End Sub

    <Fact>
    Public Sub Oracle_Read_Runs_The_Vertices_Query_On_The_Stand_In()
        Clas_MySQL.Adodb_Connection.Execute("CREATE DATABASE IF NOT EXISTS E2")
        Assert.True(Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password))
        Try
            '// Oracle text as the importers write it: || concatenation, DUAL, and the vertices of SIMBOLO
            Dim lrs As New ADODB.Recordset
            ' The symbol holds two vertices, (10.5, 20) and (30, 40.25), numbered 1 and 2, so the
            ' last row is P2 with Y 40.25, and lower-case field names must still match the
            ' upper-case aliases.
            Assert.True(Clas_Oracle.Query_Consult_Oracle("SELECT 'P' || T.ID PONTO, T.X, T.Y FROM (SELECT '[[10.5,20],[30,40.25]]' SIMBOLO FROM DUAL) S, TABLE(SDO_UTIL.GETVERTICES(S.SIMBOLO)) T ORDER BY T.ID", lrs, False, True))
            Assert.Equal(2, lrs.RecordCount)
            lrs.MoveLast()
            Assert.Equal("P2", lrs.Fields("ponto").Value)
            Assert.Equal(40.25, CDbl(lrs.Fields("Y").Value))
            ' A failing Oracle query is expected to return False rather than throw, leaving one
            ' error on the Oracle connection.
            Assert.False(Clas_Oracle.Query_Consult_Oracle("SELECT * FROM NO_SUCH_TABLE", lrs))
            Assert.Equal(1, Clas_Oracle.Adodb_Connection_Oracle.Errors.Count)
        Finally
            ' Disconnecting in Finally keeps a failed assertion from leaving the Oracle connection
            ' open for later tests.
            Clas_Oracle.Disconnect_Oracle()
        End Try
    End Sub

    <Fact>
    Public Sub Values_Become_MySql_Text_Whatever_The_Culture()
        Dim lobj_Culture = Thread.CurrentThread.CurrentCulture
        ' pt-BR writes decimals with a comma and dates day first, so the expected texts show the
        ' MySQL helpers ignore the thread culture.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("pt-BR")
        Try
            '// quotes and backslashes come back unchanged from the server
            Dim lstr_Text = "O'Brien \ C:\dir\'x"
            ' Round trip: the escaped text, quoted in a SELECT from DUAL, must come back from the
            ' server equal to the input.
            Assert.Equal(lstr_Text, Clas_Main.GetValorCampoTabela("'" & Clas_Main.Set_String_MySql(lstr_Text) & "'", "DUAL", "1 = 1", ""))
            ' With True the surrounding spaces are trimmed as well as the single quote doubled.
            Assert.Equal("a''b", Clas_Main.Set_String_MySql("  a'b ", True))
            Assert.Equal("", Clas_Main.Set_String_MySql(""))
            Assert.Equal("1234.5", Clas_Main.Set_Double_MySql(1234.5))
            Assert.Equal("-0.001", Clas_Main.Set_Double_MySql(-0.001))
            Assert.Equal("2024-03-05", Clas_Main.Set_Date_MySql(#3/5/2024 14:07:09#, False))
            Assert.Equal("2024-03-05 14:07:09", Clas_Main.Set_Date_MySql(#3/5/2024 14:07:09#, True))
            ' Id 0 yields the bare word NULL, while id 7 yields the escaped description in quotes.
            Assert.Equal("NULL", Clas_Main.Set_String_MySql_Id(0, "x"))
            Assert.Equal("'d''x'", Clas_Main.Set_String_MySql_Id(7, "d'x"))
        Finally
            ' Restored because the culture belongs to the thread and would carry into later tests.
            Thread.CurrentThread.CurrentCulture = lobj_Culture
        End Try
    End Sub

    <Fact>
    Public Sub Window_And_Control_Names_Give_The_Table()
        ' Prefixes such as Frm_Cadastro_, Frm_Movimento_, Btn_Cadastro_, Txt_Id_ and Dwg_ are
        ' dropped and the rest lower-cased, whatever the input's case.
        Assert.Equal("tipo_lampada", Mod_Head.Normalize_Table_Name("Frm_Cadastro_Tipo_Lampada"))
        Assert.Equal("eq_transformador_dmv", Mod_Head.Normalize_Table_Name("Frm_Movimento_Eq_Transformador_Dmv"))
        Assert.Equal("tipo_grupo_tarifario", Mod_Head.Normalize_Table_Name("frm_cadastro_tipo_grupo_tarifario"))
        Assert.Equal("regiao", Mod_Head.Normalize_Table_Name("Btn_Cadastro_Regiao"))
        Assert.Equal("tipo_tensao_primaria", Mod_Head.Normalize_Table_Name("Txt_Id_Tipo_Tensao_Primaria"))
        Assert.Equal("pn_estruturas", Mod_Head.Normalize_Table_Name("Dwg_Pn_Estruturas"))
        ' For toolbar names the table may sit before the Tsddb part or after the Tsb marker; both
        ' forms must resolve.
        Assert.Equal("eq_seccionador", Mod_Head.Normalize_Table_Name("Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Retirar"))
        Assert.Equal("un_consumidor", Mod_Head.Normalize_Table_Name("Tsp_Barra_Opcoes_Tsb_Un_Consumidor"))
        Assert.Equal("segmento_condutor", Mod_Head.Normalize_Table_Name_Special("Btn_Reg_Prox_Segmento_Condutor"))
        Assert.Equal("Ponto_Notavel", Mod_Head.Normalize_Table_Name_Tcl("Tcl_Dados_Tpg_Ponto_Notavel", False))
        ' Get_First_ToUpper goes the other way, capitalizing each underscore-separated word to
        ' rebuild a window name.
        Assert.Equal("Frm_Cadastro_Tipo_Classe_Sub", "Frm_Cadastro_" & Mod_Head.Get_First_ToUpper("tipo_classe_sub"))
    End Sub

End Class
