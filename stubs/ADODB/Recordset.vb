'// Stand-in for the ADODB (COM) Recordset, Fields and Field objects: a static client-side cursor over a
'// DataTable filled at once by ADODB.Connection (so RecordCount is the real count and the connection stays free).

Public Enum ObjectStateEnum
    adStateClosed = 0
    adStateOpen = 1
End Enum

Public Class Recordset

#Region "Fields"
    Private iobj_Table As DataTable
    Private iint_Position As Integer
    Private ReadOnly iobj_Fields As New Fields(Me)
#End Region

#Region "Properties"
    Public ReadOnly Property State As Integer
        Get
            Return If(iobj_Table Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
        End Get
    End Property

    Public ReadOnly Property RecordCount As Integer
        Get
            Return If(iobj_Table Is Nothing, -1, iobj_Table.Rows.Count)
        End Get
    End Property

    Public ReadOnly Property EOF As Boolean
        Get
            Return iobj_Table Is Nothing OrElse iint_Position >= iobj_Table.Rows.Count
        End Get
    End Property

    Public ReadOnly Property Fields As Fields
        Get
            Return iobj_Fields
        End Get
    End Property

    '// rs!COLUMN
    Default Public ReadOnly Property Item(Name As String) As Field
        Get
            Return iobj_Fields(Name)
        End Get
    End Property
#End Region

#Region "Open / Move / Close"
    '// Runs the SQL on the connection and keeps its rows (values of `?` placeholders apart from the text).
    Public Sub Open(Source As String, ActiveConnection As Connection, ParamArray Values() As Object)
        Close()
        ActiveConnection.Run(Source, Values, Me)
    End Sub

    Friend Sub Load(pTable As DataTable)
        iobj_Table = pTable
        iint_Position = 0
    End Sub

    Public Sub MoveNext()
        If Not EOF Then iint_Position += 1
    End Sub

    Public Sub MoveLast()
        If iobj_Table IsNot Nothing Then iint_Position = Math.Max(iobj_Table.Rows.Count - 1, 0)
    End Sub

    Public Sub Close()
        iobj_Table = Nothing
    End Sub

    '// The buffered rows, e.g. as a grid's data source.
    Public Function ToDataTable() As DataTable
        Return iobj_Table
    End Function

    Friend Function Current_Value(pName As String) As Object
        If iobj_Table Is Nothing Then Throw New InvalidOperationException("O recordset está fechado.")
        If Not iobj_Table.Columns.Contains(pName) Then Throw New IndexOutOfRangeException("Item não encontrado na coleção: " & pName)
        If EOF Then Throw New InvalidOperationException("Não há registro atual (EOF).")
        Return iobj_Table.Rows(iint_Position)(pName)
    End Function
#End Region

End Class

Public Class RecordsetClass
    Inherits Recordset
End Class

Public Class Fields

    Private ReadOnly iobj_Recordset As Recordset

    Friend Sub New(pRecordset As Recordset)
        iobj_Recordset = pRecordset
    End Sub

    '// Lookup ignores case (DataTable columns).
    Default Public ReadOnly Property Item(Name As String) As Field
        Get
            Return New Field(iobj_Recordset, Name)
        End Get
    End Property

End Class

Public Class Field

    Private ReadOnly iobj_Recordset As Recordset
    Private ReadOnly istr_Name As String

    Friend Sub New(pRecordset As Recordset, pName As String)
        iobj_Recordset = pRecordset
        istr_Name = pName
    End Sub

    '// NULL comes back as DBNull.Value.
    Public ReadOnly Property Value As Object
        Get
            Return iobj_Recordset.Current_Value(istr_Name)
        End Get
    End Property

End Class
