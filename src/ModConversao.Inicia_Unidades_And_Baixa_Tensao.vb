' Empties a group of MySQL tables so they can be filled again, with one public function per group.
' Each function logs a start message to the given text box through Seta_Avisos. It then sends a
' fixed run of DELETE and ALTER TABLE statements over the shared Adodb_Connection, against the
' schema named by Integracao.BD_Falcon. In each run the suffixed companion tables are emptied
' before their base table, and each emptied table's AUTO_INCREMENT counter is usually reset to 1.
' A function returns True when all its statements run, and False after reporting the first
' failure; none calls another, so they can run in any order.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL

Partial Public Module ModConversao
    ''' <summary>
    ''' Clears the CO_Table_Un_Transformador set in the order _del, _dlo, then the base table,
    ''' resetting each counter right after its DELETE. The text box is only passed on to
    ''' Seta_Avisos, so ByRef has no visible effect here.
    ''' </summary>
    Public Function Inicia_Un_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        ' Gets each statement just before it is sent, so the catch block can report the exact
        ' statement that failed. It is still an empty string if the failure came from the first
        ' Seta_Avisos call.
        Dim SQL As String = ""
        Try
            ' Logged before any SQL runs, so a failure report always appears after this line in
            ' the text box.
            Call Seta_Avisos(txt_avisos, "Inicializado Unidade Transformador")
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_del;"
            Adodb_Connection.Execute(SQL)
            ' The reset comes after the DELETE. On an emptied table MySQL accepts 1, so a table
            ' whose last id was 500 numbers its next row 1 instead of 501. If rows remained, MySQL
            ' would keep the counter above the highest existing id.
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_del AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_dlo;"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_dlo AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            ' The base table is emptied only after both companion tables.
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & ";"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            ' Reached only when every statement succeeded. An exception in any Execute jumps to
            ' the catch and skips the remaining statements, while the deletions already sent stay
            ' sent.
            Inicia_Un_Transformador = True
        Catch ex As Exception
            With Adodb_Connection
                ' Prefers the last entry in the connection's Errors collection, which holds errors
                ' reported by the provider. When that collection is empty, the .NET exception
                ' message is used instead.
                If .Errors.Count > 0 Then
                    ' Pairs the message with the SQL text, so the warnings box shows which table
                    ' and step failed.
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & SQL)
                End If
            End With
            ' False tells the caller that the tables may be only partly emptied.
            Inicia_Un_Transformador = False
        End Try
    End Function

    ''' <summary>
    ''' Same pattern for the CO_Table_Ponto_Iluminacao set, but with four tables: _dft, _del, _dlo,
    ''' then the base table, each emptied and its counter reset.
    ''' </summary>
    Public Function Inicia_Ponto_Iluminacao(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim SQL As String = ""
        Try
            Call Seta_Avisos(txt_avisos, "Inicializado Ponto Iluminação")
            ' The _dft companion is only in this function and in Inicia_Un_Consumidor.
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Iluminacao & "_dft;"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Iluminacao & "_dft AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Iluminacao & "_del;"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Iluminacao & "_del AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Iluminacao & "_dlo;"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Iluminacao & "_dlo AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            ' The base table comes last, after its three companions.
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Iluminacao & ";"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Iluminacao & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            Inicia_Ponto_Iluminacao = True
        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & SQL)
                End If
            End With
            Inicia_Ponto_Iluminacao = False
        End Try
    End Function

    ''' <summary>
    ''' Empties two unrelated sets in one call: first the CO_Table_Sistema_Medicao table, then the
    ''' CO_Table_Ramal_Ligacao set. A failure in the first set leaves the second untouched.
    ''' </summary>
    Public Function Inicia_Ramal_Ligacao(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim SQL As String = ""
        Try
            Call Seta_Avisos(txt_avisos, "Inicializado Ramal de Ligação")
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Sistema_Medicao & ";"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Sistema_Medicao & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            ' The _pat companion is emptied but its AUTO_INCREMENT counter is not reset, unlike
            ' the other tables in this function.
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Ramal_Ligacao & "_pat;"
            Adodb_Connection.Execute(SQL)
            ' Emptied only after _pat, then its counter is reset.
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Ramal_Ligacao & ";"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Ramal_Ligacao & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            Inicia_Ramal_Ligacao = True
        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & SQL)
                End If
            End With
            Inicia_Ramal_Ligacao = False
        End Try
    End Function

    ''' <summary>
    ''' Clears the CO_Table_Segmento_Baixa_Tensao set. The _pat companion is deleted without a
    ''' counter reset, then the base table is deleted and reset.
    ''' </summary>
    Public Function Inicia_Segmento_Baixa_Tensao(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim SQL As String = ""
        Try
            Call Seta_Avisos(txt_avisos, "Inicializado Segmento de Baixa Tensão")
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Baixa_Tensao & "_pat;"
            Adodb_Connection.Execute(SQL)
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Baixa_Tensao & ";"
            Adodb_Connection.Execute(SQL)
            ' Only the base table's counter returns to 1 here.
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Baixa_Tensao & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            Inicia_Segmento_Baixa_Tensao = True
        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & SQL)
                End If
            End With
            Inicia_Segmento_Baixa_Tensao = False
        End Try
    End Function

    ''' <summary>
    ''' Unlike the other functions, this one also changes a table it does not empty:
    ''' CO_Table_Alimentador keeps its rows but loses its id_un_seccionador values.
    ''' </summary>
    Public Function Inicia_Un_Seccionador(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim SQL As String = ""
        Try
            Call Seta_Avisos(txt_avisos, "Inicializado Unidade Seccionador")
            ' Runs before any CO_Table_Un_Seccionador row is deleted. With no WHERE clause it sets
            ' id_un_seccionador to NULL on every row, so no row keeps an id that is about to be
            ' deleted and, after the counter reset, given to a new row.
            SQL = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Alimentador & " SET `id_un_seccionador` = NULL;"
            Adodb_Connection.Execute(SQL)
            ' From here the sequence matches Inicia_Un_Transformador: _del, _dlo, then the base
            ' table. A failure here leaves the NULLs from the UPDATE in place.
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador & "_del;"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador & "_del AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador & "_dlo;"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador & "_dlo AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            ' The base table is emptied last; by now no CO_Table_Alimentador row holds a value in
            ' id_un_seccionador.
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador & ";"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            Inicia_Un_Seccionador = True
        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & SQL)
                End If
            End With
            Inicia_Un_Seccionador = False
        End Try
    End Function

    ''' <summary>
    ''' Clears the CO_Table_Un_Compensador_Reativo set in the same three-table order as
    ''' Inicia_Un_Transformador: _del, _dlo, then the base table, each counter reset after its
    ''' DELETE.
    ''' </summary>
    Public Function Inicia_Un_Compensador_Reativo(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim SQL As String = ""
        Try
            Call Seta_Avisos(txt_avisos, "Inicializado Unidade Compensador Reativo")
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_del;"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_del AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_dlo;"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_dlo AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            ' The base table follows its two companions.
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & ";"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            Inicia_Un_Compensador_Reativo = True
        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & SQL)
                End If
            End With
            Inicia_Un_Compensador_Reativo = False
        End Try
    End Function

    ''' <summary>
    ''' Clears the CO_Table_Un_Consumidor set: the _dft and _dlo companions, then the base table.
    ''' Unlike the other unit functions, it has no _del table.
    ''' </summary>
    Public Function Inicia_Un_Consumidor(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim SQL As String = ""
        Try
            Call Seta_Avisos(txt_avisos, "Inicializado Unidade Consumidor")
            ' Emptied and reset first; as in every function, a failure here skips all later
            ' statements.
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Un_Consumidor & "_dft;"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Un_Consumidor & "_dft AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Un_Consumidor & "_dlo;"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Un_Consumidor & "_dlo AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            ' The base table is emptied last, and its reset is the final statement before True is
            ' returned.
            SQL = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Un_Consumidor & ";"
            Adodb_Connection.Execute(SQL)
            SQL = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Un_Consumidor & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(SQL)
            Inicia_Un_Consumidor = True
        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & SQL)
                End If
            End With
            Inicia_Un_Consumidor = False
        End Try
    End Function

End Module
