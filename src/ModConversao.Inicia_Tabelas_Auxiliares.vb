' Empties auxiliary tables in the target MySQL schema and resets their AUTO_INCREMENT counters, so
' that later inserts get identifiers starting again at 1. Every function follows the same pattern.
' It posts a progress line through Seta_Avisos, then builds each statement by prefixing the table
' name with the schema held in Clas_Main.Integracao.BD_Falcon. It runs each statement on the
' shared Clas_MySQL.Adodb_Connection. Where one table's name extends another's, the longer-named
' table is emptied first. Each function returns True when all its statements ran, and False after
' reporting the error together with the statement that was running.
Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Sup
Imports Falcon_Sys

Partial Public Module ModConversao

#Region "INICIALIZAÇÃO"

#Region "AT"

    ''' <summary>
    ''' Clears three tables: the "_pat" variant of the base table, then the Iso table, then the base
    ''' table. Only the Iso and base tables get their counters reset, because the "_pat" table is
    ''' only deleted from. Statements run one at a time with no transaction, so a failure midway
    ''' leaves the earlier tables already empty.
    ''' </summary>
    Public Function Inicia_Segmento_Condutor(ByRef txt_avisos As TextBox) As Boolean
        ' Holds the statement being run so the Catch block can report which one failed.
        ' Initialising it keeps that report valid even when the failure happens before the first
        ' assignment.
        Dim SQL As String = ""
        Try
            Seta_Avisos(txt_avisos, "Inicializado Segmento Condutor")
            ' The "_pat" table name is formed by appending a suffix to the base table constant, so
            ' it follows any change to that constant.
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Segmento_Condutor & "_pat;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Segmento_Condutor_Iso & ";"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            ' In MySQL, the counter cannot be set lower than one past the highest id still
            ' present, so this reset only brings the next id back to 1 because the DELETE ran
            ' first. For example, if rows with ids up to 40 remained, the next insert would still
            ' get 41.
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Segmento_Condutor_Iso & " AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            ' The base table is emptied after the tables whose names extend it. If foreign keys
            ' link them, this order stops the delete from being refused for rows that are still
            ' referenced.
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Segmento_Condutor & ";"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Segmento_Condutor & " AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            Return True
        Catch ex As Exception
            ' Reports the last entry of the connection's Errors collection when that collection is
            ' not empty, and otherwise the .NET exception message. The failing statement is
            ' appended in both cases.
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL)
                End If
            End With
            ' False tells the caller this group of tables was not fully reset. Statements that
            ' already ran stay applied.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Empties the table named by CO_Table_Fabricante and restarts its ids at 1, with the same
    ''' error reporting as the other functions.
    ''' </summary>
    Public Function Inicia_Fabricante(ByRef txt_avisos As TextBox) As Boolean
        Dim SQL As String = ""
        Try
            Seta_Avisos(txt_avisos, "Inicializado Fabricante")
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Fabricante & ";"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Fabricante & " AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            Return True
        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL)
                End If
            End With
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Applies the same two steps to the CO_Table_Interrupcao_Assimetrica table: DELETE first, then
    ''' the counter reset, which depends on the table already being empty.
    ''' </summary>
    Public Function Inicia_Interrupcao_Assimetrica(ByRef txt_avisos As TextBox) As Boolean
        Dim SQL As String = ""
        Try
            Seta_Avisos(txt_avisos, "Inicializado Interrupção Assimétrica")
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Interrupcao_Assimetrica & ";"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Interrupcao_Assimetrica & " AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            Return True
        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL)
                End If
            End With
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Resets the CO_Table_Faixa_Tensao table. On error, the message carries whichever of its two
    ''' statements was last assigned to SQL; if the ALTER fails, for example, the table is already
    ''' empty.
    ''' </summary>
    Public Function Inicia_Faixa_Tensao(ByRef txt_avisos As TextBox) As Boolean
        Dim SQL As String = ""
        Try
            Seta_Avisos(txt_avisos, "Inicializado Faixa de Tensão")
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Faixa_Tensao & ";"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Faixa_Tensao & " AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            Return True
        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL)
                End If
            End With
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Resets the CO_Table_Perdas_Trafo table with the same delete-then-reset pair and the same
    ''' False result on any failure.
    ''' </summary>
    Public Function Inicia_Perdas_Trafo(ByRef txt_avisos As TextBox) As Boolean
        Dim SQL As String = ""
        Try
            Seta_Avisos(txt_avisos, "Inicializado Perdas do Trafo")
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Perdas_Trafo & ";"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Perdas_Trafo & " AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            Return True
        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL)
                End If
            End With
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Resets CO_Table_Tipo_Tap_Nivel and then CO_Table_Tipo_Tap. Each table gets its delete
    ''' followed by its own counter reset before the next table is touched. So if the second delete
    ''' fails, the first table is already empty and its ids restart at 1.
    ''' </summary>
    Public Function Inicia_Tipo_Tap(ByRef txt_avisos As TextBox) As Boolean
        Dim SQL As String = ""
        Try
            Seta_Avisos(txt_avisos, "Inicializado Tipo Taps")
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Tipo_Tap_Nivel & ";"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Tipo_Tap_Nivel & " AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            ' Tipo_Tap comes after Tipo_Tap_Nivel, following the same longer-name-first order used
            ' for the conductor segment tables.
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Tipo_Tap & ";"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Tipo_Tap & " AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            Return True
        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL)
                End If
            End With
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Resets CO_Table_Poligonal_Coo and then CO_Table_Poligonal, each with its delete followed by
    ''' its counter reset. The second table is not touched if the first fails.
    ''' </summary>
    Public Function Inicia_Poligonal(ByRef txt_avisos As TextBox) As Boolean
        Dim SQL As String = ""
        Try
            Seta_Avisos(txt_avisos, "Inicializado Poligonal")

            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Poligonal_Coo & ";"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Poligonal_Coo & " AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Poligonal & ";"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Poligonal & " AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            Return True
        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL)
                End If
            End With
            Return False
        End Try
    End Function

