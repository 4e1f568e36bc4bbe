'// Stand-in for the ADODB (COM) Connection, Errors and Error objects: there is no COM here, so the
'// connection is a MySqlConnector connection to MariaDB; statements run at once and every result is buffered.
Imports MySqlConnector

Public Class Connection

#Region "Fields"
    Private iobj_Connection As MySqlConnection
    Private ReadOnly iobj_Errors As New Errors
#End Region

#Region "Properties"
    Public ReadOnly Property Errors As Errors
        Get
            Return iobj_Errors
        End Get
    End Property

    Public ReadOnly Property State As Integer
        Get
            ' Only open or closed is reported in this stub, while an ADO Connection can also
            ' report states such as connecting or executing.
            Return If(iobj_Connection IsNot Nothing AndAlso iobj_Connection.State = ConnectionState.Open, ObjectStateEnum.adStateOpen, ObjectStateEnum.adStateClosed)
        End Get
    End Property
#End Region

#Region "Open / Close"
    Public Sub Open(ConnectionString As String)
        ' Opening an already open connection closes it first here, while ADO raises an error when
        ' Open is called on a Connection that is already open.
        Close()
        iobj_Errors.Clear()
        Try
            iobj_Connection = New MySqlConnection(ConnectionString)
            iobj_Connection.Open()
        Catch ex As Exception
            iobj_Errors.Add(ex.Message)
            iobj_Connection = Nothing
            Throw
        End Try
    End Sub

    Public Sub Close()
        If iobj_Connection IsNot Nothing Then iobj_Connection.Dispose()
        iobj_Connection = Nothing
    End Sub
#End Region

#Region "Execute"
    '// Runs any statement (DML, DDL, START TRANSACTION/COMMIT/ROLLBACK); rows, if any, come back buffered.
    Public Function Execute(CommandText As String, Optional ByRef RecordsAffected As Object = Nothing, Optional Options As Integer = -1) As Recordset
        Dim lobj_Recordset As New Recordset
        ' The Options argument is ignored in this stub, while in ADO it sets the command type and
        ' flags such as adExecuteNoRecords.
        RecordsAffected = Run(CommandText, Nothing, lobj_Recordset)
        Return lobj_Recordset
    End Function

    '// Same as Execute, with the values of the `?` placeholders given apart from the SQL text; returns the rows affected.
    Public Function Execute_Values(CommandText As String, ParamArray Values() As Object) As Integer
        Return Run(CommandText, Values, New Recordset)
    End Function

    '// Errors are cleared at each call and hold the provider's message when the statement fails (which rethrows).
    Friend Function Run(pSql As String, pValues() As Object, pRecordset As Recordset) As Integer
        iobj_Errors.Clear()
        Try
            If iobj_Connection Is Nothing Then Throw New InvalidOperationException("A conexão não está aberta.")
            Using lobj_Command As New MySqlCommand(pSql, iobj_Connection)
                For Each lobj_Value In If(pValues, {})
                    lobj_Command.Parameters.AddWithValue("", If(lobj_Value, DBNull.Value))
                Next
                Dim lobj_Table As New DataTable
                Using lobj_Reader = lobj_Command.ExecuteReader()
                    For i = 0 To lobj_Reader.FieldCount - 1
                        Dim lstr_Name = lobj_Reader.GetName(i)
                        Do While lobj_Table.Columns.Contains(lstr_Name)
                            lstr_Name &= "_"
                        Loop
                        lobj_Table.Columns.Add(lstr_Name, lobj_Reader.GetFieldType(i))
                    Next
                    Dim lobj_Values(lobj_Reader.FieldCount - 1) As Object
                    Do While lobj_Reader.Read()
                        lobj_Reader.GetValues(lobj_Values)
                        lobj_Table.Rows.Add(lobj_Values)
                    Loop
                    Do While lobj_Reader.NextResult()
                    Loop
                    If lobj_Table.Columns.Count > 0 Then pRecordset.Load(lobj_Table)
                    Return lobj_Reader.RecordsAffected
                End Using
            End Using
        Catch ex As Exception
            iobj_Errors.Add(ex.Message)
            Throw
        End Try
    End Function
#End Region

End Class

Public Class Errors

    Private ReadOnly icol_Items As New List(Of [Error])

    Public ReadOnly Property Count As Integer
        Get
            Return icol_Items.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(Index As Integer) As [Error]
        Get
            Return icol_Items(Index)
        End Get
    End Property

    Public Sub Clear()
        icol_Items.Clear()
    End Sub

    Friend Sub Add(pDescription As String)
        icol_Items.Add(New [Error](pDescription))
    End Sub

End Class

Public Class [Error]

    Public ReadOnly Property Description As String

    Friend Sub New(pDescription As String)
        Description = pDescription
    End Sub

End Class
