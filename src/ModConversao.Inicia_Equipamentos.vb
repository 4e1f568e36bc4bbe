' Empties and renumbers a set of equipment and characteristic tables in the MySQL database named
' by Falcon_Sup.Clas_Main.Integracao.BD_Falcon, with one public function per group of tables. Each
' function first posts a start notice to the given TextBox through Seta_Avisos, then sends DELETE
' and ALTER TABLE ... AUTO_INCREMENT = 1 pairs, in a fixed order, through the shared connection
' Falcon_Sup.Clas_MySQL.Adodb_Connection, which must already be open. The functions keep no state
' of their own and do not call each other. Each returns True once all of its statements have run,
' or False after writing the failing statement and the error text to the TextBox.
Partial Public Module ModConversao
    ''' <summary>
    ''' Clears the four tables derived from CO_Table_Eq_Transformador: the _pat, _del and _dlo
    ''' variants first, then the table with no suffix. Each name is built as database &amp; "."
    ''' &amp; table constant &amp; suffix, so for database D and constant T the first statement
    ''' reads "DELETE FROM D.T_pat;". The function returns True only when all eight statements ran
    ''' without an exception.
    ''' </summary>
    Public Function Inicia_Eq_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        ' Declared outside the Try so the Catch block can quote the statement last assigned here,
        ' which is the one that failed.
        Dim _Sql As String = ""

        Try
            ' The notice goes out before any SQL runs, so the TextBox shows which group was being
            ' cleared even when the first DELETE throws.
            Seta_Avisos(txt_avisos, "Inicializado Equipamento Transformador")

            '############################################################################################
            '# EQUIPAMENTOS ETAPA PATRIMONIO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & "_pat;"
            ' The statements run one at a time and nothing in this function wraps them in a
            ' transaction. An exception part way through therefore leaves the tables already
            ' cleared above empty. Running the function again is harmless, because a DELETE on an
            ' empty table removes nothing.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            ' DELETE keeps the table's AUTO_INCREMENT counter. A table that held ids 1 to 500
            ' would hand out 501 next. Once the table is empty, setting the counter to 1 makes the
            ' next inserted row get id 1. This is why the reset follows the DELETE and not the
            ' other way round.
            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & "_pat AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS ETAPA DELETADO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & "_del;"
            ' Same DELETE and reset pair as above, applied to the _del variant of the table name.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & "_del AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS ETAPA ORÇAMENTO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & "_dlo;"
            ' Same pair for the _dlo variant. The stage order only matters when a statement fails,
            ' because it decides which tables are already empty at that point.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & "_dlo AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS BASE PRINCIPAL
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & ";"
            ' The table without a suffix is cleared last, after its three suffixed companions.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & " AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            Return True

        Catch ex As Exception
            ' The connection's Errors collection holds provider errors from the failed call. When
            ' it has entries, the provider's own text is reported instead of the wrapping
            ' exception message.
            With Falcon_Sup.Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    ' Count - 1 picks the last entry. With two errors, Count is 2 and Errors(1) is
                    ' read, because the collection is indexed from zero.
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & _Sql)
                Else
                    ' Used when the connection reports no errors, for example when the exception
                    ' came from Seta_Avisos rather than from Execute.
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & _Sql)
                End If
            End With
            ' The exception is not rethrown. The caller learns of the failure only through this
            ' False and the text written to txt_avisos.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs the same four-stage sequence as Inicia_Eq_Transformador on the tables derived from
    ''' CO_Table_Eq_Regulador. Error reporting works the same way, and a failure leaves earlier
    ''' stages cleared in the same way.
    ''' </summary>
    Public Function Inicia_Eq_Regulador(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim _Sql As String = ""

        Try
            Seta_Avisos(txt_avisos, "Inicializado Equipamento Regulador")

            '############################################################################################
            '# EQUIPAMENTOS ETAPA PATRIMONIO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & "_pat;"
            ' First stage: the _pat variant is emptied, then renumbered from 1 by the following
            ' statement.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & "_pat AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS ETAPA DELETADO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & "_del;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & "_del AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS ETAPA ORÇAMENTO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & "_dlo;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & "_dlo AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS BASE PRINCIPAL
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & ";"
            ' The table without a suffix comes last here too, so a failure in any earlier stage
            ' leaves it untouched.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & " AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            Return True

        Catch ex As Exception
            With Falcon_Sup.Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    ' Reports the last provider error together with the statement held in _Sql, as
                    ' in the transformer function.
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & _Sql)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & _Sql)
                End If
            End With
            ' False without rethrowing; the TextBox holds the only description of what went wrong.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Applies the same four-stage clear and renumber sequence to the tables derived from
    ''' CO_Table_Eq_Compensador_Reativo, returning True or False on the same terms as the functions
    ''' above.
    ''' </summary>
    Public Function Inicia_Eq_Compensador_Reativo(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim _Sql As String = ""

        Try
            Seta_Avisos(txt_avisos, "Inicializado Equipamento Compensador Reativo")

            '############################################################################################
            '# EQUIPAMENTOS ETAPA PATRIMONIO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_pat;"
            ' The name gets the _pat suffix appended to the constant, just as for the transformer
            ' and regulator tables.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_pat AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS ETAPA DELETADO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_del;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_del AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS ETAPA ORÇAMENTO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_dlo;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_dlo AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS BASE PRINCIPAL
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & ";"
            ' The table without a suffix is emptied only after the _pat, _del and _dlo variants
            ' have succeeded.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & " AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            Return True

        Catch ex As Exception
            With Falcon_Sup.Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    ' The SQL text is appended after a line break, so the TextBox shows the error
                    ' on one line and the failing statement on the next.
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & _Sql)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & _Sql)
                End If
            End With
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Applies the same four-stage sequence to the tables derived from CO_Table_Eq_Seccionador,
    ''' with identical error handling and return values.
    ''' </summary>
    Public Function Inicia_Eq_Seccionador(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim _Sql As String = ""

        Try
            Seta_Avisos(txt_avisos, "Inicializado Equipamento Seccionador")

            '############################################################################################
            '# EQUIPAMENTOS ETAPA PATRIMONIO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_pat;"
            ' Starts with the _pat variant. If this throws, none of the four tables has been
            ' changed yet.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_pat AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS ETAPA DELETADO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_del;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_del AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS ETAPA ORÇAMENTO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_dlo;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_dlo AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS BASE PRINCIPAL
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & ";"
            ' Last DELETE of this group. The reset below runs only if this DELETE succeeded, since
            ' any exception jumps straight to the Catch block.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & " AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            Return True

        Catch ex As Exception
            With Falcon_Sup.Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    ' The provider error text is preferred whenever the connection has recorded at
                    ' least one error.
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & _Sql)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & _Sql)
                End If
            End With
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Follows the same four stages, but the first stage differs. The first table is named by its
    ''' own constant, CO_Table_Eq_Medidor_Pat, while the _del, _dlo and unsuffixed names are still
    ''' built from CO_Table_Eq_Medidor. Changing CO_Table_Eq_Medidor therefore does not change which
    ''' table the first stage clears.
    ''' </summary>
    Public Function Inicia_Eq_Medidor(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim _Sql As String = ""

        Try
            Seta_Avisos(txt_avisos, "Inicializado Equipamento Medidor")

            '############################################################################################
            '# EQUIPAMENTOS ETAPA PATRIMONIO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Medidor_Pat & ";"
            ' No suffix is appended here. The constant is used as the complete table name.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            ' The reset uses the same constant as the DELETE above, so both statements act on the
            ' same table.
            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Medidor_Pat & " AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS ETAPA DELETADO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Medidor & "_del;"
            ' The _del name comes from CO_Table_Eq_Medidor plus a suffix, not from the _Pat
            ' constant used above.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Medidor & "_del AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS ETAPA ORÇAMENTO
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Medidor & "_dlo;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Medidor & "_dlo AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# EQUIPAMENTOS BASE PRINCIPAL
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Medidor & ";"
            ' The table without a suffix is cleared last, as in the other equipment functions.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Medidor & " AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            Return True

        Catch ex As Exception
            With Falcon_Sup.Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    ' Same reporting as elsewhere: last provider error, then the statement that
                    ' was running.
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & _Sql)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & _Sql)
                End If
            End With
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Clears two tables in order: the one named by CO_Table_Pn_Estruturas_Mat_Car, then the one
    ''' named by CO_Table_Caracteristica. Each is renumbered from 1 after it is emptied. The
    ''' function returns True only when all four statements succeed.
    ''' </summary>
    Public Function Inicia_Caracteristica(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim _Sql As String = ""

        Try
            Seta_Avisos(txt_avisos, "Inicializado Características")

            '############################################################################################
            '# Chave entre caracteristica e estruturas
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Pn_Estruturas_Mat_Car & ";"
            ' This table is emptied first. If this DELETE fails, the Catch block is reached before
            ' the CO_Table_Caracteristica statements, so that table keeps its rows.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Pn_Estruturas_Mat_Car & " AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            '############################################################################################
            '# CARATERISTICAS
            _Sql = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Caracteristica & ";"
            ' Runs only after the first table has been emptied and renumbered. A failure here
            ' leaves the first table empty while this one keeps its rows.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            _Sql = "ALTER TABLE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Caracteristica & " AUTO_INCREMENT = 1;"
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(_Sql)

            ' True means both tables are now empty and their counters are set to 1.
            Return True

        Catch ex As Exception
            With Falcon_Sup.Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    ' Reports the failure the same way as the equipment functions, naming the
                    ' exact statement held in _Sql.
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & _Sql)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & _Sql)
                End If
            End With
            Return False
        End Try
    End Function

End Module
