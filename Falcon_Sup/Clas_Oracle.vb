'// Reader of the legacy source database (schema E2), read-only.
'// Stand-in for the Oracle server: here the source is a local MariaDB holding databases E2 and the user's
'// schema, reached through MySqlConnector with the session in sql_mode=ORACLE.
Imports System.Text.RegularExpressions

Public Module Clas_Oracle

#Region "Settings"
    '// Copied from the program's settings by its start. Driver: the provider name (here only "MySqlConnector");
    '// Tnsnames: "host:port" of the source server.
    Public Property Oracle_Driver As String = ""
    Public Property Oracle_Tnsnames As String = ""
    Public Property Oracle_User_Name As String = ""
    Public Property Oracle_Password As String = ""
#End Region

#Region "Connection"
    '// Source connection; only Errors is read by the callers.
    Public Adodb_Connection_Oracle As New ADODB.Connection

    '// Opens the source connection (kept open when it already is). False when it could not be opened.
    Public Function Connect_Oracle(pDriver As String, pTnsnames As String, pUser_Name As String, pPassword As String) As Boolean
        Try
            If Adodb_Connection_Oracle.State = ADODB.ObjectStateEnum.adStateOpen Then Return True
            If pDriver.Trim <> "" AndAlso Not pDriver.Equals("MySqlConnector", StringComparison.OrdinalIgnoreCase) Then Throw New NotSupportedException("Driver não disponível: " & pDriver)
            Dim lstr_Server = pTnsnames.Split(":"c)
            Adodb_Connection_Oracle.Open(Clas_MySQL.Connection_String(lstr_Server(0), CInt(If(lstr_Server.Length > 1, lstr_Server(1), "3306")), pUser_Name, pPassword, "E2"))
            Adodb_Connection_Oracle.Execute("SET SESSION sql_mode = ORACLE")
            Return True
        Catch ex As Exception
            Adodb_Connection_Oracle.Close()
            Return False
        End Try
    End Function

    Public Sub Disconnect_Oracle()
        Adodb_Connection_Oracle.Close()
    End Sub
#End Region

#Region "Queries"
    '// Opens the caller's recordset with the source SQL (a buffered, read-only copy, whatever the cursor flags).
    '// The stand-in's answer to Oracle Spatial: TABLE(SDO_UTIL.GETVERTICES(x.SIMBOLO)) T becomes a JSON_TABLE
    '// over SIMBOLO stored as JSON [[x,y],...], one row per vertex (T.ID, T.X, T.Y) as Oracle gives.
    Public Function Query_Consult_Oracle(pSql As String, ByRef pRecordset As ADODB.Recordset, Optional pClient_Cursor As Boolean = False, Optional pRead_Only As Boolean = True) As Boolean
        If pRecordset Is Nothing Then pRecordset = New ADODB.Recordset
        pSql = Regex.Replace(pSql, "TABLE\(SDO_UTIL\.GETVERTICES\((\w+)\.SIMBOLO\)\)\s+T", "JSON_TABLE($1.SIMBOLO,'$[*]' COLUMNS(ID FOR ORDINALITY, X DOUBLE PATH '$[0]', Y DOUBLE PATH '$[1]')) T", RegexOptions.IgnoreCase)
        Try
            pRecordset.Open(pSql, Adodb_Connection_Oracle)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
#End Region

End Module
