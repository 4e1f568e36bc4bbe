Imports Falcon_Sup

'// The tests connect as the program does at its start (Mod_Start.Connect_Database), on the main database.
Friend Module Test_Connection
    Friend Sub Connect()
        If Clas_MySQL.Adodb_Connection Is Nothing OrElse Clas_MySQL.Adodb_Connection.State <> 1 Then Assert.Equal("", Falcon_Cad.Mod_Start.Connect_Database())
        Clas_MySQL.Adodb_Connection.Execute("USE `" & Clas_Main.Integracao.BD_Falcon & "`")
    End Sub
End Module
