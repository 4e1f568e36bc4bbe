'//*************************************************************************************************
'// Internal plumbing of the Falcon_Sys windows: reads and writes through Falcon_Sup with the values
'// as parameters (names are backticked into the text).
'//*************************************************************************************************
Imports Falcon_Sup

Friend Module Mod_Sys_Data

    Friend Function Sys_Get_Data(pSql As String, ParamArray pValues() As Object) As DataTable
        Dim lrs_Data As ADODB.Recordset = Nothing

        If Clas_MySQL.Query_Consult_Parameters(pSql, lrs_Data, pValues) AndAlso lrs_Data IsNot Nothing Then Return lrs_Data.ToDataTable()
        Return New DataTable
    End Function

    '// Rows affected; a failed statement raises, so Sys_Transaction rolls back
    Friend Function Sys_Execute(pSql As String, ParamArray pValues() As Object) As Integer
        Dim li_Rows As Integer = Clas_MySQL.Execute_Parameters(pSql, pValues)

        If li_Rows < 0 Then Throw New InvalidOperationException("Falha ao gravar: " & pSql)
        Return li_Rows
    End Function

    Friend Function Sys_Table(pDataBase As String, pTable As String) As String
        Return IIf(pDataBase.Trim.Length > 0, "`" & pDataBase.Replace("`", "") & "`.", "").ToString & "`" & pTable.Replace("`", "") & "`"
    End Function

    '// Runs pWork inside a transaction: COMMIT when it ends, ROLLBACK and rethrow when it fails
    Friend Sub Sys_Transaction(pWork As Action)
        Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")
        Try
            pWork()
            Clas_MySQL.Adodb_Connection.Execute("COMMIT")
        Catch
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")
            Throw
        End Try
    End Sub

    '// Writes pValue into the owner's control of that name (searched in every container)
    Friend Sub Sys_Set_Owner_Text(pOwner As Form, pName As String, pValue As String)
        For Each lctl_Found As Control In pOwner.Controls.Find(pName, True)
            lctl_Found.Text = pValue
        Next
    End Sub

    Friend Function Sys_Owner_Number(pOwner As Form, pName As String) As Double
        For Each lctl_Found As Control In pOwner.Controls.Find(pName, True)
            If IsNumeric(lctl_Found.Text) Then Return CDbl(lctl_Found.Text)
        Next
        Return 0
    End Function

End Module
