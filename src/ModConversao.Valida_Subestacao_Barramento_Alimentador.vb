' Checks that each key read from five Oracle source tables in schema E2 already has a matching
' row, by its id_antigo columns, in the corresponding MySQL table of the Integracao.BD_Falcon
' database. Each public function follows the same path: post a status line, open the shared Oracle
' connection, load one SELECT into an ADODB recordset, size the progress bar from the record
' count, look up each usable key with VerificaRegistroTabela, and collect the keys that have no
' match into a comma-separated list for txt_avisos. Each function opens the Oracle connection
' itself and calls Disconnect_Oracle in its Finally block, so none depends on another having run
' first. A function returns True when the connection and query succeeded and no looked-up key was
' missing.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL

Partial Public Module ModConversao

#Region "Ponto Notável (Alta)"
    ''' <summary>
    ''' Returns True when every positive IDPONTOSC has a row whose id_antigo equals it. Otherwise it
    ''' returns False after writing the unmatched IDs to txt_avisos. Exceptions are reported with
    ''' the SQL text and also yield False.
    ''' </summary>
    Public Function Valida_Ponto_Notavel(ByRef txt_avisos As TextBox,
                                         ByRef Barra_Progresso As ToolStripProgressBar,
                                         ByRef Percentural As ToolStripStatusLabel,
                                         ByRef Informativo As ToolStripStatusLabel) As Boolean


        ' A NULL column becomes 0, so the test below skips it rather than looking up a key that
        ' does not exist.
        Dim ID_PN_AT As Double = 0
        ' Unmatched keys build up here in query order. For example, missing 5 and then 9 gives "5,
        ' 9".
        Dim NaoCadastrado As String = ""
        ' Only ever set to False, never back to True. The loop keeps going after the first miss,
        ' so the message lists every missing key rather than just the first.
        Dim Sucesso = True

        Dim sSql As String
        ' DISTINCT means a key repeated in the source is looked up and listed only once. The ORDER
        ' BY makes the unmatched list ascending.
        sSql = "SELECT DISTINCT IDPONTOSC" &
               " FROM E2.PONTOSC" &
               " ORDER BY IDPONTOSC ASC"
        ' Filled by Query_Consult_Oracle and read only while its State is open.
        Dim RecOracle As New ADODB.Recordset

        Try
            Seta_Avisos(txt_avisos, "Validando Ponto Notável")

            ' CONECTA AO ORACLE
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                ' CONSULTA AS TABELAS
                If Query_Consult_Oracle(sSql, RecOracle, False, True) Then

                    ' If the recordset did not open, no key is checked and Sucesso stays True.
                    With RecOracle
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' An empty result skips the loop, so the function returns True with no
                            ' list.
                            If .RecordCount > 0 Then

                                ' This first call passes 0 and the total record count. The call
                                ' inside the loop passes 1 and 0 once per record.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' EOF only becomes true through the MoveNext at the end of each
                                ' pass. Removing or skipping that call would loop forever on the
                                ' same row.
                                Do While Not .EOF

                                    ' VARIAVEIS ORIGEM
                                    ID_PN_AT = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)


                                    ' Keys of 0 or below, including NULLs mapped to 0, are neither
                                    ' checked nor reported.
                                    If ID_PN_AT > 0 Then
                                        ' The numeric key is concatenated directly into the WHERE
                                        ' clause. For example, 42 gives "`id_antigo` = 42",
                                        ' checked against the table named by
                                        ' CO_Table_Ponto_Notavel.
                                        If Not VerificaRegistroTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel, "`id_antigo` = " & ID_PN_AT) Then
                                            Sucesso = False
                                            ' The ", " separator is added only once the list is
                                            ' non-empty, so the first entry has no leading comma.
                                            NaoCadastrado = NaoCadastrado & IIf(NaoCadastrado.Trim() <> "", ", ", "") & ID_PN_AT
                                        End If
                                    End If

                                    ' PASSA REGISTRO
                                    .MoveNext()

                                    ' BARRA DE PROGRESSO
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop
                            End If

                            ' FECHA A TABELA
                            .Close()

                        End If
                    End With

                Else
                    ' This path also reaches the summary below. The message then shows empty
                    ' parentheses "()", because no key was collected.
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Sucesso = False
                End If
            Else
                ' A failed connection likewise produces the "não mapeadas" message with an empty
                ' list.
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Sucesso = False
            End If

            ' One message holds the whole list, built only after the loop has finished.
            If Not Sucesso Then
                Seta_Avisos(txt_avisos, "Ponto Notável não mapeadas:" & vbNewLine & "(" & NaoCadastrado & ")")
            End If

            ' Disconnect_Oracle in Finally runs on this return and on the one in Catch, so the
            ' connection opened above is closed on every exit.
            Return Sucesso

        Catch ex As Exception

            ' MENSAGEM DE ERRO
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                ' The Oracle connection's error collection is checked first, then that of
                ' Adodb_Connection. Only the last error in the collection is shown, together with
                ' the SQL that was running.
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sSql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sSql)
            Else
                ' Used when neither ADODB connection recorded an error, for example a failure in
                ' .NET code such as a type conversion.
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sSql)
            End If

            ' Any exception ends the scan at once, so keys after the failing row are never
            ' checked.
            Return False
        Finally

            ' LIMPA RECORDSET
            RecOracle = Nothing

            'DESCONECTA DO ORACLE
            Disconnect_Oracle()
        End Try

    End Function
#End Region

#Region "Valida Subestação"
    ''' <summary>
    ''' Same flow as Valida_Ponto_Notavel, but the substation key is text. Keys must be non-blank,
    ''' and their rows are matched as quoted strings.
    ''' </summary>
    Public Function Valida_Subestacao(ByRef txt_avisos As TextBox,
                                      ByRef Barra_Progresso As ToolStripProgressBar,
                                      ByRef Percentural As ToolStripStatusLabel,
                                      ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' A NULL IDSUBESTACAO becomes "", which the blank test below rejects.
        Dim ID_SU_AT As String = String.Empty
        Dim NaoCadastrado As String = ""
        Dim Sucesso = True

        Dim sSql As String
        ' There is no DISTINCT here, and rows are ordered by GID. A code repeated in the source is
        ' therefore looked up repeatedly, and if unmatched it is listed once per occurrence.
        sSql = "SELECT IDSUBESTACAO" &
               " FROM E2.SUBESTACOES" &
               " ORDER BY GID ASC"
        Dim RecOracle As New ADODB.Recordset

        Try
            Seta_Avisos(txt_avisos, "Validando Subestação")

            ' CONECTA AO ORACLE
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                ' CONSULTA AS TABELAS
                If Query_Consult_Oracle(sSql, RecOracle, False, True) Then

                    With RecOracle
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' An empty table leaves Sucesso True.
                            If .RecordCount > 0 Then

                                ' This call sets the progress total to the row count, duplicates
                                ' included.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF

                                    ' VARIAVEIS ORIGEM
                                    ID_SU_AT = IIf(IsDBNull(.Fields("IDSUBESTACAO").Value), "", .Fields("IDSUBESTACAO").Value)


                                    ' Trim is used only for this test, so a value of spaces alone
                                    ' is skipped. A value with surrounding spaces is looked up and
                                    ' listed untrimmed.
                                    If ID_SU_AT.Trim() <> "" Then
                                        ' The code goes through Set_String_MySql and is then
                                        ' wrapped in single quotes. For example, SE01 gives
                                        ' "`id_antigo` = 'SE01'".
                                        If Not VerificaRegistroTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Subestacao, "`id_antigo` = '" & Set_String_MySql(ID_SU_AT, False) & "'") Then
                                            Sucesso = False
                                            ' The list grows by one entry per unmatched row, in
                                            ' GID order.
                                            NaoCadastrado = NaoCadastrado & IIf(NaoCadastrado.Trim() <> "", ", ", "") & ID_SU_AT
                                        End If
                                    End If

                                    ' PASSA REGISTRO
                                    .MoveNext()

                                    ' BARRA DE PROGRESSO
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop
                            End If

                            ' FECHA A TABELA
                            .Close()

                        End If
                    End With

                Else
                    ' The summary after the If still runs, showing an empty list.
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Sucesso = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Sucesso = False
            End If

            If Not Sucesso Then
                ' For example, it prints "(SE01, SE07)" on a new line after the heading.
                Seta_Avisos(txt_avisos, "Subestação não mapeadas:" & vbNewLine & "(" & NaoCadastrado & ")")
            End If

            Return Sucesso

        Catch ex As Exception

            ' MENSAGEM DE ERRO
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sSql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                ' This reached when the Oracle connection has no recorded errors but
                ' Adodb_Connection does.
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sSql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sSql)
            End If

            ' The Finally block still disconnects from Oracle before False reaches the caller.
            Return False
        Finally

            ' LIMPA RECORDSET
            RecOracle = Nothing

            'DESCONECTA DO ORACLE
            Disconnect_Oracle()
        End Try

    End Function
#End Region

#Region "Valida Barramento Subestação"
    ''' <summary>
    ''' Validates busbars by the pair (busbar number, substation code). A busbar counts as mapped
    ''' only when both parts match one row in the busbar table.
    ''' </summary>
    Public Function Valida_Barramento(ByRef txt_avisos As TextBox,
                                      ByRef Barra_Progresso As ToolStripProgressBar,
                                      ByRef Percentural As ToolStripStatusLabel,
                                      ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' A NULL busbar number becomes 0 and fails the > 0 part of the test below.
        Dim ID_BAR_AT As Double = 0
        ' A NULL substation code becomes "" and fails the blank part of the same test.
        Dim ID_SUB_AT As String = String.Empty
        Dim NaoCadastrado As String = ""
        Dim Sucesso = True

        Dim sSql As String
        ' Sorting by substation first groups the unmatched entries by substation in the message.
        sSql = "SELECT IDBARRAMENTO, IDSUBESTACAO" &
               " FROM E2.BARRAMENTOS" &
               " ORDER BY IDSUBESTACAO ASC, IDBARRAMENTO ASC"
        Dim RecOracle As New ADODB.Recordset

        Try
            Seta_Avisos(txt_avisos, "Validando Barramento Subestação")

            ' CONECTA AO ORACLE
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                ' CONSULTA AS TABELAS
                If Query_Consult_Oracle(sSql, RecOracle, False, True) Then

                    With RecOracle
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF

                                    ' VARIAVEIS ORIGEM
                                    ID_BAR_AT = IIf(IsDBNull(.Fields("IDBARRAMENTO").Value), 0, .Fields("IDBARRAMENTO").Value)
                                    ' Both columns are read before the test, so a row can be
                                    ' skipped for either part being empty.
                                    ID_SUB_AT = IIf(IsDBNull(.Fields("IDSUBESTACAO").Value), "", .Fields("IDSUBESTACAO").Value)


                                    ' A row is checked only if both parts are usable. Otherwise it
                                    ' is neither looked up nor reported.
                                    If ID_BAR_AT > 0 And ID_SUB_AT.Trim() <> "" Then
                                        ' For example, busbar 3 in SE01 gives "`id_antigo` = 3 AND
                                        ' `id_antigo_subestacao` = 'SE01'". A row with the right
                                        ' number under another substation does not count.
                                        If Not VerificaRegistroTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Barramento, "`id_antigo` = " & ID_BAR_AT & " AND `id_antigo_subestacao` = '" & Set_String_MySql(ID_SUB_AT, False) & "'") Then
                                            Sucesso = False
                                            ' Each entry reads "number - code", e.g. "3 - SE01".
                                            NaoCadastrado = NaoCadastrado & IIf(NaoCadastrado.Trim() <> "", ", ", "") & ID_BAR_AT & " - " & ID_SUB_AT
                                        End If
                                    End If

                                    ' PASSA REGISTRO
                                    .MoveNext()

                                    ' BARRA DE PROGRESSO
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop
                            End If

                            ' FECHA A TABELA
                            .Close()

                        End If
                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Sucesso = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Sucesso = False
            End If

            If Not Sucesso Then
                ' The list can be long, since each unmatched pair adds an entry.
                Seta_Avisos(txt_avisos, "Barramento Subestação não mapeadas:" & vbNewLine & "(" & NaoCadastrado & ")")
            End If

            Return Sucesso

        Catch ex As Exception

            ' MENSAGEM DE ERRO
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sSql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sSql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sSql)
            End If

            ' Any exception aborts the remaining rows.
            Return False
        Finally

            ' LIMPA RECORDSET
            RecOracle = Nothing

            'DESCONECTA DO ORACLE
            Disconnect_Oracle()
        End Try

    End Function
#End Region

#Region "Valida Alimentador Subestação"
    ''' <summary>
    ''' Validates feeders by the triple (feeder, busbar, substation). All three parts must match the
    ''' same row in the feeder table.
    ''' </summary>
    Public Function Valida_Alimentador(ByRef txt_avisos As TextBox,
                                       ByRef Barra_Progresso As ToolStripProgressBar,
                                       ByRef Percentural As ToolStripStatusLabel,
                                       ByRef Informativo As ToolStripStatusLabel) As Boolean
        ' NULL feeder, busbar and substation values map to 0, 0 and "", and each of those fails
        ' its part of the test below.
        Dim ID_AL_AT As Double = 0
        Dim ID_BAR_AT As Double = 0
        Dim ID_SUB_AT As String = String.Empty
        Dim NaoCadastrado As String = ""
        Dim Sucesso = True

        Dim sSql As String
        ' The sort order makes the unmatched list grouped by substation, then by busbar.
        sSql = "SELECT IDALIMENTADOR, IDBARRAMENTO, IDSUBESTACAO" &
               " FROM E2.ALIMENTADORES" &
               " ORDER BY IDSUBESTACAO ASC, IDBARRAMENTO ASC, IDALIMENTADOR ASC"
        Dim RecOracle As New ADODB.Recordset

        Try
            Seta_Avisos(txt_avisos, "Validando Alimentador Subestação")

            ' CONECTA AO ORACLE
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                ' CONSULTA AS TABELAS
                If Query_Consult_Oracle(sSql, RecOracle, False, True) Then

                    With RecOracle
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                ' Each row advances the progress bar once, whether it was checked
                                ' or skipped.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF

                                    ' VARIAVEIS ORIGEM
                                    ID_AL_AT = IIf(IsDBNull(.Fields("IDALIMENTADOR").Value), 0, .Fields("IDALIMENTADOR").Value)
                                    ID_BAR_AT = IIf(IsDBNull(.Fields("IDBARRAMENTO").Value), 0, .Fields("IDBARRAMENTO").Value)
                                    ID_SUB_AT = IIf(IsDBNull(.Fields("IDSUBESTACAO").Value), "", .Fields("IDSUBESTACAO").Value)


                                    ' Rows missing any of the three parts are skipped silently.
                                    If ID_AL_AT > 0 And ID_BAR_AT > 0 And ID_SUB_AT.Trim() <> "" Then
                                        ' For example, feeder 12 on busbar 3 of SE01 gives
                                        ' "`id_antigo` = 12 AND `id_antigo_barramento` = 3 AND
                                        ' `id_antigo_subestacao` = 'SE01'".
                                        If Not VerificaRegistroTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Alimentador, "`id_antigo` = " & ID_AL_AT & " AND `id_antigo_barramento` = " & ID_BAR_AT & " AND `id_antigo_subestacao` = '" & Set_String_MySql(ID_SUB_AT, False) & "'") Then
                                            Sucesso = False
                                            ' Each entry reads "feeder - busbar - substation",
                                            ' e.g. "12 - 3 - SE01".
                                            NaoCadastrado = NaoCadastrado & IIf(NaoCadastrado.Trim() <> "", ", ", "") & ID_AL_AT & " - " & ID_BAR_AT & " - " & ID_SUB_AT
                                        End If
                                    End If

                                    ' PASSA REGISTRO
                                    .MoveNext()

                                    ' BARRA DE PROGRESSO
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop
                            End If

                            ' FECHA A TABELA
                            .Close()

                        End If
                    End With

                Else
                    ' A failed query still leads to the summary below, with "()".
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Sucesso = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Sucesso = False
            End If

            If Not Sucesso Then
                Seta_Avisos(txt_avisos, "Alimentador Subestação não mapeadas:" & vbNewLine & "(" & NaoCadastrado & ")")
            End If

            ' False here means at least one triple was missing, or the connection or query failed.
            Return Sucesso

        Catch ex As Exception

            ' MENSAGEM DE ERRO
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sSql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sSql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sSql)
            End If

            ' The Catch path returns False without the missing-list message, even if misses were
            ' already collected.
            Return False
        Finally

            ' LIMPA RECORDSET
            RecOracle = Nothing

            'DESCONECTA DO ORACLE
            Disconnect_Oracle()
        End Try

    End Function
#End Region

#Region "Equipamento Seccionador (Alta)"
    ''' <summary>
    ''' Same single-numeric-key check as Valida_Ponto_Notavel, applied to IDEQSECCIONADOR against
    ''' the table named by CO_Table_Eq_Seccionador.
    ''' </summary>
    Public Function Valida_Eq_Seccionador(ByRef txt_avisos As TextBox,
                                          ByRef Barra_Progresso As ToolStripProgressBar,
                                          ByRef Percentural As ToolStripStatusLabel,
                                          ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' A NULL becomes 0 and is skipped by the > 0 test.
        Dim ID_ES_AT As Double = 0
        Dim NaoCadastrado As String = ""
        Dim Sucesso = True

        Dim sSql As String
        ' DISTINCT keeps each key to one lookup and one list entry.
        sSql = "SELECT DISTINCT IDEQSECCIONADOR" &
               " FROM E2.EQ_SECCIONADOR" &
               " ORDER BY IDEQSECCIONADOR ASC"
        Dim RecOracle As New ADODB.Recordset

        Try
            Seta_Avisos(txt_avisos, "Validando Equipamento Seccionador")

            ' CONECTA AO ORACLE
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                ' CONSULTA AS TABELAS
                If Query_Consult_Oracle(sSql, RecOracle, False, True) Then

                    With RecOracle
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                ' This call sets the progress total to the number of distinct
                                ' keys.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF

                                    ' VARIAVEIS ORIGEM
                                    ID_ES_AT = IIf(IsDBNull(.Fields("IDEQSECCIONADOR").Value), 0, .Fields("IDEQSECCIONADOR").Value)


                                    ' Only positive keys are looked up.
                                    If ID_ES_AT > 0 Then
                                        ' For example, key 7 gives "`id_antigo` = 7".
                                        If Not VerificaRegistroTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador, "`id_antigo` = " & ID_ES_AT) Then
                                            Sucesso = False
                                            ' Each list entry is just the numeric key.
                                            NaoCadastrado = NaoCadastrado & IIf(NaoCadastrado.Trim() <> "", ", ", "") & ID_ES_AT
                                        End If
                                    End If

                                    ' PASSA REGISTRO
                                    .MoveNext()

                                    ' BARRA DE PROGRESSO
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop
                            End If

                            ' FECHA A TABELA
                            .Close()

                        End If
                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Sucesso = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Sucesso = False
            End If

            If Not Sucesso Then
                ' This message is printed for a connection or query failure as well, with an empty
                ' list in that case.
                Seta_Avisos(txt_avisos, "Equipamento Seccionador não mapeadas:" & vbNewLine & "(" & NaoCadastrado & ")")
            End If

            Return Sucesso

        Catch ex As Exception

            ' MENSAGEM DE ERRO
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sSql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sSql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sSql)
            End If

            ' The Finally block then releases the recordset reference and disconnects from Oracle.
            Return False
        Finally

            ' LIMPA RECORDSET
            RecOracle = Nothing

            'DESCONECTA DO ORACLE
            Disconnect_Oracle()
        End Try

    End Function
#End Region

End Module
