Imports System.IO
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL

'// The program's connection at its start.
Public Module Mod_Start

    '// Copies the settings into Falcon_Sup, opens the connection and loads the schema (database\*.sql
    '// beside the program) when the main database does not exist yet. Returns the error text, empty
    '// when connected.
    Public Function Connect_Database() As String
        '// The BDGD toolbar buttons open Falcon_Sup's Frm_Cadastro_Cnf_DDA_Dados: it is this program's window.
        Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados.Window = Function(m, id, c) New frmCnf_Dados_DDA(m, id, c)
        With My.Settings
            Integracao.BD_Falcon = .BD_Falcon
            Integracao.BD_Cep_Nss = .BD_Cep_Nss
            Integracao.BD_Almox = .BD_Almox
            Integracao.BD_Vida = .BD_Vida
            Integracao.BD_FatWin = .BD_FatWin
            Integracao.BD_LinkCenter = .BD_LinkCenter
            Integracao.BD_Dda_Nss = .BD_Dda_Nss
            Falcon_Sup.Clas_Oracle.Oracle_Driver = .Oracle_Driver
            Falcon_Sup.Clas_Oracle.Oracle_Tnsnames = .Oracle_Tnsnames
            Falcon_Sup.Clas_Oracle.Oracle_User_Name = .Oracle_User_Name
            Falcon_Sup.Clas_Oracle.Oracle_Password = .Oracle_Password
            Try
                If Not Connect_MySql(.Db_Host, .Db_Port, .Db_User, .Db_Password) Then Return "A conexão foi recusada."
                Dim lrs_Bancos As New ADODB.Recordset
                Query_Consult_Parameters("SELECT `SCHEMA_NAME` FROM `information_schema`.`SCHEMATA` WHERE `SCHEMA_NAME` = ?", lrs_Bancos, .BD_Falcon)
                If lrs_Bancos.RecordCount = 0 Then
                    For Each lstr_Arquivo As String In Directory.GetFiles(Path.Combine(Path.GetDirectoryName(GetType(Mod_Start).Assembly.Location), "database"), "*.sql").OrderBy(Function(f) f)
                        Adodb_Connection.Execute(File.ReadAllText(lstr_Arquivo))
                    Next
                End If
                Adodb_Connection.Execute("USE `" & .BD_Falcon & "`")
                Load_User()
            Catch ex As Exception
                Return ex.Message
            End Try
        End With
        Return ""
    End Function

End Module
