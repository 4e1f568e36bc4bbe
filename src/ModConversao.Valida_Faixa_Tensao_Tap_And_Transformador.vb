' Checks that reference codes read from the Oracle schema E2 already have matching rows in the
' Falcon-side tables, for voltage bands, transformer losses, tap types, tap levels and transformer
' equipment. Each of the five public functions takes the same path. It connects to Oracle and
' reads the distinct source keys in ascending order. It tests each positive key with
' VerificaRegistroTabela against the table named by Integracao.BD_Falcon plus a table constant,
' and it collects the keys that are not found. Progress goes to the shared status-bar controls and
' messages go to txt_avisos through Seta_Avisos. Each function opens its own connection and closes
' it in its Finally block, so the functions can be called one after another in any order.
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModConversao

    ''' <summary>
    ''' Returns True only when every distinct positive IDFAIXA in E2.FAIXA_TENSAO is found as `id`
    ''' in the target voltage-band table. It returns False when any id is unmapped, when connecting
    ''' or querying fails, or when an exception is raised.
    ''' </summary>
    Public Function Valida_Faixa_Tensao(ByRef txt_avisos As TextBox, _
                                        ByRef Barra_Progresso As ToolStripProgressBar, _
                                        ByRef Percentural As ToolStripStatusLabel, _
                                        ByRef Informativo As ToolStripStatusLabel) As Boolean
        ' Holds the current source id. A null field is stored as 0, which the later > 0 test
        ' skips.
        Dim Cod_Faixa_Tensao As Double = 0
        ' Comma-separated list of the ids that were not found, built in query order and used only
        ' for the final warning.
        Dim Lista_IdFaixa_Faltando As String = ""
        ' Starts True and is only ever set to False, so one unmapped id, or a failed connection or
        ' query, makes the whole check fail.
        Dim Resultado As Boolean = True
        ' DISTINCT makes each id get tested once even if it repeats in the source, and the
        ' ascending order makes the warning list come out sorted.
        Dim Sql As String = "SELECT DISTINCT IDFAIXA FROM E2.FAIXA_TENSAO ORDER BY IDFAIXA ASC"
        Dim Tabela_Log_Connection As New ADODB.Recordset

        Try
            Seta_Avisos(txt_avisos, "Validando Faixa de Tensão")
            ' If the connection fails, the query is skipped and the "could not connect" branch
            ' runs, but Disconnect_Oracle is still called in Finally.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) = True Then
                ' Query_Consult_Oracle fills the recordset passed to it, and a False return is
                ' reported as a query failure.
                If Query_Consult_Oracle(Sql, Tabela_Log_Connection, False, True) Then
                    With Tabela_Log_Connection
                        ' If the recordset is not open, no row is checked, nothing is closed here,
                        ' and Resultado stays True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                ' The progress bar first receives the total row count and is then
                                ' called with 1 after each row, so it advances once per record,
                                ' skipped ids included.
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                While .EOF = False
                                    ' Both IIf branches are evaluated, and the IsDBNull test maps
                                    ' a null IDFAIXA to 0 before the value is stored in the
                                    ' Double.
                                    Cod_Faixa_Tensao = IIf(IsDBNull(.Fields("IDFAIXA").Value), 0, .Fields("IDFAIXA").Value)
                                    ' Zero, negative and null ids are never looked up and never
                                    ' reported as missing.
                                    If Cod_Faixa_Tensao > 0 Then
                                        ' The table name is the Falcon database name and the table
                                        ' constant joined by a dot. The id is concatenated into
                                        ' the condition text, so id 12 gives `id` = 12. A False
                                        ' result counts the id as unmapped.
                                        If VerificaRegistroTabela("`id`", _
                                                                  Integracao.BD_Falcon & "." & CO_Table_Faixa_Tensao, _
                                                                  "`id` = " & Cod_Faixa_Tensao) = False Then
                                            Resultado = False
                                            ' Example: if ids 3 and 7 are missing, the first
                                            ' append adds "3" with no separator because the list
                                            ' is still blank, and the second adds ", 7", giving
                                            ' "3, 7".
                                            Lista_IdFaixa_Faltando &= IIf(Lista_IdFaixa_Faltando.Trim <> "", ", ", "") & Cod_Faixa_Tensao
                                        End If
                                    End If
                                    ' MoveNext runs on every pass, including skipped ids, which
                                    ' lets the loop reach EOF.
                                    .MoveNext()
                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While
                            End If
                            ' Close runs only when the recordset was open; the object reference
                            ' itself is dropped in Finally.
                            .Close()
                        End If
                    End With
                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Resultado = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Resultado = False
            End If

            ' All unmapped ids appear in one message, for example "(3, 7)". The message is also
            ' shown after a connect or query failure, when the list is still empty.
            If Resultado = False Then Seta_Avisos(txt_avisos, "Faixa de Tensão não mapeadas:" & vbNewLine & "(" & Lista_IdFaixa_Faltando & ")")
            Valida_Faixa_Tensao = Resultado
            ' Exit Function inside Try still runs the Finally block, so the Oracle connection is
            ' also closed on a normal return.
            Exit Function

        Catch ex As Exception
            ' The most recent provider error is preferred: first the last error on the Oracle
            ' connection, then the last error on the other ADODB connection, and only then the
            ' .NET exception text. Each message carries the function's SQL text.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & _
                                        Environment.NewLine & "SQL: " & Sql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & _
                                        Environment.NewLine & "SQL: " & Sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & _
                                        Environment.NewLine & "SQL: " & Sql)
            End If
            ' Any exception makes the check fail, even if no unmapped id had been found before it.
            Valida_Faixa_Tensao = False

        Finally
            ' Runs on every exit path: the recordset reference is released and Disconnect_Oracle
            ' is called even when connecting failed.
            Tabela_Log_Connection = Nothing
            Call Disconnect_Oracle()

        End Try

    End Function

    ''' <summary>
    ''' Checks every distinct combination of IDFAIXA, POTENCIA and QTDE_FASES from E2.PERDAS_TRAFO
    ''' against the target losses table, after the power is first translated through a conversion
    ''' lookup.
    ''' </summary>
    Public Function Valida_Perdas_Trafo(ByRef txt_avisos As TextBox, _
                                         ByRef Barra_Progresso As ToolStripProgressBar, _
                                         ByRef Percentural As ToolStripStatusLabel, _
                                         ByRef Informativo As ToolStripStatusLabel) As Boolean
        Dim Idfaixa As Double = 0
        Dim Potencia As Double = 0
        Dim Num_Fases As Integer = 0
        ' Holds the value returned by the conversion lookup for the source power. This value, not
        ' the raw power, is the one matched and reported.
        Dim Tipo_Potencia_Aparente As Double = 0
        Dim Lista_IdFaixa_Faltando As String = ""
        Dim Resultado As Boolean = True
        ' DISTINCT covers all three columns, so the same band can appear several times with
        ' different powers or phase counts.
        Dim Sql As String = "SELECT DISTINCT IDFAIXA, POTENCIA, QTDE_FASES FROM E2.PERDAS_TRAFO ORDER BY IDFAIXA ASC, POTENCIA ASC, QTDE_FASES ASC"
        Dim Tabela_Log_Connection As New ADODB.Recordset

        Try
            Seta_Avisos(txt_avisos, "Validando Perdas Trafo")
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) = True Then
                If Query_Consult_Oracle(Sql, Tabela_Log_Connection, False, True) Then
                    With Tabela_Log_Connection
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                While .EOF = False
                                    Idfaixa = IIf(IsDBNull(.Fields("IDFAIXA").Value), 0, .Fields("IDFAIXA").Value)
                                    Potencia = IIf(IsDBNull(.Fields("POTENCIA").Value), 0, .Fields("POTENCIA").Value)
                                    ' A null phase count becomes 0 and is still used in the
                                    ' lookup, because only the band id is tested for > 0.
                                    Num_Fases = IIf(IsDBNull(.Fields("QTDE_FASES").Value), 0, .Fields("QTDE_FASES").Value)
                                    ' The conversion runs for every row, before the band-id test,
                                    ' with the key "potencia_perdas_trafo" and 0 as the third
                                    ' argument. Its result goes directly into the condition text.
                                    Tipo_Potencia_Aparente = Get_Sub_Tabelas_Conversao("potencia_perdas_trafo", Potencia, 0)
                                    ' Only the band id decides whether the row is looked up; a
                                    ' zero power or phase count does not skip the row.
                                    If Idfaixa > 0 Then
                                        ' All three values must match the same target row. For
                                        ' example, band 2, type 5 and 3 phases give
                                        ' `id_faixa_tensao` = 2 AND `id_tipo_potencia_aparente` =
                                        ' 5 AND `qt_fases` = 3.
                                        If VerificaRegistroTabela("`id`", _
                                                                  Integracao.BD_Falcon & "." & CO_Table_Perdas_Trafo, _
                                                                  "`id_faixa_tensao` = " & Idfaixa & " AND `id_tipo_potencia_aparente` = " & Tipo_Potencia_Aparente & " AND `qt_fases` = " & Num_Fases) = False Then
                                            Resultado = False
                                            ' Each entry is written as band - type - phases, so
                                            ' the example above is listed as "2 - 5 - 3", with
                                            ' entries separated by ", ".
                                            Lista_IdFaixa_Faltando &= IIf(Lista_IdFaixa_Faltando.Trim <> "", ", ", "") & Idfaixa & " - " & Tipo_Potencia_Aparente & " - " & Num_Fases
                                        End If
                                    End If
                                    .MoveNext()
                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While
                            End If
                            .Close()
                        End If
                    End With
                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Resultado = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Resultado = False
            End If

            If Resultado = False Then Seta_Avisos(txt_avisos, "Perdas Trafo não mapeadas:" & vbNewLine & "(" & Lista_IdFaixa_Faltando & ")")
            Valida_Perdas_Trafo = Resultado
            Exit Function

        Catch ex As Exception
            ' Same error preference as the voltage-band check: the Oracle provider error first,
            ' then the other connection's error, then the exception message.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & _
                                        Environment.NewLine & "SQL: " & Sql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & _
                                        Environment.NewLine & "SQL: " & Sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & _
                                        Environment.NewLine & "SQL: " & Sql)
            End If
            Valida_Perdas_Trafo = False

        Finally
            Tabela_Log_Connection = Nothing
            ' Called on every exit path, so the next validation can open its own Oracle
            ' connection.
            Call Disconnect_Oracle()

        End Try

    End Function

    ''' <summary>
    ''' Follows the same flow as Valida_Faixa_Tensao for tap types: each distinct positive IDTAP
    ''' from E2.TAPS must exist as `id` in the tap-type table.
    ''' </summary>
    Public Function Valida_Tipo_Tap(ByRef txt_avisos As TextBox, _
                                    ByRef Barra_Progresso As ToolStripProgressBar, _
                                    ByRef Percentural As ToolStripStatusLabel, _
                                    ByRef Informativo As ToolStripStatusLabel) As Boolean
        Dim Cod_Tap As Double = 0
        Dim Lista_IdTap_Faltando As String = ""
        Dim Resultado As Boolean = True
        Dim Sql As String = "SELECT DISTINCT IDTAP FROM E2.TAPS ORDER BY IDTAP ASC"
        Dim Tabela_Log_Connection As New ADODB.Recordset

        Try
            Seta_Avisos(txt_avisos, "Validando Tipo Taps")
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) = True Then
                If Query_Consult_Oracle(Sql, Tabela_Log_Connection, False, True) Then
                    With Tabela_Log_Connection
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                While .EOF = False
                                    ' A null IDTAP becomes 0 and is then skipped by the test
                                    ' below.
                                    Cod_Tap = IIf(IsDBNull(.Fields("IDTAP").Value), 0, .Fields("IDTAP").Value)
                                    If Cod_Tap > 0 Then
                                        ' Matches against the target's own `id`, so the Oracle tap
                                        ' id and the target id must be the same number.
                                        If VerificaRegistroTabela("`id`", _
                                                                  Integracao.BD_Falcon & "." & CO_Table_Tipo_Tap, _
                                                                  "`id` = " & Cod_Tap) = False Then
                                            Resultado = False
                                            ' Collects unmapped tap ids in ascending order,
                                            ' comma-separated, for example "1, 4".
                                            Lista_IdTap_Faltando &= IIf(Lista_IdTap_Faltando.Trim <> "", ", ", "") & Cod_Tap
                                        End If
                                    End If
                                    .MoveNext()
                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While
                            End If
                            .Close()
                        End If
                    End With
                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Resultado = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Resultado = False
            End If

            ' Shown for any failure. After a connect or query error the list inside the
            ' parentheses is empty.
            If Resultado = False Then Seta_Avisos(txt_avisos, "Tipo Taps não mapeadas:" & vbNewLine & "(" & Lista_IdTap_Faltando & ")")
            Valida_Tipo_Tap = Resultado
            Exit Function

        Catch ex As Exception
            ' Reports the newest provider error and falls back to the exception message, always
            ' adding the SQL that was used.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & _
                                        Environment.NewLine & "SQL: " & Sql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & _
                                        Environment.NewLine & "SQL: " & Sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & _
                                        Environment.NewLine & "SQL: " & Sql)
            End If
            Valida_Tipo_Tap = False

        Finally
            Tabela_Log_Connection = Nothing
            ' Disconnects even after an exception or an early Exit Function.
            Call Disconnect_Oracle()

        End Try

    End Function

    ''' <summary>
    ''' Checks each distinct pair of IDTAP and IDNIVEL. A level counts as mapped only when the
    ''' target row with that level id also belongs to that tap type.
    ''' </summary>
    Public Function Valida_Tipo_Tap_Nivel(ByRef txt_avisos As TextBox, _
                                          ByRef Barra_Progresso As ToolStripProgressBar, _
                                          ByRef Percentural As ToolStripStatusLabel, _
                                          ByRef Informativo As ToolStripStatusLabel) As Boolean
        Dim Cod_Tap As Double = 0
        Dim Nivel As Double = 0
        Dim Lista_IdTap_Faltando As String = ""
        Dim Resultado As Boolean = True
        Dim Sql As String = "SELECT DISTINCT IDTAP, IDNIVEL FROM E2.TAPS_NIVEL ORDER BY IDTAP ASC, IDNIVEL ASC"
        Dim Tabela_Log_Connection As New ADODB.Recordset

        Try
            Seta_Avisos(txt_avisos, "Validando Tipo Tap Nível")
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) = True Then
                If Query_Consult_Oracle(Sql, Tabela_Log_Connection, False, True) Then
                    With Tabela_Log_Connection
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                While .EOF = False
                                    Cod_Tap = IIf(IsDBNull(.Fields("IDTAP").Value), 0, .Fields("IDTAP").Value)
                                    Nivel = IIf(IsDBNull(.Fields("IDNIVEL").Value), 0, .Fields("IDNIVEL").Value)
                                    ' Both ids must be positive, so a pair with either id null or
                                    ' 0 is skipped. And evaluates both sides, which only compares
                                    ' two already-read numbers here.
                                    If Cod_Tap > 0 And Nivel > 0 Then
                                        ' The level id is matched against `id` and the tap id
                                        ' against `id_tipo_tap`, so the same level id under a
                                        ' different tap type does not count as mapped.
                                        If VerificaRegistroTabela("`id`", _
                                                                  Integracao.BD_Falcon & "." & CO_Table_Tipo_Tap_Nivel, _
                                                                  "`id` = " & Nivel & " AND `id_tipo_tap` = " & Cod_Tap) = False Then
                                            Resultado = False
                                            ' Entries are written level first and tap second, the
                                            ' reverse of the query's column order, so tap 4 with
                                            ' level 2 is listed as "2 - 4".
                                            Lista_IdTap_Faltando &= IIf(Lista_IdTap_Faltando.Trim <> "", ", ", "") & Nivel & " - " & Cod_Tap
                                        End If
                                    End If
                                    .MoveNext()
                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While
                            End If
                            .Close()
                        End If
                    End With
                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Resultado = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Resultado = False
            End If

            ' One message lists all unmapped level and tap pairs, for example "(2 - 4, 3 - 4)".
            If Resultado = False Then Seta_Avisos(txt_avisos, "Tipo Tap Nível não mapeadas:" & vbNewLine & "(" & Lista_IdTap_Faltando & ")")
            Valida_Tipo_Tap_Nivel = Resultado
            Exit Function

        Catch ex As Exception
            ' Same error reporting as the other checks: the provider's last error is preferred
            ' over the exception text.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & _
                                        Environment.NewLine & "SQL: " & Sql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & _
                                        Environment.NewLine & "SQL: " & Sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & _
                                        Environment.NewLine & "SQL: " & Sql)
            End If
            Valida_Tipo_Tap_Nivel = False

        Finally
            Tabela_Log_Connection = Nothing
            ' Runs whether the function returned normally, failed a step, or threw.
            Call Disconnect_Oracle()

        End Try

    End Function

    ''' <summary>
    ''' Checks that every distinct positive IDEQTRANSFORMADOR from E2.EQ_TRANSFORMADOR already has a
    ''' row in the target transformer table.
    ''' </summary>
    Public Function Valida_Eq_Transformador(ByRef txt_avisos As TextBox, _
                                            ByRef Barra_Progresso As ToolStripProgressBar, _
                                            ByRef Percentural As ToolStripStatusLabel, _
                                            ByRef Informativo As ToolStripStatusLabel) As Boolean
        Dim Cod_Eq_Transformador As Double = 0
        Dim Lista_IdEqTransformador_Faltando As String = ""
        Dim Resultado As Boolean = True
        Dim Sql As String = "SELECT DISTINCT IDEQTRANSFORMADOR FROM E2.EQ_TRANSFORMADOR ORDER BY IDEQTRANSFORMADOR ASC"
        Dim Tabela_Log_Connection As New ADODB.Recordset

        Try
            Seta_Avisos(txt_avisos, "Validando Equipamento Transformador")
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) = True Then
                If Query_Consult_Oracle(Sql, Tabela_Log_Connection, False, True) Then
                    With Tabela_Log_Connection
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                While .EOF = False
                                    Cod_Eq_Transformador = IIf(IsDBNull(.Fields("IDEQTRANSFORMADOR").Value), 0, .Fields("IDEQTRANSFORMADOR").Value)
                                    If Cod_Eq_Transformador > 0 Then
                                        ' Unlike the other checks, the Oracle id is matched
                                        ' against `id_antigo`, not `id`, so the target's own key
                                        ' may differ and only the stored source id links the two.
                                        If VerificaRegistroTabela("`id`", _
                                                                  Integracao.BD_Falcon & "." & CO_Table_Eq_Transformador, _
                                                                  "`id_antigo` = " & Cod_Eq_Transformador) = False Then
                                            Resultado = False
                                            ' The list holds the Oracle ids that have no
                                            ' `id_antigo` match, not target ids.
                                            Lista_IdEqTransformador_Faltando &= IIf(Lista_IdEqTransformador_Faltando.Trim <> "", ", ", "") & Cod_Eq_Transformador
                                        End If
                                    End If
                                    .MoveNext()
                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While
                            End If
                            .Close()
                        End If
                    End With
                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Resultado = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Resultado = False
            End If

            ' Shows the unmapped Oracle transformer ids, for example "(10, 25)", or an empty list
            ' after a connect or query failure.
            If Resultado = False Then Seta_Avisos(txt_avisos, "Equipamento Transformador não mapeadas:" & vbNewLine & "(" & Lista_IdEqTransformador_Faltando & ")")
            Valida_Eq_Transformador = Resultado
            Exit Function

        Catch ex As Exception
            ' Prefers the Oracle provider's last error, then the other connection's last error,
            ' then the exception message, and appends the SQL text.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & _
                                        Environment.NewLine & "SQL: " & Sql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & _
                                        Environment.NewLine & "SQL: " & Sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & _
                                        Environment.NewLine & "SQL: " & Sql)
            End If
            ' Any exception returns False, whatever rows were checked before it.
            Valida_Eq_Transformador = False

        Finally
            Tabela_Log_Connection = Nothing
            ' Releases the recordset reference and closes the Oracle connection on every exit
            ' path.
            Call Disconnect_Oracle()

        End Try

    End Function

End Module
