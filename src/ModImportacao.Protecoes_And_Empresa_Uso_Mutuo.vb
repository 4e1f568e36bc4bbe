' Two routines copy rows from Oracle tables in schema E2 into tables in the MySQL database named
' by Integracao.BD_Falcon. Each one connects to Oracle, reads the source rows into an ADODB
' recordset and opens a MySQL transaction. It then builds and runs one INSERT per row, advancing
' the status-bar progress, and commits after the last row. Any exception reports the latest
' provider error together with the SQL being built, sends ROLLBACK and returns False. The Finally
' block always disconnects Oracle, but neither routine opens Clas_MySQL.Adodb_Connection, so that
' connection has to be usable before either is called.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModImportacao

#Region "Ponto Notável"

    ''' <summary>
    ''' Loads every protection that has a structure into the ponto notável protections table,
    ''' resolving its three references through Falcon lookups. Returns True on success, and also
    ''' when the query returns no rows or the recordset is not open; in those cases nothing is
    ''' inserted and no "[OK]" notice is shown. Returns False when the connection or the query
    ''' fails, or when any step throws.
    ''' </summary>
    Public Function Importa_Ponto_Notavel_Protecoes(ByRef txt_avisos As TextBox _
                     , ByRef Barra_Progresso As ToolStripProgressBar _
                     , ByRef Percentural As ToolStripStatusLabel _
                     , ByRef Informativo As ToolStripStatusLabel _
                    ) As Boolean

        ' Starts as True, and only the failure branches set it to False.
        Dim _Import As Boolean = True

        ''Ponto Notavel
        Dim ID_PROTECAO As Double = 0
        Dim ID_PONTOSC As Double = 0
        Dim ID_ESTRUTURA As String = String.Empty
        Dim TIPO As Integer = 0
        Dim ANGULO As Double = 0
        ' Date.MinValue marks "no date": assigning Nothing to a Date yields Date.MinValue, so a
        ' NULL source date ends up as this value and is tested against it later.
        Dim DATA_INSTALACAO As Date = Date.MinValue
        Dim RESIST_ATERRAMENTO As Double = 0
        Dim RESIST_SOLO As Double = 0
        Dim DESCRICAO_SOLO As String = String.Empty
        Dim DATA_INSPECAO As Date = Date.MinValue

        Dim ARQ_SIMBOLO As String = String.Empty

        Dim ID_PN_CADASTRO As Double = 0
        Dim SG_PN_CADASTRO As String = String.Empty
        Dim DS_PN_CADASTRO As String = String.Empty

        Dim ID_PN_ESTRUTURA As Double = 0
        Dim SG_PN_ESTRUTURA As String = String.Empty
        Dim DS_PN_ESTRUTURA As String = String.Empty

        Dim ID_PN_ESTRUTURA_PROTECAO As Double = 0
        Dim SG_PN_ESTRUTURA_PROTECAO As String = String.Empty
        Dim DS_PN_ESTRUTURA_PROTECAO As String = String.Empty

        Dim COORDENADAX As Double = 0
        Dim COORDENADAY As Double = 0


        ' Filled by Query_Consult_Oracle and dropped in Finally.
        Dim RS As New ADODB.Recordset

        ' Declared outside the Try so the Catch can show the last statement built: the SELECT if
        ' the failure happens before the loop, otherwise the INSERT of the failing row.
        Dim SQL As String = String.Empty

        Try

            Seta_Avisos(txt_avisos, "Importando ponto_notavel_protecoes")

            ' The coordinates are taken from the first vertex of SIMBOLO, so each protection gives
            ' one row, with NULL coordinates when it has no symbol geometry. Dates travel as
            ' 'YYYY-MM-DD HH24:MI:SS' text, so they do not depend on the Oracle session's date
            ' format. Rows without IDESTRUTURA are excluded here.
            SQL = "SELECT   P.IDPROTECAO, P.IDPONTOSC, P.IDESTRUTURA," & _
                        " P.TIPO, P.ANGULO, TO_CHAR(P.DATA_INSTALACAO,'YYYY-MM-DD HH24:MI:SS') DATA_INSTALACAO," & _
                        " P.RESIST_ATERRAMENTO, P.RESIST_SOLO, P.DESCRICAO_SOLO, TO_CHAR(P.DATA_INSPECAO,'YYYY-MM-DD HH24:MI:SS') DATA_INSPECAO," & _
                        " (SELECT T.X FROM TABLE(SDO_UTIL.GETVERTICES(P.SIMBOLO)) T WHERE T.ID = 1) COORDENADAX," & _
                        " (SELECT T.Y FROM TABLE(SDO_UTIL.GETVERTICES(P.SIMBOLO)) T WHERE T.ID = 1) COORDENADAY, P.ARQ_SIMBOLO " & _
                        "FROM E2.PROTECOES_PC P " & _
                        "WHERE P.IDESTRUTURA IS NOT NULL"

            ' The Oracle connection is opened on every call and closed in Finally on every path,
            ' including the early Returns.
            If Falcon_Sup.Clas_Oracle.Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then


                If Falcon_Sup.Clas_Oracle.Query_Consult_Oracle(SQL, RS, False, True) Then

                    With RS

                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' With zero rows the function skips the transaction and the loop and
                            ' still returns True.
                            If .RecordCount > 0 Then

                                ' Sets the bar's total to the row count; each loop pass then
                                ' advances it by one.
                                Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' All inserts share this transaction, so a failure partway through
                                ' is undone by the ROLLBACK in the Catch.
                                Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")


                                While Not .EOF

                                    ' NULL columns become 0 or "" so the string concatenation
                                    ' below never meets DBNull; IIf evaluates both branches, which
                                    ' is harmless here because reading .Value does not throw.
                                    ID_PROTECAO = IIf(IsDBNull(.Fields("IDPROTECAO").Value), 0, .Fields("IDPROTECAO").Value)
                                    ID_PONTOSC = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)
                                    ' The query already excludes NULL IDESTRUTURA, so the ""
                                    ' branch is only a guard.
                                    ID_ESTRUTURA = IIf(IsDBNull(.Fields("IDESTRUTURA").Value), "", .Fields("IDESTRUTURA").Value)
                                    TIPO = IIf(IsDBNull(.Fields("TIPO").Value), 0, .Fields("TIPO").Value)
                                    ANGULO = IIf(IsDBNull(.Fields("ANGULO").Value), 0, .Fields("ANGULO").Value)
                                    ' The column arrives as 'YYYY-MM-DD HH24:MI:SS' text and is
                                    ' converted implicitly to Date on assignment.
                                    DATA_INSTALACAO = IIf(IsDBNull(.Fields("DATA_INSTALACAO").Value), Nothing, .Fields("DATA_INSTALACAO").Value)
                                    DATA_INSPECAO = IIf(IsDBNull(.Fields("DATA_INSPECAO").Value), Nothing, .Fields("DATA_INSPECAO").Value)
                                    RESIST_ATERRAMENTO = IIf(IsDBNull(.Fields("RESIST_ATERRAMENTO").Value), 0, .Fields("RESIST_ATERRAMENTO").Value)
                                    RESIST_SOLO = IIf(IsDBNull(.Fields("RESIST_SOLO").Value), 0, .Fields("RESIST_SOLO").Value)
                                    DESCRICAO_SOLO = IIf(IsDBNull(.Fields("DESCRICAO_SOLO").Value), "", .Fields("DESCRICAO_SOLO").Value)
                                    ARQ_SIMBOLO = IIf(IsDBNull(.Fields("ARQ_SIMBOLO").Value), "", .Fields("ARQ_SIMBOLO").Value)
                                    ' A protection without symbol geometry gets NULL coordinates
                                    ' from the query, and they are stored here as 0, not NULL.
                                    COORDENADAX = IIf(IsDBNull(.Fields("COORDENADAX").Value), 0, .Fields("COORDENADAX").Value)
                                    COORDENADAY = IIf(IsDBNull(.Fields("COORDENADAY").Value), 0, .Fields("COORDENADAY").Value)

                                    ' The Oracle IDPONTOSC is matched to the Falcon row whose
                                    ' id_antigo holds it. The new id then drives the sigla and
                                    ' descricao lookups, and the INSERT treats 0 as "not found".
                                    ID_PN_CADASTRO = Get_Value_Field_Table("`id`", CO_Table_Ponto_Notavel, "`id_antigo`= " & ID_PONTOSC, 0, Integracao.BD_Falcon, False, False)

                                    SG_PN_CADASTRO = Get_Value_Field_Table("`sigla`", CO_Table_Ponto_Notavel, "`id` = " & ID_PN_CADASTRO, "", Integracao.BD_Falcon, False, False)
                                    DS_PN_CADASTRO = Get_Value_Field_Table("`descricao`", CO_Table_Ponto_Notavel, "`id` = " & ID_PN_CADASTRO, "", Integracao.BD_Falcon, False, False)

                                    ' The structure is matched by its sigla, which equals the
                                    ' Oracle IDESTRUTURA text, escaped with Set_String_MySql
                                    ' before it is placed in the condition.
                                    ID_PN_ESTRUTURA = Get_Value_Field_Table("`id`", CO_Table_Pn_Estruturas, "`sigla` = '" & Set_String_MySql(ID_ESTRUTURA, True) & "'", 0, Integracao.BD_Falcon, False, False)

                                    SG_PN_ESTRUTURA = Get_Value_Field_Table("`sigla`", CO_Table_Pn_Estruturas, "`id` = " & ID_PN_ESTRUTURA, "", Integracao.BD_Falcon, False, False)
                                    DS_PN_ESTRUTURA = Get_Value_Field_Table("`descricao`", CO_Table_Pn_Estruturas, "`id` = " & ID_PN_ESTRUTURA, "", Integracao.BD_Falcon, False, False)

                                    ' TIPO is used directly as the id in the protection-type
                                    ' table, so this lookup only confirms that the id exists
                                    ' before its sigla and descricao are fetched.
                                    ID_PN_ESTRUTURA_PROTECAO = Get_Value_Field_Table("`id`", CO_Table_Pn_Estrutura_Protecao, "`id` = " & TIPO, 0, Integracao.BD_Falcon, False, False)

                                    SG_PN_ESTRUTURA_PROTECAO = Get_Value_Field_Table("`sigla`", CO_Table_Pn_Estrutura_Protecao, "`id` = " & ID_PN_ESTRUTURA_PROTECAO, "", Integracao.BD_Falcon, False, False)
                                    DS_PN_ESTRUTURA_PROTECAO = Get_Value_Field_Table("`descricao`", CO_Table_Pn_Estrutura_Protecao, "`id` = " & ID_PN_ESTRUTURA_PROTECAO, "", Integracao.BD_Falcon, False, False)


                                    ' Each of the three ids is written as a number when it is
                                    ' positive and as NULL otherwise; for example, 15 gives 15 and
                                    ' 0 gives NULL. The same first-vertex X and Y fill both
                                    ' r_nox/r_noy and d_nox/d_noy. padrao is 0, ativo is 1 and
                                    ' dt_cadastro is the insert time.
                                    SQL = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel_Protecoes & _
                                    "(`id_ponto_notavel`, `sg_ponto_notavel`, `ds_ponto_notavel`," & _
                                    " `id_pn_estruturas`, `sg_pn_estruturas`, `ds_pn_estruturas`," & _
                                    " `id_pn_estrutura_protecao`, `sg_pn_estrutura_protecao`, `ds_pn_estrutura_protecao`," & _
                                    " `vl_r_aterramento`, `vl_r_solo`," & _
                                    " `r_nox`, `r_noy`, " & _
                                    " `d_nox`, `d_noy`, `d_angulo`," & _
                                    " `arquivo_simbologia`, `padrao`,`ativo`,`dt_cadastro`," & _
                                    " `dt_instalacao`, `dt_inspencao`," & _
                                    " `id_usuario`, `ds_usuario`, `data_hora_usuario`)" & _
                                    " VALUES(" & IIf(ID_PN_CADASTRO > 0, ID_PN_CADASTRO, "NULL") & "," & _
                                               Set_String_MySql_Id(ID_PN_CADASTRO, SG_PN_CADASTRO, True) & "," & _
                                               Set_String_MySql_Id(ID_PN_CADASTRO, DS_PN_CADASTRO, True) & "," & _
                                                IIf(ID_PN_ESTRUTURA > 0, ID_PN_ESTRUTURA, "NULL") & "," & _
                                               Set_String_MySql_Id(ID_PN_ESTRUTURA, SG_PN_ESTRUTURA, True) & "," & _
                                               Set_String_MySql_Id(ID_PN_ESTRUTURA, DS_PN_ESTRUTURA, True) & "," & _
                                                IIf(ID_PN_ESTRUTURA_PROTECAO > 0, ID_PN_ESTRUTURA_PROTECAO, "NULL") & "," & _
                                               Set_String_MySql_Id(ID_PN_ESTRUTURA_PROTECAO, SG_PN_ESTRUTURA_PROTECAO, True) & "," & _
                                               Set_String_MySql_Id(ID_PN_ESTRUTURA_PROTECAO, DS_PN_ESTRUTURA_PROTECAO, True) & "," & _
                                               Set_Double_MySql(RESIST_ATERRAMENTO) & "," & _
                                               Set_Double_MySql(RESIST_SOLO) & "," & _
                                               Set_Double_MySql(COORDENADAX) & "," & _
                                               Set_Double_MySql(COORDENADAY) & "," & _
                                               Set_Double_MySql(COORDENADAX) & "," & _
                                               Set_Double_MySql(COORDENADAY) & "," & _
                                               Set_Double_MySql(ANGULO) & ",'" & _
                                               Set_String_MySql(ARQ_SIMBOLO, True) & "'" & _
                                               ", 0, 1, CURRENT_TIMESTAMP()"

                                    ' A missing installation date is stored as the import time,
                                    ' not as NULL.
                                    If DATA_INSTALACAO <> Date.MinValue Then

                                        SQL = SQL & ", '" & Set_Date_MySql(DATA_INSTALACAO, True) & "'"

                                    Else
                                        SQL = SQL & ",CURRENT_TIMESTAMP()"
                                    End If

                                    ' The inspection date follows the same rule: a NULL source
                                    ' date becomes CURRENT_TIMESTAMP.
                                    If DATA_INSPECAO <> Date.MinValue Then

                                        SQL = SQL & ",'" & Set_Date_MySql(DATA_INSPECAO, True) & "'"

                                    Else
                                        SQL = SQL & ",CURRENT_TIMESTAMP()"
                                    End If


                                    ' The values so far cover 22 of the 25 listed columns, so this
                                    ' call must supply a leading comma and the three values for
                                    ' id_usuario, ds_usuario and data_hora_usuario; the closing
                                    ' parenthesis ends the VALUES list.
                                    SQL = SQL & Set_User_Table_Name(User_Table_Insert, "") & ");"


                                    ' Each INSERT runs at once, inside the open transaction. A
                                    ' MySQL error throws here and goes to the Catch with SQL still
                                    ' holding this statement.
                                    Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(SQL)

                                    .MoveNext()

                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)


                                End While

                                ' The commit happens only after every row has been inserted, so a
                                ' partial import is never committed.
                                Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("COMMIT")

                                Seta_Avisos(txt_avisos, "[OK] Importação ponto_notavel_protecoes finaliza.")


                            End If
                            ' The recordset is closed only when it was open, whether or not it had
                            ' rows.
                            .Close()
                        End If


                    End With


                Else

                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")

                    _Import = False

                End If


                ' This Return is used whenever Oracle connected; the one after the If is reached
                ' only when the connection failed.
                Return _Import

            Else

                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                _Import = False

            End If

            Return _Import

        Catch EX As Exception
            ' The error text prefers the last entry in the Oracle connection's Errors collection,
            ' then the MySQL connection's, and only then the exception message.
            If Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_Oracle.Adodb_Connection_Oracle.Errors(Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
            Else
                If Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & EX.Message & vbCrLf & "SQL: " & SQL)
                End If
            End If


            ' Undoes whatever this call inserted since START TRANSACTION; it is sent even when the
            ' exception came before the transaction began.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")

            Return False

        Finally

            RS = Nothing

            ' Finally runs after any Return or Catch, so Oracle is disconnected on every exit.
            Clas_Oracle.Disconnect_Oracle()

        End Try

    End Function

#End Region


#Region "EMPRESA_USO_MUTUO"


    ''' <summary>
    ''' Copies each distinct row of E2.USOMUTUO into the mutual-use company table: IDUSOMUTUO
    ''' becomes sigla, DESCRICAO becomes descricao, and every row is registered as a legal person.
    ''' It does no lookups and does not check for rows already in the target table. The return rules
    ''' and error handling are the same as in the protections import.
    ''' </summary>
    Public Function Importa_Empresa_Uso_Mutuo(ByRef txt_avisos As TextBox _
                     , ByRef Barra_Progresso As ToolStripProgressBar _
                     , ByRef Percentural As ToolStripStatusLabel _
                     , ByRef Informativo As ToolStripStatusLabel _
             ) As Boolean

        Dim _Import As Boolean = True

        Dim SG_USUARIO As String = String.Empty
        Dim DS_USUARIO As String = String.Empty
        ' These three values are fixed for every inserted company: type 2, sigla "J", description
        ' "Jurídica".
        Dim ID_TIPO_PESSOA As Double = 2
        Dim SG_TIPO_PESSOA As String = "J"
        Dim DS_TIPO_PESSOA As String = "Jurídica"


        Dim RS As New ADODB.Recordset

        Dim SQL As String = String.Empty

        Try

            Seta_Avisos(txt_avisos, "Importando empresa_uso_mutuo")

            ' DISTINCT works on the column pair, so two rows with the same IDUSOMUTUO but
            ' different DESCRICAO both survive and both get inserted.
            SQL = "SELECT DISTINCT  " & _
                        " IDUSOMUTUO, DESCRICAO " & _
                "FROM E2.USOMUTUO"

            If Falcon_Sup.Clas_Oracle.Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then


                If Falcon_Sup.Clas_Oracle.Query_Consult_Oracle(SQL, RS, False, True) Then

                    With RS

                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' As in the other import, an empty result inserts nothing and returns
                            ' True.
                            If .RecordCount > 0 Then

                                Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")


                                While Not .EOF

                                    ' The source id is stored as the sigla text, and a NULL id
                                    ' becomes an empty sigla.
                                    SG_USUARIO = IIf(IsDBNull(.Fields("IDUSOMUTUO").Value), "", .Fields("IDUSOMUTUO").Value)
                                    DS_USUARIO = IIf(IsDBNull(.Fields("DESCRICAO").Value), "", .Fields("DESCRICAO").Value)


                                    ' Eight values are written here for the first eight columns;
                                    ' the user fields close the list below.
                                    SQL = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Empresa_Usuo_Mutuo & " (" & _
                                                     " `sigla`," & _
                                                     " `descricao`," & _
                                                     " `id_tipo_pessoa`," & _
                                                     " `sg_tipo_pessoa`," & _
                                                     " `ds_tipo_pessoa`," & _
                                                     " `padrao`,`ativo`,`dt_cadastro`," & _
                                                     " `id_usuario`, `ds_usuario`, `data_hora_usuario`)" & _
                                                 " VALUES(  '" & Set_String_MySql(SG_USUARIO, True) & "'," & _
                                                          " '" & Set_String_MySql(DS_USUARIO, True) & "'," & _
                                                           "  " & ID_TIPO_PESSOA & "," & _
                                                          " '" & Set_String_MySql(SG_TIPO_PESSOA, True) & "'," & _
                                                          " '" & Set_String_MySql(DS_TIPO_PESSOA, True) & "'," & _
                                                          "  0, 1, CURRENT_TIMESTAMP()"

                                    ' Supplies the three trailing user values, with the leading
                                    ' comma, for id_usuario, ds_usuario and data_hora_usuario.
                                    SQL = SQL & Set_User_Table_Name(User_Table_Insert, "") & ");"


                                    ' Each company row is inserted immediately, and any failure
                                    ' jumps to the Catch, which rolls the whole batch back.
                                    Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(SQL)

                                    .MoveNext()

                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)


                                End While

                                ' The commit is reached only after the loop has inserted every
                                ' distinct row.
                                Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("COMMIT")
                                Seta_Avisos(txt_avisos, "[OK] Importação empresa_uso_mutuo finalizada.")
                                _Import = True

                            End If
                            .Close()
                        End If


                    End With


                Else

                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")

                    _Import = False

                End If


                Return _Import

            Else

                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                _Import = False

            End If

            Return _Import

        Catch EX As Exception
            ' Error reporting follows the same order as in the protections import: Oracle errors
            ' first, then MySQL errors, then the exception message, always followed by the SQL
            ' text.
            If Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_Oracle.Adodb_Connection_Oracle.Errors(Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
            Else
                If Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & EX.Message & vbCrLf & "SQL: " & SQL)
                End If
            End If


            ' Rolls back the rows inserted so far, so a failed run leaves the company table as it
            ' was before the call.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")

            Return False

        Finally

            RS = Nothing

            ' Disconnecting here keeps each import self-contained, since the next call opens its
            ' own Oracle connection.
            Clas_Oracle.Disconnect_Oracle()

        End Try

    End Function


#End Region

End Module
