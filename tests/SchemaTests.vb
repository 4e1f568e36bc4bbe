Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports Falcon_Sup
Imports Falcon_Dic

'// The MariaDB schema (database/*.sql, loaded by database/load.sh and by the program's first start).
Public Class SchemaTests

    Private Const Connection_String As String = "Server=127.0.0.1;Port=3306;User ID=falcon;Password=falcon;CharSet=utf8mb4;TreatTinyAsBoolean=False"

    '// database/ of the work tree (the tests run from tests/bin/...).
    Private Shared ReadOnly iobj_Windows As New List(Of Form)

    Private Shared Function Database_Folder() As String
        Dim ldir = New DirectoryInfo(Path.GetDirectoryName(GetType(SchemaTests).Assembly.Location))
        Do Until ldir Is Nothing OrElse File.Exists(Path.Combine(ldir.FullName, "database", "load.sh"))
            ldir = ldir.Parent
        Loop
        Assert.NotNull(ldir)
        Return Path.Combine(ldir.FullName, "database")
    End Function

    '// Column names of every table and view of the database, as "table.column".
    Private Shared Function Columns_Of(pConnection As ADODB.Connection, pDataBase As String) As HashSet(Of String)
        Dim lrs As New ADODB.Recordset
        lrs.Open("SELECT LOWER(CONCAT(table_name, '.', column_name)) FROM information_schema.columns WHERE table_schema = ?", pConnection, pDataBase)
        Dim lset As New HashSet(Of String)
        For Each lrow As DataRow In lrs.ToDataTable.Rows
            lset.Add(CStr(lrow(0)))
        Next
        Return lset
    End Function

    <Fact>
    Public Sub Loader_Files_Create_Every_Database_Table_And_View_On_An_Empty_Server()
        '// Each file runs in one Execute (as the program's first start runs it) into scratch databases,
        '// so the test's own databases start empty and the program's are left alone.
        Dim lcon As New ADODB.Connection
        lcon.Open(Connection_String)
        Try
            For Each lstr_File In Directory.GetFiles(Database_Folder(), "*.sql").OrderBy(Function(f) f)
                Dim lstr_Sql = File.ReadAllText(lstr_File)
                Dim lstr_Db = Regex.Match(lstr_Sql, "CREATE DATABASE IF NOT EXISTS (\w+)").Groups(1).Value
                Dim lstr_Test_Db = "schema_test_" & lstr_Db
                lcon.Execute("DROP DATABASE IF EXISTS " & lstr_Test_Db)
                lstr_Sql = Regex.Replace(lstr_Sql, "(CREATE DATABASE IF NOT EXISTS |USE )" & lstr_Db & "\b", "$1" & lstr_Test_Db)
                lcon.Execute(lstr_Sql)
                Dim lrs As New ADODB.Recordset
                lrs.Open("SELECT SUM(table_type = 'BASE TABLE'), SUM(table_type = 'VIEW') FROM information_schema.tables WHERE table_schema = ?", lcon, lstr_Test_Db)
                Dim lrow = lrs.ToDataTable.Rows(0)
                Assert.Equal(Regex.Matches(lstr_Sql, "CREATE TABLE IF NOT EXISTS").Count, CInt(If(IsDBNull(lrow(0)), 0, lrow(0))))
                Assert.Equal(Regex.Matches(lstr_Sql, "CREATE OR REPLACE VIEW").Count, CInt(If(IsDBNull(lrow(1)), 0, lrow(1))))
                If lstr_Db = "falcon" Then
                    '// the view a list window reads shows the row with its extension data; the fresh
                    '// database holds only the first start's rows
                    lcon.Execute("INSERT INTO " & lstr_Test_Db & ".eq_medidor (id, descricao) VALUES (7, 'M1')")
                    lcon.Execute("INSERT INTO " & lstr_Test_Db & ".eq_medidor_dlo (id, dt_instalacao, id_regiao) VALUES (7, '2020-01-02', 3)")
                    lrs = New ADODB.Recordset
                    lrs.Open("SELECT descricao, id_regiao, ativo FROM " & lstr_Test_Db & ".vw_eq_medidor WHERE id = ?", lcon, 7)
                    Assert.Equal({"M1", "3", "1"}, lrs.ToDataTable.Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray)
                    lrs = New ADODB.Recordset
                    lrs.Open("SELECT (SELECT COUNT(*) FROM " & lstr_Test_Db & ".empresa) + (SELECT COUNT(*) FROM " & lstr_Test_Db & ".usuario) + (SELECT COUNT(*) FROM " & lstr_Test_Db & ".ponto_notavel)", lcon)
                    Assert.Equal(2, CInt(lrs.ToDataTable.Rows(0)(0)))
                    '// and the fixed-id rows the movement rules name
                    For Each lpair In {("situacao_eq_medidor", CDbl(Mod_Business_Rules.Id_Eq_Meterage_Situation_Deactive)), ("situacao_ramal_ligacao", Mod_Business_Rules.Id_Call_Extension_Situation_Inexistent),
                                       ("situacao_un_consumidor", Mod_Business_Rules.Id_Un_Consumer_Situation_Temporarily_Off), ("posicao_un_consumidor", Mod_Business_Rules.Id_Un_Consumer_Position_Pending_Point),
                                       ("tipo_situacao_dmv", Mod_Business_Rules.Id_Type_Movement_Situation_Reverse), ("tipo_pnt_movimento", Mod_Business_Rules.Id_Type_Pnt_Moviment_Project)}
                        lrs = New ADODB.Recordset
                        lrs.Open("SELECT COUNT(*) FROM " & lstr_Test_Db & "." & lpair.Item1 & " WHERE id = ?", lcon, lpair.Item2)
                        Assert.True(CInt(lrs.ToDataTable.Rows(0)(0)) = 1, lpair.Item1 & " " & lpair.Item2)
                    Next
                End If
                '// the loader itself (run by the test command before the tests) made the same tables
                Assert.Superset(Columns_Of(lcon, lstr_Test_Db), Columns_Of(lcon, lstr_Db))
                lcon.Execute("DROP DATABASE " & lstr_Test_Db)
            Next
        Finally
            lcon.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Registration_Windows_Find_The_Columns_Their_Controls_Map_To()
        '// Frm_Cadastro_<X> edits table <x> (Normalize_Table_Name(Me.Name)); its data controls
        '// Txt_<Col>, Chk_<Col>, Dtp_<Col>, Cbx_<Col> map to column <col>.
        Dim lcon As New ADODB.Connection
        lcon.Open(Connection_String)
        Dim lset_Columns = Columns_Of(lcon, "falcon")
        lcon.Close()
        Test_Connection.Connect()
        Dim lasm = Assembly.Load("Falcon_Cad")
        Dim lmissing As New List(Of String)
        Dim lint_Forms = 0
        For Each ltype In lasm.GetTypes.Where(Function(t) t.Name.StartsWith("Frm_Cadastro_", StringComparison.OrdinalIgnoreCase) AndAlso GetType(Form).IsAssignableFrom(t) AndAlso Not t.IsAbstract)
            Dim lfrm As Form = Nothing
            Try
                Dim lctor = ltype.GetConstructors.OrderBy(Function(c) c.GetParameters.Length).First
                lfrm = CType(lctor.Invoke(New Object(lctor.GetParameters.Length - 1) {}), Form)
            Catch
                '// a constructor that needs the running program: the designer's controls are enough
                lfrm = CType(Runtime.Serialization.FormatterServices.GetUninitializedObject(ltype), Form)
                ltype.GetMethod("InitializeComponent", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(lfrm, Nothing)
            End Try
            lint_Forms += 1
            Dim lstr_Table = Regex.Replace(lfrm.Name, "^Frm_Cadastro_", "", RegexOptions.IgnoreCase).ToLower
            Dim lstack As New Stack(Of Control)({lfrm})
            Do While lstack.Count > 0
                For Each lctl As Control In lstack.Pop.Controls
                    lstack.Push(lctl)
                    Dim lmatch = Regex.Match(lctl.Name, "^(Txt|Chk|Dtp|Cbx)_(\w+)$", RegexOptions.IgnoreCase)
                    If lmatch.Success AndAlso Not lset_Columns.Contains(lstr_Table & "." & lmatch.Groups(2).Value.ToLower) Then lmissing.Add(ltype.Name & ": " & lstr_Table & "." & lmatch.Groups(2).Value.ToLower)
                Next
            Loop
            '// not disposed (some windows finish their set-up on a thread of their own), and kept alive until the
            '// run ends: Mono's WinForms can't finalize a window's tool strip text boxes during the run
            iobj_Windows.Add(lfrm)
        Next
        Assert.True(lint_Forms > 150, lint_Forms & " registration windows")
        Assert.Empty(lmissing)
    End Sub

End Class
