'// The tests share the program's one database connection (Clas_MySQL.Adodb_Connection): run them one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
'// The import tests clear network tables and restart their ids, as the program's imports do: they run first, then the
'// other classes by name, so that every run sees the same rows.
<Assembly: Xunit.TestCollectionOrderer("Falcon_Tests.Test_Order", "Falcon_Tests")>

Public Class Test_Order
    Implements Xunit.ITestCollectionOrderer

    Public Function OrderTestCollections(pCollections As IEnumerable(Of Xunit.Abstractions.ITestCollection)) As IEnumerable(Of Xunit.Abstractions.ITestCollection) Implements Xunit.ITestCollectionOrderer.OrderTestCollections
        Return pCollections.OrderBy(Function(c) Not c.DisplayName.Contains("Import")).ThenBy(Function(c) c.DisplayName, StringComparer.Ordinal)
    End Function
End Class
