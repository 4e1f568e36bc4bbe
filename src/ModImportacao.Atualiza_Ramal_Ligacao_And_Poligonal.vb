' Copies polygon headers and their vertex coordinates from an Oracle source into MySQL tables of
' the Falcon database, and runs sub-table update passes over the ramal_ligacao and poligonal
' tables. Each import function connects to Oracle, reads the whole result set, and inserts one
' MySQL row per accepted record inside one START TRANSACTION/COMMIT on Adodb_Connection. A failure
' rolls that connection back, and Oracle is disconnected in Finally on every path.
' Importa_Poligonal_Coo inserts vertices only for polygon ids that Get_Poligonal maps to a
' positive value. Each Atualiza_ routine first calls Progress_Bars with a total, then steps once
' after each sub-table call.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports ADODB

Partial Public Module ModImportacao

#Region "Ramal_Ligacao"

    ''' <summary>
    ''' Atualiza tabela ramal_ligacao
    ''' </summary>
    Public Sub Atualiza_Ramal_Ligacao(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel)

        '########################################################################
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 17)

        ' Atualiza sub tabelas
        Atualiza_Sub_Tabela_Ponto_Notavel_1(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        ' The opening Progress_Bars call passes 17, which matches the seventeen sub-table calls
        ' here, each followed by a step of 1. Adding or removing a call means changing that total
        ' too.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Ponto_Notavel_2(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Un_Transformador(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Conjunto_Eletrico(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Subestacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Alimentador(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Proprietario(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Regiao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Segmento_Condutor(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Fase_Conexao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Situacao_Ramal_Ligacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' From here, three of the calls take only the warning box and no database or table name.
        ' They are the consumer-unit and the two coordinate source/load passes.
        Atualiza_Sub_Tabela_Un_Consumidor_Ramal_Ligacao(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Ramal_Ligacao_Ponto_Notavel_Nox_Noy_Fonte(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Ramal_Ligacao_Un_Consumidor_Nox_Noy_Carga(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Fases_Polos(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Instalacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ramal_Ligacao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

    End Sub

#End Region

#Region "Poligonal"

    ''' <summary>
    ''' Importa tabela poligonal
    ''' </summary>
    Public Function Importa_Poligonal(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        ' ############################################################################################
        ' Variáveis
        Dim bl_processou As Boolean = True
        ' Holds the Oracle IDPOLIGONAL. It is inserted as id_antigo and gates the insert: zero or
        ' negative means the row is skipped.
        Dim dbl_id As Double = 0
        ' The Oracle group id, written to id_tipo_grupo_pol. A zero here, including one coming
        ' from DBNull, becomes SQL NULL.
        Dim dbl_id_poligonal_grupo As Double = 0
        Dim str_descricao As String = ""
        ' Goes into the sigla column of every inserted row.
        Dim str_id_tipo_grupo_pol As String = ""
        Dim str_SQL As String = ""
        ' The ADO recordset filled by Query_Consult_Oracle. It is closed after the loop and
        ' released in Finally.
        Dim rst_Rec As New Recordset

        ' Any exception below lands in Catch. Catch rolls back the MySQL transaction and returns
        ' False.
        Try

            ' Mensagem
            Seta_Avisos(txt_avisos, "Importando poligonais")

            ' Monta SQL
            str_SQL = "SELECT DISTINCT"
            ' DISTINCT over id, group and description, so identical source rows produce a single
            ' insert.
            str_SQL += "  P.IDPOLIGONAL"
            str_SQL += ", P.IDPOLIGONALGRUPO"
            str_SQL += ", P.DESCRICAO"
            str_SQL += " FROM POLIGONAIS P"
            ' Rows arrive ordered by group and then by id. The inserts follow that same order.
            str_SQL += " ORDER BY IDPOLIGONALGRUPO ASC, IDPOLIGONAL ASC"

            ' Conecta Oracle
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then


                ' Executa SQL
                If Query_Consult_Oracle(str_SQL, rst_Rec, False, True) Then

                    With rst_Rec
                        ' If the recordset is not open, nothing is inserted and bl_processou stays
                        ' at its initial True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' ADO reports -1 when a cursor cannot count its rows. Both that and
                            ' zero skip the transaction and the insert loop, and the function
                            ' still returns True.
                            If .RecordCount > 0 Then

                                ' Barra de progresso
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' Inicia transação
                                Adodb_Connection.Execute("START TRANSACTION")
                                ' The loop runs inside one MySQL transaction. The COMMIT after it
                                ' makes all inserts visible at once, and a failure on any row
                                ' discards them all.
                                Do While Not .EOF

                                    ' IIf returns Object, so the Double assignment depends on
                                    ' implicit conversion. The DBNull check is needed because a
                                    ' DBNull value cannot convert to Double.
                                    dbl_id = IIf(IsDBNull(.Fields("IDPOLIGONAL").Value), 0, .Fields("IDPOLIGONAL").Value)
                                    dbl_id_poligonal_grupo = IIf(IsDBNull(.Fields("IDPOLIGONALGRUPO").Value), 0, .Fields("IDPOLIGONALGRUPO").Value)
                                    ' A null description becomes an empty string, which is written
                                    ' as ''.
                                    str_descricao = IIf(IsDBNull(.Fields("DESCRICAO").Value), "", .Fields("DESCRICAO").Value)

                                    ' Rows with a null or non-positive id are skipped. They still
                                    ' advance the cursor and the progress bar, so the bar reaches
                                    ' RecordCount.
                                    If dbl_id > 0 Then

                                        ' Monta SQL
                                        str_SQL = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Poligonal
                                        ' Eleven columns are listed, but only eight values are
                                        ' written before Set_User_Table_Name. That call must
                                        ' supply the values for id_usuario, ds_usuario and
                                        ' data_hora_usuario, including their leading comma.
                                        str_SQL += "(`sigla`, `descricao`, `id_tipo_grupo_pol`, `id_distribuidora`,`id_antigo`, `padrao`, `ativo`, `dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES "
                                        ' Text values pass through Set_String_MySql before they
                                        ' are placed inside the single quotes.
                                        str_SQL += "('" & Set_String_MySql(str_id_tipo_grupo_pol, False) & "','"
                                        str_SQL += Set_String_MySql(str_descricao, False) & "',"
                                        ' For example, a group of 5 produces "5," and a group of 0
                                        ' produces "NULL,". The Object returned by IIf is turned
                                        ' into text by the concatenation.
                                        str_SQL &= IIf(dbl_id_poligonal_grupo > 0, dbl_id_poligonal_grupo, "NULL") & ","
                                        ' idbl_id_distribuidora is not declared in this method.
                                        ' Its current value is applied to every polygon row, and
                                        ' NULL is written when it is not positive.
                                        str_SQL &= IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                                        ' The Oracle id is stored as id_antigo. After it come
                                        ' padrao=0, ativo=1 and dt_cadastro set to the MySQL
                                        ' server time.
                                        str_SQL += Set_Double_MySql(dbl_id) & ","
                                        str_SQL += "0,1,CURRENT_TIMESTAMP()"
                                        str_SQL += Set_User_Table_Name(User_Table_Insert, "") & ");"

                                        ' Executa
                                        Adodb_Connection.Execute(str_SQL)

                                    End If

                                    ' próximo
                                    .MoveNext()

                                    ' Aumenta barra de progresso
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                                ' Fim 
                                Adodb_Connection.Execute("COMMIT")

                                ' Mensagem
                                Seta_Avisos(txt_avisos, "[OK] Importação das poligonais finaliza.")
                            End If
                            ' Closing happens only in the open-state branch. A recordset that is
                            ' not open is just dropped in Finally.
                            .Close()

                            ' ok
                            bl_processou = True

                        End If
                    End With

                Else
                    ' Mensagem
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    ' A failed query returns False without opening a transaction. Catch is not
                    ' entered, so no ROLLBACK is sent.
                    bl_processou = False
                End If
            Else
                ' Mensagem
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                ' A failed Oracle connection also returns False, and Disconnect_Oracle still runs
                ' in Finally.
                bl_processou = False
            End If

            ' The Finally block runs after this Return has chosen its value.
            Return bl_processou

        Catch ex As Exception

            ' Errors on the Oracle connection are reported first, then errors on the MySQL
            ' connection, and otherwise the exception text. Every message includes str_SQL, which
            ' holds either the SELECT or the last INSERT that was built.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                ' Mostra 
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_SQL)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                ' Mostra 
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_SQL)
            Else
                ' Mostra 
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & str_SQL)
            End If

            ' Cancela transação
            Adodb_Connection.Execute("ROLLBACK")

            ' Retorna
            Return False

        Finally

            ' limpar a memoria
            rst_Rec = Nothing

            ' desconecta Oracle
            Call Disconnect_Oracle()

        End Try

    End Function

    ''' <summary>
    ''' Atualiza poligonal
    ''' </summary>
    ''' <param name="txt_avisos">Caixa de aviso</param>
    Public Sub Atualiza_Poligonal(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel)

        ' Barra de progresso
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 2)

        ' Atualiza sub tabelas
        Atualiza_Sub_Tabela_Tipo_Grupo_Pol(txt_avisos, Integracao.BD_Falcon, CO_Table_Poligonal)
        ' The opening total of 2 covers these two sub-table passes over the poligonal table.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Integracao.BD_Falcon, CO_Table_Poligonal)
        ' Both passes receive the same database and table, so the routines being called decide
        ' which columns they touch.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

    End Sub

    ''' <summary>
    ''' Importa tabela poligonal - coordenadas
    ''' </summary>
    Public Function Importa_Poligonal_Coo(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        ' ############################################################################################
        ' Variáveis
        Dim bl_processou As Boolean = True
        ' Despite the name, this holds the Oracle IDPOLIGONAL of the vertex row. It is passed to
        ' Get_Poligonal.
        Dim dbl_id_poligonal_falcon As Double = 0
        Dim dbl_id_poligonal_coo As Double = 0
        Dim dbl_nox As Double = 0
        Dim dbl_noy As Double = 0
        ' The value Get_Poligonal returns for that Oracle id. It is written as id_poligonal, and
        ' zero or less skips the vertex.
        Dim dbl_id_poligonal_coo_nome As Double = 0
        Dim str_SQL As String = ""
        ' SDO_UTIL.GETVERTICES gives one row per vertex of the SIMBOLO geometry. The result can
        ' hold many more rows than there are polygons, and each row is one insert.
        Dim rst_Rec As New Recordset

        Try

            ' Mensagem
            Seta_Avisos(txt_avisos, "Importando poligonais - coordenadas")

            ' Monta SQL
            str_SQL = "SELECT P.IDPOLIGONAL, T.ID, T.X, T.Y"
            ' The comma join with TABLE(...) runs the vertex extraction for each
            ' POLIGONAIS_SIMBOLOS row. Each polygon's vertices arrive with an ordinal ID and X, Y
            ' values.
            str_SQL += " FROM POLIGONAIS_SIMBOLOS P, TABLE(SDO_UTIL.GETVERTICES(P.SIMBOLO)) T "
            ' Ordering by polygon and then by vertex ordinal keeps the vertices in geometry order.
            ' The insert sequence is the only thing that keeps that order in MySQL.
            str_SQL += "ORDER BY P.IDPOLIGONAL ASC, T.ID ASC"

            ' Conecta Oracle
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                ' Executa SQL
                If Query_Consult_Oracle(str_SQL, rst_Rec, False, True) Then

                    With rst_Rec
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' A count of -1 or 0 skips the transaction and the loop, but the
                            ' function still returns True.
                            If .RecordCount > 0 Then

                                ' Barra de progresso
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' Inicia transação
                                Adodb_Connection.Execute("START TRANSACTION")
                                ' Get_Poligonal is called once per vertex row, so a polygon with n
                                ' vertices causes n lookups.
                                Do While Not .EOF

                                    dbl_id_poligonal_falcon = IIf(IsDBNull(.Fields("IDPOLIGONAL").Value), 0, .Fields("IDPOLIGONAL").Value)
                                    dbl_id_poligonal_coo = IIf(IsDBNull(.Fields("ID").Value), 0, .Fields("ID").Value)
                                    ' Missing coordinates become 0, and the vertex is still
                                    ' inserted as long as the polygon lookup succeeds.
                                    dbl_nox = IIf(IsDBNull(.Fields("X").Value), 0, .Fields("X").Value)
                                    dbl_noy = IIf(IsDBNull(.Fields("Y").Value), 0, .Fields("Y").Value)
                                    dbl_id_poligonal_coo_nome = Get_Poligonal(dbl_id_poligonal_falcon)

                                    ' Vertices whose polygon does not resolve are dropped quietly.
                                    ' They still count toward progress.
                                    If dbl_id_poligonal_coo_nome > 0 Then

                                        ' Monta SQL
                                        str_SQL = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Poligonal_Coo
                                        ' Seven columns are listed and four values are written
                                        ' here. Set_User_Table_Name must provide the last three.
                                        str_SQL += "(`id_poligonal`, `nox`, `noy`, `dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES ("
                                        str_SQL += dbl_id_poligonal_coo_nome & ","
                                        ' Coordinates are rounded to three decimals, so 123.45678
                                        ' becomes 123.457. Math.Round with no mode rounds exact
                                        ' midpoints to the even digit.
                                        str_SQL += Set_Double_MySql(Math.Round(dbl_nox, 3)) & ","
                                        str_SQL += Set_Double_MySql(Math.Round(dbl_noy, 3)) & ","
                                        str_SQL += "CURRENT_TIMESTAMP()"
                                        str_SQL += Set_User_Table_Name(User_Table_Insert, "") & ");"

                                        ' Executa
                                        Adodb_Connection.Execute(str_SQL)

                                    End If

                                    ' próximo
                                    .MoveNext()

                                    ' Aumenta barra de progresso
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                                ' Fim 
                                Adodb_Connection.Execute("COMMIT")

                                ' Mensagem
                                Seta_Avisos(txt_avisos, "[OK] Importação das poligonais - coordenadas finaliza.")

                            End If

                            ' Fecha
                            .Close()

                            ' ok
                            bl_processou = True

                        End If
                    End With

                Else
                    ' Mensagem
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    ' A failed vertex query returns False, and no transaction has been started.
                    bl_processou = False
                End If
            Else
                ' Mensagem
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                ' A failed connection returns False, and Disconnect_Oracle still runs in Finally.
                bl_processou = False
            End If

            ' The Finally block disconnects Oracle after this value has been chosen, on success
            ' and failure alike.
            Return bl_processou

        Catch ex As Exception

            ' The same error reporting as the header import: Oracle errors first, then MySQL
            ' errors, then the exception message, each with the last SQL.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                ' Mostra 
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_SQL)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                ' Mostra 
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_SQL)
            Else
                ' Mostra 
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & str_SQL)
            End If

            ' Cancela transação
            Adodb_Connection.Execute("ROLLBACK")

            ' Retorna
            Return False

        Finally

            ' limpar a memoria
            rst_Rec = Nothing

            ' desconecta Oracle
            Call Disconnect_Oracle()

        End Try

    End Function

    ''' <summary>
    ''' Atualiza poligonal - coordenadas
    ''' </summary>
    ''' <param name="txt_avisos">Caixa de aviso</param>
    Public Sub Atualiza_Poligonal_Coo(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel)

        ' Barra de progresso
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 1)

        ' Atualiza sub tabelas
        Atualiza_Sub_Tabela_Poligonal(txt_avisos, Integracao.BD_Falcon, CO_Table_Poligonal_Coo)
        ' The opening total of 1 matches this single pass over the coordinate table.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

    End Sub


#End Region


End Module
