'// Connection to the program's MariaDB (MySQL) database and the read helpers over it.
Imports System.Windows.Forms

Public Module Clas_MySQL

#Region "Connection"
    '// The program's open connection: Execute(sql) for every write (START TRANSACTION/COMMIT/ROLLBACK included), Errors for messages.
    Public Adodb_Connection As New ADODB.Connection

    '// Opened by the program's start with its settings (host, port, user, password, default database).
    Public Function Connect_MySql(pHost As String, pPort As Integer, pUser As String, pPassword As String, Optional pDataBase As String = "") As Boolean
        Try
            Adodb_Connection.Open(Connection_String(pHost, pPort, pUser, pPassword, pDataBase))
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    '// Tiny columns come back as numbers (as the program's code expects), zero dates as Date.MinValue.
    Friend Function Connection_String(pHost As String, pPort As Integer, pUser As String, pPassword As String, pDataBase As String) As String
        Return "Server=" & pHost & ";Port=" & pPort & ";User ID=" & pUser & ";Password=" & pPassword &
               IIf(pDataBase.Trim <> "", ";Database=" & pDataBase, "") &
               ";ConvertZeroDateTime=True;AllowUserVariables=True;TreatTinyAsBoolean=False;CharSet=utf8mb4"
    End Function
#End Region

#Region "Queries"
    '// Opens the caller's recordset with the SQL. Every recordset here is a client-side, read-only, fully
    '// buffered copy, so the two cursor flags of the callers need no further handling. False when it failed
    '// (the provider's message stays in Adodb_Connection.Errors).
    Public Function Query_Consult(pSql As String, ByRef pRecordset As ADODB.Recordset, Optional pClient_Cursor As Boolean = True, Optional pRead_Only As Boolean = True) As Boolean
        Return Query_Consult_Parameters(pSql, pRecordset)
    End Function

    '// Same, with the values of the `?` placeholders given apart from the SQL text.
    Public Function Query_Consult_Parameters(pSql As String, ByRef pRecordset As ADODB.Recordset, ParamArray pValues() As Object) As Boolean
        If pRecordset Is Nothing Then pRecordset = New ADODB.Recordset
        Try
            pRecordset.Open(pSql, Adodb_Connection, pValues)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    '// Runs a write with the values of the `?` placeholders; returns the rows affected (the error is raised).
    Public Function Execute_Parameters(pSql As String, ParamArray pValues() As Object) As Integer
        Return Adodb_Connection.Execute_Values(pSql, pValues)
    End Function

    '// First column of the first row, or pDefault when there is no row, the value is NULL or the query failed.
    Friend Function Get_Scalar(pSql As String, pDefault As Object, pShow_Message As Boolean, ParamArray pValues() As Object) As Object
        Dim lrs As New ADODB.Recordset
        If Not Query_Consult_Parameters(pSql, lrs, pValues) Then
            If pShow_Message AndAlso Adodb_Connection.Errors.Count > 0 Then MessageBox.Show(Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return pDefault
        End If
        Dim lobj_Table = lrs.ToDataTable
        If lobj_Table.Rows.Count = 0 OrElse IsDBNull(lobj_Table.Rows(0)(0)) Then Return pDefault
        Return lobj_Table.Rows(0)(0)
    End Function

    '// `db`.`table` from a table (bare or back-quoted, or already "db.table") and a database (empty: BD_Falcon).
    Friend Function Table_Path(pTable As String, Optional pDataBase As String = "") As String
        If pTable.Contains(".") Then Return pTable
        If pDataBase.Trim = "" Then pDataBase = Clas_Main.Integracao.BD_Falcon
        Return "`" & pDataBase.Replace("`", "").Trim & "`.`" & pTable.Replace("`", "").Trim & "`"
    End Function

    '// Database server's current date and time.
    Public Function Get_Date_Hour_MySQL() As Date
        Return CDate(Get_Scalar("SELECT NOW()", Now, False))
    End Function

    '// Shows the result of the SQL in the grid.
    Public Sub FillDataGrid(pSql As String, pDataGridView As DataGridView)
        Dim lrs As New ADODB.Recordset
        If Query_Consult(pSql, lrs) Then pDataGridView.DataSource = lrs.ToDataTable
    End Sub

    '// Setting `pKey` of the configuration table (columns chave, valor), converted to the default's type.
    Public Function Get_Config(pKey As String, pDefault As Object, pDataBase As String, pTable As String) As Object
        Dim lobj_Value = Get_Scalar("SELECT `valor` FROM " & Table_Path(pTable, pDataBase) & " WHERE `chave` = ?", Nothing, False, pKey)
        If lobj_Value Is Nothing Then Return pDefault
        Return CTypeDynamic(lobj_Value, pDefault.GetType)
    End Function

    '// Value of a billing item in the invoice's items text, made of "code=value" pairs separated by ';'
    '// (0 when the code is absent).
    Public Function Fat_BuscaValorItem(pItems As String, pCode As String) As Double
        For Each lstr_Item In pItems.Split(";"c)
            Dim lstr_Part = lstr_Item.Split("="c)
            If lstr_Part.Length = 2 AndAlso lstr_Part(0).Trim = pCode Then Return Val(lstr_Part(1).Trim.Replace(",", "."))
        Next
        Return 0
    End Function

    '// Apparent power (kVA) of a month's consumption: average demand over the 730 hours of a month at the
    '// reference power factor 0.92.
    Public Function Calculate_kWh_To_kVA(pKWh As Double) As Double
        Return pKWh / 730 / 0.92
    End Function

    '// Fills the combo with the table's rows (value and text columns), in the given order.
    Public Sub Load_Table_ComboBox_DDS(pComboBox As ComboBox, pTable As String, pValue_Field As String, pText_Field As String, pCriterion As String, pOrder_Field As String, pOrder As String, pDataBase As String, pSelect_First As Boolean)
        Dim lrs As New ADODB.Recordset
        If Not Query_Consult("SELECT " & pValue_Field & ", " & pText_Field & " FROM " & Table_Path(pTable, pDataBase) & IIf(pCriterion.Trim <> "", " WHERE " & pCriterion, "") & IIf(pOrder_Field.Trim <> "", " ORDER BY " & pOrder_Field & " " & pOrder, ""), lrs) Then Exit Sub
        With pComboBox
            .DataSource = Nothing
            .ValueMember = pValue_Field.Replace("`", "")
            .DisplayMember = pText_Field.Replace("`", "")
            .DataSource = lrs.ToDataTable
            .SelectedIndex = IIf(pSelect_First AndAlso .Items.Count > 0, 0, -1)
        End With
    End Sub
#End Region

#Region "Company"
    Public Class Dados_Empresa
        Public Id_Empresa As Double
        Public Sigla As String = ""
    End Class

    Private iobj_Empresa As Dados_Empresa

    '// The company using the program: the row of table `empresa`, read once.
    Public ReadOnly Property Empresa As Dados_Empresa
        Get
            If iobj_Empresa Is Nothing Then
                Dim lrs As New ADODB.Recordset
                If Not Query_Consult("SELECT `id`, `sigla` FROM " & Table_Path("empresa") & " ORDER BY `id` LIMIT 1", lrs) Then Return New Dados_Empresa
                iobj_Empresa = New Dados_Empresa
                If Not lrs.EOF Then
                    iobj_Empresa.Id_Empresa = CDbl(lrs.Fields("id").Value)
                    iobj_Empresa.Sigla = If(IsDBNull(lrs.Fields("sigla").Value), "", CStr(lrs.Fields("sigla").Value))
                End If
            End If
            Return iobj_Empresa
        End Get
    End Property
#End Region

End Module
