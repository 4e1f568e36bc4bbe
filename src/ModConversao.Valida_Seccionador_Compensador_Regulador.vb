Imports Falcon_Sup
Imports Falcon_Dic

Partial Module ModConversao

    ''' <summary>
    ''' Valida ISECCIONADORA do FT
    ''' </summary>
    Public Function Valida_Un_Seccionador(ByRef txt_avisos As TextBox,
                                ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        ' The id_antigo key for switchgear installations is IDISECCIONADORA-IDREGIAO-TIPO, so a
        ' row of 15, 3 and "A" is looked up as '15-3-A'. DISTINCT means each combination is
        ' checked only once.
        Dim id As String = ""
        ' Holds every unmapped key found in this run as one comma-separated string. It is only
        ' shown when the result ends up False.
        Dim mensagem_erro As String = ""

        ' The result stays True only when the connection and the query succeed and every id is
        ' found. An empty table returns True with no warning.
        Valida_Un_Seccionador = True

        '###################################################################################

        Dim sql As String = "SELECT DISTINCT IDISECCIONADORA, IDREGIAO, TIPO FROM E2.ISECCIONADORA ORDER BY IDISECCIONADORA ASC"
        ' The recordset is created before Try, so Finally can release it on every path, including
        ' when the connection never opens.
        Dim RS As New ADODB.Recordset

        ' Failures inside this block, whether from Oracle or from the MySQL lookups, are caught
        ' below and turn the result False. They do not reach the caller.
        Try

            ' The heading is written before connecting, so it appears even when the connection
            ' fails.
            Seta_Avisos(txt_avisos, "Validando Instalação Seccionadora")

            ' Connects with the driver, TNS name, user and password held on Clas_Oracle. The query
            ' is sent only when this returns True.
            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) = True Then

                ' The query fills RS. If it reports False, no row is read and control falls to the
                ' "could not query" branch.
                If Clas_Oracle.Query_Consult_Oracle(sql, RS, False, True) = True Then

                    ' Inside the With block, each bare .Fields, .EOF, .MoveNext and .Close call
                    ' refers to this recordset.
                    With RS
                        ' State 1 means the recordset is open. Any other state skips the loop and
                        ' Close, and the result stays True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' RecordCount also sizes the progress bar, so the cursor must report a
                            ' real count. A count of zero or below skips the loop and returns
                            ' True.
                            If .RecordCount > 0 Then

                                ' Mode 0 with the row count resets the bar and sets its maximum to
                                ' the number of rows. For 40 rows, 40 single steps follow in the
                                ' loop.
                                Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' Each row, whether mapped, unmapped or skipped, takes exactly one
                                ' pass. The loop ends when MoveNext has moved past the last row.
                                Do While Not .EOF

                                    '@id_antigo
                                    id = IIf(IsDBNull(.Fields("IDISECCIONADORA").Value), 0, .Fields("IDISECCIONADORA").Value) & "-" & IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value) & "-" & IIf(IsDBNull(.Fields("TIPO").Value), "", .Fields("TIPO").Value)

                                    ' The separators keep the composite from ever being blank, so
                                    ' a row of nulls still becomes "0-0-" and is looked up rather
                                    ' than skipped.
                                    If Not id.Trim = "" Then

                                        ' Installation keys are compared as quoted strings.
                                        ' Equipment keys in the other functions are compared as
                                        ' bare numbers.
                                        If Not Clas_Main.VerificaRegistroTabela("`id`", Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Seccionador,
                                                             "`id_antigo` = '" & Clas_Main.Set_String_MySql(id, False) & "'") Then

                                            ' Setting the result False does not stop the loop, so
                                            ' the remaining rows are still checked and the list
                                            ' ends up complete.
                                            Valida_Un_Seccionador = False

                                            ' Missing ids go into one comma-separated list, for
                                            ' example "15-3-A, 16-3-B", which is shown once after
                                            ' the loop.
                                            mensagem_erro = mensagem_erro & IIf(mensagem_erro.Trim <> "", ", ", "") & id

                                        End If

                                    End If

                                    ' Without MoveNext the loop would check the same row forever.
                                    .MoveNext()
                                    ' Mode 1 moves the bar one step. It runs once per row after
                                    ' MoveNext, so the bar reaches its maximum as the loop ends.
                                    Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                            End If

                            ' Close is reached only for an open recordset, whether or not it had
                            ' rows.
                            .Close()

                        End If
                    End With

                Else
                    ' The result becomes False, so the block after these branches also writes the
                    ' heading with an empty "()" list.
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Valida_Un_Seccionador = False
                End If

            Else
                ' Reached when Connect_Oracle returns False. No query is sent, and Finally still
                ' calls Disconnect_Oracle.
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Valida_Un_Seccionador = False
            End If

            ' This also runs after a connect or query failure, with an empty list, so the box
            ' shows "()" under the earlier message.
            If Not Valida_Un_Seccionador Then
                ' The heading and the list go out as one notice, for example "Instalação
                ' Seccionadora não mapeadas:" with "(15-3-A, 16-3-B)" on the next line.
                Seta_Avisos(txt_avisos, "Instalação Seccionadora não mapeadas:" & vbNewLine & "(" & mensagem_erro & ")")
            End If

        Catch ex As Exception
            ' The Oracle error collection is read before MySQL's. The last entry of the first
            ' non-empty one is shown, together with the Oracle query text.
            If Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then
                ' The error is read at index Count - 1. With three Oracle errors, the one at index
                ' 2 is shown.
                Seta_Avisos(txt_avisos, "Erro: " & Clas_Oracle.Adodb_Connection_Oracle.Errors(Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
            ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
            Else
                ' Used when neither ADODB connection holds an error, for example a .NET conversion
                ' failure while building the key.
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sql)
            End If

            ' Any list built before the exception is dropped. The Catch path shows only the error
            ' message, never the unmapped list.
            Valida_Un_Seccionador = False

        Finally

            ' Finally always disconnects Oracle. Each validation therefore opens its own
            ' connection, and they can run one after another.
            RS = Nothing
            ' Runs whether or not the connection opened, and also after Catch.
            Clas_Oracle.Disconnect_Oracle()

        End Try

    End Function


    ''' <summary>
    ''' Valida EQ_CAPACITOR do GIS
    ''' </summary>
    Public Function Valida_Eq_Compensador_Reativo(ByRef txt_avisos As TextBox,
                                ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        ' IDEQCAPACITOR is read as a Double, and a null becomes 0. A whole value such as 1502 goes
        ' into the filter as `id_antigo` = 1502.
        Dim id As Double = 0
        ' Numeric ids are appended in their Double text form, so the list reads like "1502, 1610".
        Dim mensagem_erro As String = ""

        ' Starts True. Only a failed lookup, a failed connect or query, or an exception can turn
        ' it False.
        Valida_Eq_Compensador_Reativo = True

        '###################################################################################

        Dim sql As String = "SELECT DISTINCT IDEQCAPACITOR FROM E2.EQ_CAPACITOR ORDER BY IDEQCAPACITOR ASC"
        Dim RS As New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Validando Equipamento Compensador Reativo")

            ' A fresh connection is opened here because the previous validation's Finally has
            ' already disconnected.
            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) = True Then

                If Clas_Oracle.Query_Consult_Oracle(sql, RS, False, True) = True Then

                    With RS
                        ' The recordset must be open before RecordCount and EOF are read.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' The capacitor equipment key is one column, so no composite is
                                ' built and no quoting is needed.
                                Do While Not .EOF

                                    '@id_antigo
                                    id = IIf(IsDBNull(.Fields("IDEQCAPACITOR").Value), 0, .Fields("IDEQCAPACITOR").Value)

                                    ' Zero, negative and null ids are never looked up and never
                                    ' reported.
                                    If id > 0 Then

                                        ' Equipment keys are matched numerically, not as quoted
                                        ' strings.
                                        If Not Clas_Main.VerificaRegistroTabela("`id`", Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Compensador_Reativo,
                                                             "`id_antigo` = " & id) Then

                                            ' Only positive ids get this far, so the list never
                                            ' contains 0, even though null ids are read as 0.
                                            Valida_Eq_Compensador_Reativo = False

                                            ' With failures on 1502 and then 1610, the list grows
                                            ' from "1502" to "1502, 1610".
                                            mensagem_erro = mensagem_erro & IIf(mensagem_erro.Trim <> "", ", ", "") & id

                                        End If

                                    End If

                                    .MoveNext()
                                    ' The step is taken for skipped rows too, so rows with a zero
                                    ' id still advance the bar.
                                    Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                            End If

                            .Close()

                        End If
                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Valida_Eq_Compensador_Reativo = False
                End If

            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Valida_Eq_Compensador_Reativo = False
            End If

            If Not Valida_Eq_Compensador_Reativo Then
                ' The notice uses the same wording as the other checks and differs only in the
                ' object name.
                Seta_Avisos(txt_avisos, "Equipamento Compensador Reativo não mapeadas:" & vbNewLine & "(" & mensagem_erro & ")")
            End If

        Catch ex As Exception
            If Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then
                ' The SQL in this message is always the Oracle query, even when the failing call
                ' was a MySQL lookup.
                Seta_Avisos(txt_avisos, "Erro: " & Clas_Oracle.Adodb_Connection_Oracle.Errors(Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
            ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sql)
            End If

            ' An exception part way through ends the check at once, so later rows are never
            ' examined.
            Valida_Eq_Compensador_Reativo = False

        Finally

            RS = Nothing
            ' Each validation connects again at its own Connect_Oracle call, so the caller can run
            ' them in any order.
            Clas_Oracle.Disconnect_Oracle()

        End Try

    End Function


    ''' <summary>
    ''' Valida ICAPACITOR do GIS
    ''' </summary>
    Public Function Valida_Un_Compensador_Reativo(ByRef txt_avisos As TextBox,
                                ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        ' The key here is IDICAPACITORA-IDREGIAO, for example '8-1'. The query orders by both
        ' columns, so reported ids appear in that order.
        Dim id As String = ""
        ' Entries are the composite keys exactly as looked up, for example "8-1, 9-1".
        Dim mensagem_erro As String = ""

        ' Returned through the function name. Each failing branch below sets it False, and nothing
        ' sets it back to True.
        Valida_Un_Compensador_Reativo = True

        '###################################################################################

        Dim sql As String = "SELECT DISTINCT IDICAPACITORA, IDREGIAO FROM E2.ICAPACITORA ORDER BY IDICAPACITORA ASC, IDREGIAO ASC"
        Dim RS As New ADODB.Recordset

        Try

            ' The heading is written before any connection attempt, so it precedes whichever
            ' message follows.
            Seta_Avisos(txt_avisos, "Validando Instalação Compensador Reativo")

            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) = True Then

                ' The result of DISTINCT on both columns is one lookup for each installation and
                ' region pair.
                If Clas_Oracle.Query_Consult_Oracle(sql, RS, False, True) = True Then

                    With RS
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' Rows are visited only when the cursor reports a positive count.
                            ' Otherwise the loop and the bar setup are both skipped.
                            If .RecordCount > 0 Then

                                Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' Each pass builds the key from the current row before moving on.
                                Do While Not .EOF

                                    '@id_antigo
                                    id = IIf(IsDBNull(.Fields("IDICAPACITORA").Value), 0, .Fields("IDICAPACITORA").Value) & "-" & IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)

                                    ' As with switchgear, the "-" keeps the key non-blank, so a
                                    ' row of nulls becomes "0-0" and is still looked up.
                                    If Not id.Trim = "" Then

                                        ' Set_String_MySql is applied to the whole composite
                                        ' before the quotes are added, so the condition becomes
                                        ' `id_antigo` = '8-1'.
                                        If Not Clas_Main.VerificaRegistroTabela("`id`", Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Compensador_Reativo,
                                                             "`id_antigo` = '" & Clas_Main.Set_String_MySql(id, False) & "'") Then

                                            ' The result stays False for the rest of the run, even
                                            ' if every later row is mapped.
                                            Valida_Un_Compensador_Reativo = False

                                            ' The first entry has no leading comma, because the
                                            ' separator is added only once the list holds text.
                                            mensagem_erro = mensagem_erro & IIf(mensagem_erro.Trim <> "", ", ", "") & id

                                        End If

                                    End If

                                    .MoveNext()
                                    Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                            End If

                            ' Only an open recordset is closed, so a closed one is never closed
                            ' twice.
                            .Close()

                        End If
                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Valida_Un_Compensador_Reativo = False
                End If

            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Valida_Un_Compensador_Reativo = False
            End If

            If Not Valida_Un_Compensador_Reativo Then
                ' Runs for unmapped keys and for connect or query failures alike. In the latter
                ' case the parentheses are empty.
                Seta_Avisos(txt_avisos, "Instalação Compensador Reativo não mapeadas:" & vbNewLine & "(" & mensagem_erro & ")")
            End If

        Catch ex As Exception
            If Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_Oracle.Adodb_Connection_Oracle.Errors(Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
            ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sql)
            End If

            ' Forces False after any exception, whatever the rows checked before it showed.
            Valida_Un_Compensador_Reativo = False

        Finally

            RS = Nothing
            ' Closes the Oracle link opened at Connect_Oracle. MySQL lookups do not depend on it.
            Clas_Oracle.Disconnect_Oracle()

        End Try

    End Function


    ''' <summary>
    ''' Valida EQ_REGULADOR do GIS
    ''' </summary>
    Public Function Valida_Eq_Regulador(ByRef txt_avisos As TextBox,
                                ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        ' IDEQREGULADOR follows the same numeric rule as the capacitor equipment: a null becomes 0
        ' and is skipped.
        Dim id As Double = 0
        ' Unmapped ids are reported in Double text form, for example "77, 91".
        Dim mensagem_erro As String = ""

        Valida_Eq_Regulador = True

        '###################################################################################

        Dim sql As String = "SELECT DISTINCT IDEQREGULADOR FROM E2.EQ_REGULADOR ORDER BY IDEQREGULADOR ASC"
        Dim RS As New ADODB.Recordset

        Try

            ' The heading shows which check the following messages belong to.
            Seta_Avisos(txt_avisos, "Validando Equipamento Regulador")

            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) = True Then

                If Clas_Oracle.Query_Consult_Oracle(sql, RS, False, True) = True Then

                    With RS
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' An empty regulator table leaves the result True with nothing written
                            ' after the heading.
                            If .RecordCount > 0 Then

                                Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF

                                    '@id_antigo
                                    id = IIf(IsDBNull(.Fields("IDEQREGULADOR").Value), 0, .Fields("IDEQREGULADOR").Value)

                                    ' Only positive ids reach the MySQL lookup.
                                    If id > 0 Then

                                        ' Looks up the regulator equipment table with an unquoted
                                        ' number, for example `id_antigo` = 77.
                                        If Not Clas_Main.VerificaRegistroTabela("`id`", Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Regulador,
                                                             "`id_antigo` = " & id) Then

                                            ' One missing id is enough to make the whole check
                                            ' fail.
                                            Valida_Eq_Regulador = False

                                            mensagem_erro = mensagem_erro & IIf(mensagem_erro.Trim <> "", ", ", "") & id

                                        End If

                                    End If

                                    .MoveNext()
                                    ' Called after MoveNext on every pass, so the step count
                                    ' equals RecordCount.
                                    Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                            End If

                            .Close()

                        End If
                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Valida_Eq_Regulador = False
                End If

            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Valida_Eq_Regulador = False
            End If

            If Not Valida_Eq_Regulador Then
                ' Written once after the loop, not once per missing id.
                Seta_Avisos(txt_avisos, "Equipamento Regulador não mapeadas:" & vbNewLine & "(" & mensagem_erro & ")")
            End If

        Catch ex As Exception
            If Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_Oracle.Adodb_Connection_Oracle.Errors(Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
            ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sql)
            End If

            ' Returned after Finally has cleared RS and disconnected.
            Valida_Eq_Regulador = False

        Finally

            RS = Nothing
            Clas_Oracle.Disconnect_Oracle()

        End Try

    End Function


    ''' <summary>
    ''' Valida IREGULADOR do GIS
    ''' </summary>
    Public Function Valida_Un_Regulador(ByRef txt_avisos As TextBox,
                                ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        ' The key is IDIREGULADORA-IDREGIAO, for example '7-2', compared as a quoted string.
        Dim id As String = ""
        ' Entries are the unquoted composites, for example "7-2, 9-2".
        Dim mensagem_erro As String = ""

        Valida_Un_Regulador = True

        '###################################################################################

        Dim sql As String = "SELECT DISTINCT IDIREGULADORA, IDREGIAO, TIPO FROM E2.IREGULADORA ORDER BY IDIREGULADORA ASC, IDREGIAO ASC"
        ' Released in Finally, after Close has already run on the open path.
        Dim RS As New ADODB.Recordset

        Try

            ' The heading appears even when the connection or the query fails just after it.
            Seta_Avisos(txt_avisos, "Validando Instalação Regulador")

            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) = True Then

                ' The query reads three columns, but only the first two are used in the key.
                If Clas_Oracle.Query_Consult_Oracle(sql, RS, False, True) = True Then

                    With RS
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' The bar is set up only when the count is positive.
                            If .RecordCount > 0 Then

                                Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' DISTINCT also covers TIPO, so an IDIREGULADORA and IDREGIAO pair
                                ' with two TIPO values is visited twice.
                                Do While Not .EOF

                                    '@id_antigo
                                    id = IIf(IsDBNull(.Fields("IDIREGULADORA").Value), 0, .Fields("IDIREGULADORA").Value) & "-" & IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)

                                    ' A row of nulls becomes "0-0" and is still looked up.
                                    If Not id.Trim = "" Then

                                        ' A pair visited twice is looked up twice. If it is
                                        ' unmapped, it appears twice in the list, as in "7-2,
                                        ' 7-2".
                                        If Not Clas_Main.VerificaRegistroTabela("`id`", Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Regulador,
                                                             "`id_antigo` = '" & Clas_Main.Set_String_MySql(id, False) & "'") Then

                                            ' The check continues after this, so every unmapped
                                            ' pair is collected.
                                            Valida_Un_Regulador = False

                                            ' The same comma rule applies, so a single failure
                                            ' shows as "(7-2)".
                                            mensagem_erro = mensagem_erro & IIf(mensagem_erro.Trim <> "", ", ", "") & id

                                        End If

                                    End If

                                    .MoveNext()
                                    Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                            End If

                            .Close()

                        End If
                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Valida_Un_Regulador = False
                End If

            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Valida_Un_Regulador = False
            End If

            If Not Valida_Un_Regulador Then
                ' Follows "Não foi possível conectar." or "Não foi possível consultar." with "()"
                ' when nothing was checked.
                Seta_Avisos(txt_avisos, "Instalação Regulador não mapeadas:" & vbNewLine & "(" & mensagem_erro & ")")
            End If

        Catch ex As Exception
            If Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then
                ' Prefers the most recent Oracle provider error over the MySQL one.
                Seta_Avisos(txt_avisos, "Erro: " & Clas_Oracle.Adodb_Connection_Oracle.Errors(Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
            ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
            Else
                ' The .NET exception text is the last fallback.
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sql)
            End If

            Valida_Un_Regulador = False

        Finally

            RS = Nothing
            ' Runs on every exit, so no Oracle connection stays open after this check.
            Clas_Oracle.Disconnect_Oracle()

        End Try

    End Function


End Module