#End Region

#Region "MT"

    ''' <summary>
    ''' Empties the reles table and restarts its ids at 1. In this region the table names are
    ''' literal text rather than Clas_Objetos constants, so renaming a table means editing these
    ''' strings.
    ''' </summary>
    Public Function Inicia_Reles(ByRef txt_avisos As TextBox) As Boolean
        Dim SQL As String = String.Empty
        Try
            Seta_Avisos(txt_avisos, "Inicializando Estais")
            ' The backticks quote only the table name. The schema prefix from BD_Falcon is
            ' inserted unquoted, as in every statement in this module.
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".`reles`"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & ".reles AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            Return True
        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL)
                End If
            End With
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Empties six tables in a fixed sequence that ends with pn_estruturas itself, resetting each
    ''' counter right after that table's delete. If the third delete fails, the first two tables are
    ''' already empty and SQL holds the third DELETE for the report.
    ''' </summary>
    Public Function Inicia_Pn_Estruturas(ByRef txt_avisos As TextBox) As Boolean
        Dim SQL As String = String.Empty
        Try
            Seta_Avisos(txt_avisos, "Inicializando Pn_Estruturas")
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".pn_estruturas_mat_car;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & ".pn_estruturas_mat_car AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".ponto_notavel_estruturas;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & ".ponto_notavel_estruturas AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".pn_estruturas_cus;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & ".pn_estruturas_cus AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".pn_estruturas_mat;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & ".pn_estruturas_mat AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".pn_estrutura_material;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & ".pn_estrutura_material AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            ' pn_estruturas is emptied last. If foreign keys from the other five tables point to
            ' it, deleting it earlier would be refused while their rows remained.
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".pn_estruturas;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & ".pn_estruturas AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            Return True
        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL)
                End If
            End With
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Empties ponto_notavel_estais and restarts its ids at 1, returning False with the failing
    ''' statement shown in the warnings box if either step raises.
    ''' </summary>
    Public Function Inicia_Estais(ByRef txt_avisos As TextBox) As Boolean
        Dim SQL As String = String.Empty
        Try
            Seta_Avisos(txt_avisos, "Inicializando Estais")
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".`ponto_notavel_estais`"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & ".ponto_notavel_estais AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            Return True
        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL)
                End If
            End With
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Resets ponto_notavel_usuo_mutuo before empresa_usuo_mutuo, each with its delete followed by
    ''' its counter reset. A failure on the second table leaves the first already emptied.
    ''' </summary>
    Public Function Inicia_Usuo_Mutuo(ByRef txt_avisos As TextBox) As Boolean
        Dim SQL As String = String.Empty
        Try
            Seta_Avisos(txt_avisos, "Inicializando Usuo Mutuo")
            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".ponto_notavel_usuo_mutuo;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & ".ponto_notavel_usuo_mutuo AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)

            SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".empresa_usuo_mutuo;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & ".empresa_usuo_mutuo AUTO_INCREMENT = 1;"
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            ' Reached only when all four statements ran without raising an exception.
            Return True
        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL)
                End If
            End With
            Return False
        End Try
    End Function

#End Region

#End Region


End Module
