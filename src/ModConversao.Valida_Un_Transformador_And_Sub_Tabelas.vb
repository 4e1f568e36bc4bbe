' Checks that every distinct key read from the Oracle source has a matching row in a MySQL target
' table before conversion, and copies label columns from reference tables into a given table. The
' two Valida_ functions connect to Oracle and read distinct keys. They test each key with
' VerificaRegistroTabela, gather the unmatched keys into one comma-separated warning through
' Seta_Avisos, and return False when any key is missing. The Atualiza_Sub_Tabela_ subs each run
' one joined UPDATE over Adodb_Connection, which they neither open nor close, so the caller must
' have it open.
Imports ADODB
Imports Falcon_Dic
Imports Falcon_Sup

Partial Public Module ModConversao
    ''' -----------------------------------------------------------------------------------------------------
    ''' Verifica se há relação muitos para um para fazer o de/para com Instalação transformadora
    ''' -----------------------------------------------------------------------------------------------------
    Public Function Valida_Un_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox, _
                                            ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar, _
                                            ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel, _
                                            ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel) As Boolean

        'Instancia origem
        Dim pRiAT As ADODB.Recordset
        ' Composite key of the current row, in the form IDITRANSFOR-IDREGIAO, which is compared
        ' with the id_antigo column of the transformer table in BD_Falcon.
        Dim pValor As String = ""
        ' Collects every unmapped key, separated by ", ", so a single warning after the loop lists
        ' all of them.
        Dim pMsg As String = ""
        ' Starts True and is cleared only by a missing mapping, a failed connection or a failed
        ' query, so an empty source result leaves the function returning True.
        Dim pResultado As Boolean = True

        'SQL origem
        Dim pSql As String = "SELECT DISTINCT " & _
                             "IDITRANSFOR, " & _
                             "IDREGIAO " & _
                             "FROM " & Clas_Objetos.CO_ESQUEMA_BD & ".ITRANSFOR ORDER BY " & _
                             "IDITRANSFOR ASC"

        ' Created before Try so that Finally can release the reference on every path, including a
        ' failed connection.
        pRiAT = New ADODB.Recordset

        Try

            'Label Avisos
            Seta_Avisos(txt_avisos, "Validando Instalação Transformadora")

            'Conecta com a origem (Oracle)
            If Connect_Oracle(Clas_Oracle.Oracle_Driver, _
                              Clas_Oracle.Oracle_Tnsnames, _
                              Clas_Oracle.Oracle_User_Name, _
                              Clas_Oracle.Oracle_Password) Then

                'Consulta Oracle
                If Query_Consult_Oracle(pSql, _
                                        pRiAT, _
                                        False, _
                                        True) Then
                    ' The same recordset is read, closed and then dropped in Finally, so nothing
                    ' else in the module sees it after this call.
                    With pRiAT
                        ' Only an open recordset is read and closed. If the query call reported
                        ' success but left it closed, no key is checked and the result stays True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' A RecordCount of zero or less skips both the progress setup and the
                            ' loop, so the function returns True without checking any key.
                            If .RecordCount > 0 Then

                                'Progress_Bars
                                Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, CDbl(.RecordCount))

                                ' Walks every distinct pair in IDITRANSFOR order and never stops
                                ' early, so all missing keys are gathered in one pass.
                                While Not .EOF

                                    ' Each null part becomes 0 before joining, so IDITRANSFOR 123
                                    ' with IDREGIAO 4 gives "123-4", and the same transformer with
                                    ' a null region gives "123-0".
                                    pValor = IIf(IsDBNull(.Fields("IDITRANSFOR").Value), 0, .Fields("IDITRANSFOR").Value) & _
                                             "-" & _
                                             IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)

                                    ' A blank key is neither looked up nor reported.
                                    If pValor.Trim <> "" Then
                                        'testar para ver se existe no BD
                                        If Not VerificaRegistroTabela("`id`", _
                                        Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Transformador, _
                                            "`id_antigo` = '" & Set_String_MySql(pValor, False) & "'") Then
                                            ' One missing key is enough to fail the whole
                                            ' validation, but the loop carries on so the warning
                                            ' can name every missing key.
                                            pResultado = False

                                            ' The separator is added only once pMsg holds text, so
                                            ' keys 10-1 and then 11-2 build "10-1, 11-2" with no
                                            ' leading comma.
                                            pMsg = pMsg & IIf(pMsg.Trim <> "", ", ", "") & pValor
                                        End If
                                    End If

                                    ' Progress_Bars is called with 1 and 0 once per row after
                                    ' MoveNext, whether the row was blank, mapped or missing,
                                    ' after an initial call that passed the total row count.
                                    .MoveNext()
                                    'Progress_Bars
                                    Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While
                            End If
                            ' Closed only inside the open-state check. The recordset variable
                            ' itself is set to Nothing in Finally.
                            .Close()
                        End If
                    End With
                Else
                    ' A query failure is reported and counted as a validation failure, so the
                    ' return value alone does not tell it apart from unmapped keys.
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    pResultado = False
                End If
            Else
                ' A connection failure also returns False, and the query and lookups are never
                ' attempted.
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                pResultado = False
            End If

            ' Also reached after a failed connection or query. In that case pMsg is still empty
            ' and the warning shows empty parentheses after the heading.
            If Not pResultado Then
                Seta_Avisos(txt_avisos, "Instalação Transformadora não mapeadas:" & vbNewLine & _
                            "(" & pMsg & ")")
            End If

            'retorna
            Return pResultado

        Catch ex As Exception
            ' The Oracle connection's error collection is tried first, then the MySQL
            ' connection's, and only then the exception text. In each ADO case the last error in
            ' the collection is shown together with the source SQL.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " + Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description + System.Environment.NewLine + _
                            "SQL: " & pSql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " + Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description + System.Environment.NewLine + _
                            "SQL: " & pSql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " + ex.Message + System.Environment.NewLine + _
                            "SQL: " & pSql)
            End If

            ' Any exception ends in False after the warning, even if some keys had already been
            ' checked successfully.
            Return False

        Finally

            'Desconecta
            pRiAT = Nothing

            ' Runs on every exit path, including the Return statements inside Try and Catch, so
            ' each call leaves Oracle disconnected.
            Disconnect_Oracle()

        End Try

    End Function
    ''' -----------------------------------------------------------------------------------------------------
    ''' Verifica se há relação muitos para um para fazer o de/para com Tipo de Logradouro de Cep
    ''' -----------------------------------------------------------------------------------------------------
    Public Function Valida_Cv_TpLogra_U(ByRef txt_avisos As System.Windows.Forms.TextBox, _
                                            ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar, _
                                            ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel, _
                                            ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel) As Boolean

        'Instancia origem
        Dim pRiAT As ADODB.Recordset
        ' Holds one distinct street type. The query applies DISTINCT to TRIM(UPPER(TIPO)), so
        ' source values ' rua', 'Rua' and 'RUA' arrive as a single row 'RUA'.
        Dim pValor As String = ""
        ' Comma-separated list of street types that have no row in the mapping table, shown once
        ' after the loop.
        Dim pMsg As String = ""
        ' Cleared only by a missing mapping, a failed connection or a failed query. No rows at all
        ' leaves it True.
        Dim pResultado As Boolean = True

        'SQL origem
        Dim pSql As String = "SELECT DISTINCT " & _
                             "TRIM(UPPER(TIPO)) TIPO " & _
                             "FROM " & Clas_Objetos.CO_ESQUEMA_BD & ".RUAS ORDER BY " & _
                             "UPPER(TIPO) ASC"

        ' Created before Try so that Finally can drop the reference on every path.
        pRiAT = New ADODB.Recordset

        Try

            'Label Avisos
            Seta_Avisos(txt_avisos, "Validando Tipo Logradouro")

            'Conecta com a origem (Oracle)
            If Connect_Oracle(Clas_Oracle.Oracle_Driver, _
                              Clas_Oracle.Oracle_Tnsnames, _
                              Clas_Oracle.Oracle_User_Name, _
                              Clas_Oracle.Oracle_Password) Then

                'Consulta Oracle
                If Query_Consult_Oracle(pSql, _
                                        pRiAT, _
                                        False, _
                                        True) Then
                    With pRiAT
                        ' Reading happens only when the recordset is open, and in that case it is
                        ' also closed here.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' A non-positive RecordCount skips the loop, so validation passes
                            ' without checking any street type.
                            If .RecordCount > 0 Then

                                'Progress_Bars
                                Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, CDbl(.RecordCount))

                                ' Every distinct street type is visited. A missing one does not
                                ' stop the loop.
                                While Not .EOF

                                    ' The value is normalised again in VB with Trim and ToUpper,
                                    ' matching the SQL. A null TIPO becomes an empty string and is
                                    ' dropped by the next check.
                                    pValor = IIf(IsDBNull(.Fields("TIPO").Value), "", .Fields("TIPO").Value).ToString.Trim.ToUpper

                                    ' Blank types are skipped without being reported. The lookup
                                    ' table is built by removing backticks from the
                                    ' CO_Table_Cep_TpLogra constant and wrapping it as `cv_..._u`
                                    ' inside BD_Cep_Nss, so a constant `abc` yields `cv_abc_u`,
                                    ' searched by id_sigla.
                                    If pValor.Trim <> "" Then
                                        'testar para ver se existe no BD
                                        If Not VerificaRegistroTabela("`id`", _
                                                                      Clas_Main.Integracao.BD_Cep_Nss & ".`cv_" & Clas_Objetos.CO_Table_Cep_TpLogra.Replace("`", "") & "_u`", _
                                                                      "`id_sigla` = '" & Set_String_MySql(pValor, False) & "'") Then
                                            ' Any unmatched street type fails the validation,
                                            ' while the loop keeps collecting the rest for the
                                            ' warning.
                                            pResultado = False

                                            ' Builds "AV, RUA" from AV and then RUA, with a
                                            ' separator only between entries.
                                            pMsg = pMsg & IIf(pMsg.Trim <> "", ", ", "") & pValor
                                        End If
                                    End If

                                    ' The progress update follows MoveNext on every row, whatever
                                    ' the lookup result.
                                    .MoveNext()
                                    'Progress_Bars
                                    Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While
                            End If
                            ' Closed only on the open-state path. The variable is dropped in
                            ' Finally.
                            .Close()
                        End If
                    End With
                Else
                    ' A query failure makes the function return False, the same value returned for
                    ' unmapped street types.
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    pResultado = False
                End If
            Else
                ' Without an Oracle connection, the query and every lookup are skipped and the
                ' result is False.
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                pResultado = False
            End If

            ' On a connection or query failure this warning still appears, with nothing listed
            ' between the parentheses.
            If Not pResultado Then
                Seta_Avisos(txt_avisos, "Tipo Logradouro não mapeadas:" & vbNewLine & _
                            "(" & pMsg & ")")
            End If

            'retorna
            Return pResultado

        Catch ex As Exception
            ' Error text comes from the last Oracle ADO error if there is one, otherwise from the
            ' last MySQL ADO error, otherwise from the exception, and is always followed by the
            ' source SQL.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " + Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description + System.Environment.NewLine + _
                            "SQL: " & pSql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " + Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description + System.Environment.NewLine + _
                            "SQL: " & pSql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " + ex.Message + System.Environment.NewLine + _
                            "SQL: " & pSql)
            End If

            ' Exceptions are reported rather than rethrown, so callers see only False.
            Return False

        Finally

            'Desconecta
            pRiAT = Nothing

            ' Executed after every Return in Try or Catch, so the Oracle connection never stays
            ' open after this call.
            Disconnect_Oracle()

        End Try

    End Function
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Alimentador.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Alimentador(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        ' Each Atualiza_Sub_Tabela_ sub takes the target schema and table separately and joins
        ' them to one reference table in BD_Falcon.
        Dim pSql As String = String.Empty

        'Atualiza Alimentador
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Alimentador & " na tabela " & pTabela)

        ' MySQL multi-table UPDATE with inner-join semantics. Only rows of pTabela whose
        ' id_alimentador equals some b.id are changed, and rows with a null or unmatched id keep
        ' their old sg_ and ds_ values.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Alimentador & " b" & _
               " SET a.`sg_alimentador` = b.`sigla`" & _
               ", a.`ds_alimentador` = b.`descricao`" & _
               " WHERE a.`id_alimentador` = b.`id`;"

        ' Runs on the shared Adodb_Connection without local error handling, so a failing statement
        ' raises to the caller after the warning has already been written.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Barramento.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Barramento(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        ' pDataBase and pTabela are joined into the SQL exactly as given, so any quoting of the
        ' names is up to the caller.
        Dim pSql As String = String.Empty

        'Atualiza Barramento
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Barramento & " na tabela " & pTabela)

        ' Column names differ in case from the other subs, which MySQL accepts because column
        ' names are matched case-insensitively. Rows whose id_Barramento has no match are left
        ' unchanged.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Barramento & " b" & _
               " SET a.`sg_Barramento` = b.`sigla`" & _
               ", a.`ds_Barramento` = b.`descricao`" & _
               " WHERE a.`id_Barramento` = b.`id`;"

        ' A failure propagates to the caller, and nothing here rolls back rows updated by earlier
        ' subs.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Conjunto Eletrico.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Conjunto_Eletrico(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Conjunto Eletrico
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Conjunto_Eletrico & " na tabela " & pTabela)

        ' Copies sigla and descricao from the electrical-set table into the sg_ and ds_ columns of
        ' every target row whose id_conjunto_eletrico matches b.id.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Conjunto_Eletrico & " b" & _
               " SET a.`sg_conjunto_eletrico` = b.`sigla`" & _
               ", a.`ds_conjunto_eletrico` = b.`descricao`" & _
               " WHERE a.`id_conjunto_eletrico` = b.`id`;"

        ' Executed immediately. No row count is read back, so the caller cannot tell how many rows
        ' matched.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Distribuidora.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Distribuidora(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Distribuidora
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Distribuidora & " na tabela " & pTabela)

        ' The target table must hold id_distribuidora, sg_distribuidora and ds_distribuidora,
        ' otherwise MySQL rejects the statement and the error reaches the caller.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Distribuidora & " b" & _
               " SET a.`sg_distribuidora` = b.`sigla`" & _
               ", a.`ds_distribuidora` = b.`descricao`" & _
               " WHERE a.`id_distribuidora` = b.`id`;"

        ' Same shared connection as the other subs, so they must run while it is open.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Ponto Notavel.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Ponto_Notavel(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Ponto Notavel
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Ponto_Notavel & " na tabela " & pTabela)

        ' Joins on id_ponto_notavel and fills the unsuffixed pair of columns from the point table.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel & " b" & _
               " SET a.`sg_ponto_notavel` = b.`sigla`" & _
               ", a.`ds_ponto_notavel` = b.`descricao`" & _
               " WHERE a.`id_ponto_notavel` = b.`id`;"

        ' The warning is written before execution, so it appears even when the statement fails.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Ponto Notavel(1).
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Ponto_Notavel_1(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Ponto Notavel(1)
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Ponto_Notavel & "(1) na tabela " & pTabela)

        ' Reuses the point reference table and fills the columns suffixed _1, so a target row can
        ' hold labels for several points at once.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel & " b" & _
               " SET a.`sg_ponto_notavel_1` = b.`sigla`" & _
               ", a.`ds_ponto_notavel_1` = b.`descricao`" & _
               " WHERE a.`id_ponto_notavel_1` = b.`id`;"

        ' Rows whose id_ponto_notavel_1 is null or unmatched keep their previous labels.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Ponto Notavel(2).
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Ponto_Notavel_2(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Ponto Notavel(2)
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Ponto_Notavel & "(2) na tabela " & pTabela)

        ' Same join as the _1 variant but on the _2 columns, so each slot is filled independently
        ' from the same reference rows.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel & " b" & _
               " SET a.`sg_ponto_notavel_2` = b.`sigla`" & _
               ", a.`ds_ponto_notavel_2` = b.`descricao`" & _
               " WHERE a.`id_ponto_notavel_2` = b.`id`;"

        ' Executed on the shared connection, and any error goes to the caller.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Ponto Notavel(carga).
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Ponto_Notavel_Carga(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Ponto Notavel(carga)
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Ponto_Notavel & "(carga) na tabela " & pTabela)

        ' Fills sg_ponto_notavel_2 and ds_ponto_notavel_2 from id_ponto_notavel_2, the same
        ' columns and join that Atualiza_Sub_Tabela_Ponto_Notavel_2 uses.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel & " b" & _
               " SET a.`sg_ponto_notavel_2` = b.`sigla`" & _
               ", a.`ds_ponto_notavel_2` = b.`descricao`" & _
               " WHERE a.`id_ponto_notavel_2` = b.`id`;"

        ' Calling both this sub and Atualiza_Sub_Tabela_Ponto_Notavel_2 on one table writes the
        ' same values twice.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Ponto Notavel(fonte).
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Ponto_Notavel_Fonte(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Ponto Notavel(fonte)
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Ponto_Notavel & "(fonte) na tabela " & pTabela)

        ' Fills sg_ponto_notavel_1 and ds_ponto_notavel_1 from id_ponto_notavel_1, the same
        ' columns and join that Atualiza_Sub_Tabela_Ponto_Notavel_1 uses.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel & " b" & _
               " SET a.`sg_ponto_notavel_1` = b.`sigla`" & _
               ", a.`ds_ponto_notavel_1` = b.`descricao`" & _
               " WHERE a.`id_ponto_notavel_1` = b.`id`;"

        ' Runs without error handling on the shared connection.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Segmento Condutor.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Segmento_Condutor(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Segmento Condutor
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Segmento_Condutor & " na tabela " & pTabela)

        ' Copies the conductor segment's sigla and descricao into target rows matched on
        ' id_segmento_condutor.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Segmento_Condutor & " b" & _
               " SET a.`sg_segmento_condutor` = b.`sigla`" & _
               ", a.`ds_segmento_condutor` = b.`descricao`" & _
               " WHERE a.`id_segmento_condutor` = b.`id`;"

        ' Failure propagates to the caller after the warning.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Subestação.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Subestacao(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Subestação
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Subestacao & " na tabela " & pTabela)

        ' Rows whose id_subestacao has no match in the substation table keep their old sg_ and ds_
        ' values.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Subestacao & " b" & _
               " SET a.`sg_subestacao` = b.`sigla`" & _
               ", a.`ds_subestacao` = b.`descricao`" & _
               " WHERE a.`id_subestacao` = b.`id`;"

        ' Uses the open Adodb_Connection and does not manage it.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Unidade de compensador reativo.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Un_Compensador_Reativo(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Unidade de compensador reativo
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Un_Compensador_Reativo & " na tabela " & pTabela)

        ' Unlike the sigla-based subs, the unit subs copy b.instalacao into an in_ column, here
        ' in_un_compensador_reativo, alongside the description.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Compensador_Reativo & " b" & _
               " SET a.`in_un_compensador_reativo` = b.`instalacao`" & _
               ", a.`ds_un_compensador_reativo` = b.`descricao`" & _
               " WHERE a.`id_un_compensador_reativo` = b.`id`;"

        ' Errors reach the caller, and earlier updates in the same sequence remain applied.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Unidade de regulador.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Un_Regulador(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Unidade de regulador
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Un_Regulador & " na tabela " & pTabela)

        ' Fills in_un_regulador and ds_un_regulador from the regulator table's instalacao and
        ' descricao, matched on id_un_regulador.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Regulador & " b" & _
               " SET a.`in_un_regulador` = b.`instalacao`" & _
               ", a.`ds_un_regulador` = b.`descricao`" & _
               " WHERE a.`id_un_regulador` = b.`id`;"

        ' Executed directly on the shared MySQL connection.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Unidade de seccionador.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Un_Seccionador(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Unidade de seccionador
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Un_Seccionador & " na tabela " & pTabela)

        ' Fills in_un_seccionador and ds_un_seccionador from instalacao and descricao, matched on
        ' id_un_seccionador.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Seccionador & " b" & _
               " SET a.`in_un_seccionador` = b.`instalacao`" & _
               ", a.`ds_un_seccionador` = b.`descricao`" & _
               " WHERE a.`id_un_seccionador` = b.`id`;"

        ' A failing statement raises to the caller.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Unidade transformadora.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Un_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Unidade transformadora
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Un_Transformador & " na tabela " & pTabela)

        ' Reads the same transformer table that Valida_Un_Transformador checks, copying instalacao
        ' and descricao into rows matched on id_un_transformador.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Transformador & " b" & _
               " SET a.`in_un_transformador` = b.`instalacao`" & _
               ", a.`ds_un_transformador` = b.`descricao`" & _
               " WHERE a.`id_un_transformador` = b.`id`;"

        ' Executed without a transaction, so it takes effect as soon as it succeeds.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de poligonal.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Poligonal(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Poligonal
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Poligonal & " na tabela " & pTabela)

        ' Copies the polygon's sigla and descricao into rows whose id_poligonal matches b.id.
        ' Unmatched rows are untouched.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Poligonal & " b" & _
               " SET a.`sg_poligonal` = b.`sigla`" & _
               ", a.`ds_poligonal` = b.`descricao`" & _
               " WHERE a.`id_poligonal` = b.`id`;"

        ' Runs on the shared connection, which must already be open.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de fabricante.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Fabricante(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Fabricante
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Fabricante & " na tabela " & pTabela)

        ' Copies the manufacturer's sigla and descricao into rows whose id_fabricante matches.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Fabricante & " b" & _
               " SET a.`sg_fabricante` = b.`sigla`" & _
               ", a.`ds_fabricante` = b.`descricao`" & _
               " WHERE a.`id_fabricante` = b.`id`;"

        ' Any error propagates to the caller after the warning has been shown.
        Adodb_Connection.Execute(pSql)
    End Sub
    ''' -----------------------------------------------------------------------------------------------------
    ''' Atualiza os campos correlacionados de Faixa tensao.
    ''' -----------------------------------------------------------------------------------------------------
    Public Sub Atualiza_Sub_Tabela_Faixa_Tensao(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pDataBase As String, ByVal pTabela As String)

        Dim pSql As String = String.Empty

        'Atualiza Faixa tensao
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Faixa_Tensao & " na tabela " & pTabela)

        ' Copies the voltage range's sigla and descricao into rows whose id_faixa_tensao matches.
        ' Rows with a null id keep their values.
        pSql = "UPDATE " & pDataBase & "." & pTabela & " a, " & _
               Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Faixa_Tensao & " b" & _
               " SET a.`sg_faixa_tensao` = b.`sigla`" & _
               ", a.`ds_faixa_tensao` = b.`descricao`" & _
               " WHERE a.`id_faixa_tensao` = b.`id`;"

        ' Same shared connection and error behaviour as every other Atualiza_Sub_Tabela_ sub.
        Adodb_Connection.Execute(pSql)
    End Sub

End Module
