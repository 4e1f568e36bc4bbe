' Copies lookup data from the Oracle schema E2 into the MySQL database named by
' Integracao.BD_Falcon: meter manufacturers, asymmetric interruption values and electrical sets.
' Each import function connects to Oracle and runs one SELECT into a recordset. It then opens a
' transaction on Adodb_Connection, inserts row by row while stepping the shared progress bar,
' commits, and reports to txt_avisos. On an exception it reports the latest error from the Oracle
' or MySQL connection, sends ROLLBACK and returns False, and its Finally block disconnects Oracle.
' A separate routine passes the electrical set table to Atualiza_Sub_Tabela_Distribuidora.
Imports Falcon_Cad.ModConversao
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports ADODB

Partial Public Module ModImportacao

    ''' <summary>
    ''' Returns False only when the Oracle connection or query fails or an exception is raised; an
    ''' unopened recordset or an empty result still returns True. Manufacturers are keyed by sigla,
    ''' so rows whose sigla already exists in the destination are skipped and a rerun adds only new
    ''' ones.
    ''' </summary>
    Public Function Importa_Fabricante_Medidor(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar, ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel, ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel) As Boolean
        Dim bl_processo As Boolean = True

        Dim ls_sigla As String = ""
        Dim ls_nome As String = ""
        Dim ls_sql As String = ""

        Dim rst_dados As New Recordset ' Recordset de interação

        Try
            Seta_Avisos(txt_avisos, "Importando Fabricante - Medidor")

            ' DISTINCT applies to the IDMARCA and DESCRICAO pair, so one IDMARCA with two
            ' descriptions yields two rows, both checked against the same sigla.
            ls_sql = "SELECT DISTINCT"
            ls_sql += "  IDMARCA"
            ls_sql += ", DESCRICAO"
            ls_sql += " FROM E2.MARCAS_MEDIDOR"
            ls_sql += " ORDER BY IDMARCA ASC"


            ' Estabelece conexão com o servidor Oracle
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
          
                ' Verifica se obteve instância da consulta oracle
                If Query_Consult_Oracle(ls_sql, rst_dados, False, True) Then

                    With rst_dados

                        ' Verifica se há dados na consulta
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' With zero rows no transaction is opened and no OK message is
                            ' written, but the recordset is still closed below.
                            If .RecordCount > 0 Then 'Testa se há registro para processar

                                ' Inicializando barra de progresso.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' Groups all inserts of this run in one MySQL transaction so the
                                ' ROLLBACK in the Catch block discards a partial import.
                                Adodb_Connection.Execute("START TRANSACTION")

                                While Not .EOF

                                    ' Null columns are read as empty text, so DBNull is never
                                    ' passed on to Set_String_MySql.
                                    ls_sigla = IIf(IsDBNull(.Fields("IDMARCA").Value), "", .Fields("IDMARCA").Value)
                                    ls_nome = IIf(IsDBNull(.Fields("DESCRICAO").Value), "", .Fields("DESCRICAO").Value)

                                    ' VERIFICA POR REGISTRO NO MYSQL
                                    If Not VerificaRegistroTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Fabricante, "`sigla` = '" & Set_String_MySql(ls_sigla, False) & "'") Then

                                        ' Every manufacturer is stored with id_tipo_pessoa 2, 'J',
                                        ' 'Jurídica'. The VALUES list is left open after
                                        ' CURRENT_TIMESTAMP() so the text from Set_User_Table_Name
                                        ' can be appended before the closing parenthesis.
                                        ls_sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Fabricante & "(`sigla`, `descricao`, `id_tipo_pessoa`, `sg_tipo_pessoa`, `ds_tipo_pessoa`, `dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES ('" & Set_String_MySql(ls_sigla, False) & "','" & Set_String_MySql(ls_nome, False) & "',2,'J','Jurídica',CURRENT_TIMESTAMP()"

                                        ls_sql += Set_User_Table_Name(User_Table_Insert, "") & ");"

                                        Adodb_Connection.Execute(ls_sql)

                                    End If


                                    ' The cursor advances before the progress step, giving one
                                    ' step per source row against the RecordCount set at the
                                    ' start.
                                    .MoveNext()
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While

                                ' Runs only after the loop ends; a failing INSERT jumps to Catch
                                ' first, so nothing of this run is committed.
                                Adodb_Connection.Execute("COMMIT")

                                Seta_Avisos(txt_avisos, "[OK] Importação de fabricantes - medidor finaliza.")
                            End If

                            .Close()
                            ' Reached only when the recordset was open; a closed one skips Close
                            ' and keeps the initial True.
                            bl_processo = True

                        End If

                    End With


                Else

                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    bl_processo = False

                End If

            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                bl_processo = False
            End If

            Importa_Fabricante_Medidor = bl_processo

        Catch ex As Exception

            ' The Oracle connection's error list is checked first, then the MySQL one, falling
            ' back to the exception text; ls_sql holds the last statement built, which is still
            ' the SELECT when the failure happens before the loop.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & ls_sql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & ls_sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & ls_sql)
            End If

            ' Sent whether or not START TRANSACTION was reached, for example when the Oracle query
            ' itself failed.
            Adodb_Connection.Execute("ROLLBACK")
            Importa_Fabricante_Medidor = False

        Finally

            ' Only drops the local reference; the recordset was already closed above when it had
            ' opened.
            rst_dados = Nothing

            ' Runs on success, failure and exception alike, so each import leaves Oracle
            ' disconnected and the next one must connect again.
            Disconnect_Oracle()

        End Try
    End Function

    ''' <summary>
    ''' Follows the same success rules as the manufacturer import. Each distinct I_ASSIMETRICA value
    ''' becomes one row, and afterwards the value used by the most EQ_SECCIONADOR records is flagged
    ''' as padrao.
    ''' </summary>
    Public Function Importa_Interrupcao_Assimetrica(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar, ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel, ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel) As Boolean
        Dim bl_processo As Boolean = True

        Dim dsn_id_interrupcao As Double = 0

        Dim dsn_quantidade As Double = 0
        ' Largest count seen so far; because it starts at 0 and COUNT(*) is at least 1, the first
        ' row always sets the default.
        Dim dsn_qtde_maior As Double = 0

        Dim dsn_interrupcao_padrao As Double = 0

        Dim ls_sql As String = ""

        Dim rst_dados As New Recordset ' Recordset de interação

        Try
            Seta_Avisos(txt_avisos, "Importando interrupção assimétrica")

            ' GROUP BY yields one row per value with its count; a null I_ASSIMETRICA forms its own
            ' group and is later read as 0.
            ls_sql = "SELECT DISTINCT"
            ls_sql += "  I_ASSIMETRICA"
            ls_sql += ", COUNT(*) QTDE"
            ls_sql += " FROM E2.EQ_SECCIONADOR"
            ls_sql += " GROUP BY I_ASSIMETRICA"
            ls_sql += " ORDER BY I_ASSIMETRICA ASC"


            ' Estabelece conexão com o servidor Oracle
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                ' Verifica se obteve instância da consulta oracle
                If Query_Consult_Oracle(ls_sql, rst_dados, False, True) Then

                    With rst_dados

                        ' Verifica se há dados na consulta
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then 'Testa se há registro para processar

                                ' Inicializando barra de progresso.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Adodb_Connection.Execute("START TRANSACTION")

                                While Not .EOF

                                    dsn_id_interrupcao = IIf(IsDBNull(.Fields("I_ASSIMETRICA").Value), 0, .Fields("I_ASSIMETRICA").Value)
                                    dsn_quantidade = IIf(IsDBNull(.Fields("QTDE").Value), 0, .Fields("QTDE").Value)

                                    ' Strict greater-than keeps the first of tied values, and rows
                                    ' arrive in ascending I_ASSIMETRICA, so ties go to the smaller
                                    ' value. Example: rows (10, 5), (12.5, 8), (16, 8) leave
                                    ' dsn_qtde_maior 8 and dsn_interrupcao_padrao 12.5.
                                    If dsn_quantidade > dsn_qtde_maior Then
                                        dsn_qtde_maior = dsn_quantidade
                                        dsn_interrupcao_padrao = dsn_id_interrupcao
                                    End If

                                    ' The value goes into valor as a number and into descricao as
                                    ' quoted text. Every row starts with padrao 0 and ativo 1.
                                    ' There is no existence check, so a rerun inserts the values
                                    ' again.
                                    ls_sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Interrupcao_Assimetrica & "(`valor`, `descricao`, `padrao`, `ativo`, `dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES (" & Set_Double_MySql(dsn_id_interrupcao) & ",'" & Set_Double_MySql(dsn_id_interrupcao) & "',0,1,CURRENT_TIMESTAMP()"

                                    ls_sql += Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    Adodb_Connection.Execute(ls_sql)

                                    .MoveNext()
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While

                                ' The commit comes before the default update, so an error in the
                                ' UPDATE below still leaves the inserted values in place.
                                Adodb_Connection.Execute("COMMIT")

                                ' ATUALIZA PARA PADRAO
                                ls_sql = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Interrupcao_Assimetrica & " SET `padrao` = 1 WHERE `valor` = " & Set_Double_MySql(dsn_interrupcao_padrao)

                                ' Matches on valor alone, so every row holding that value,
                                ' including rows from an earlier run, gets padrao 1; rows already
                                ' marked 1 are not reset.
                                Adodb_Connection.Execute(ls_sql)

                                Seta_Avisos(txt_avisos, "[OK] Importação de interrupção assimétrica finaliza.")
                            End If

                            .Close()
                            bl_processo = True

                        End If

                    End With

                Else

                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    bl_processo = False

                End If

            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                bl_processo = False
            End If

            Importa_Interrupcao_Assimetrica = bl_processo

        Catch ex As Exception

            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & ls_sql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & ls_sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & ls_sql)
            End If

            ' Rows committed before the padrao update are not undone by this rollback.
            Adodb_Connection.Execute("ROLLBACK")
            Importa_Interrupcao_Assimetrica = False

        Finally

            rst_dados = Nothing

            Disconnect_Oracle()

        End Try
    End Function

    ''' <summary>
    ''' Inserts every CONJUNTOS row, keeping the source id in id_antigo and the current
    ''' idbl_id_distribuidora as id_distribuidora. It follows the same success rules as the other
    ''' imports.
    ''' </summary>
    Public Function Importa_Conjunto_Eletrico(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar, ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel, ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel) As Boolean
        Dim bl_processo As Boolean = True

        Dim dsn_id_conjunto As Double = 0

        Dim ls_nome As String = ""
        Dim dbl_codigo_aneel As Double = 0

        Dim ls_status As String = ""

        Dim ls_sql As String = ""

        Dim rst_dados As New Recordset ' Recordset de interação

        Try
            Seta_Avisos(txt_avisos, "Importando conjunto elétrico")

            ' Ordering by IDCONJUNTO makes the inserts follow ascending source ids.
            ls_sql = "SELECT DISTINCT"
            ls_sql += "  IDCONJUNTO"
            ls_sql += ", NOME"
            ls_sql += ", CODIGO_ANEEL"
            ls_sql += ", ATIVO"
            ls_sql += " FROM E2.CONJUNTOS"
            ls_sql += " ORDER BY IDCONJUNTO ASC"

            ' Estabelece conexão com o servidor Oracle
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                ' Verifica se obteve instância da consulta oracle
                If Query_Consult_Oracle(ls_sql, rst_dados, False, True) Then

                    With rst_dados

                        ' Verifica se há dados na consulta
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then 'Testa se há registro para processar

                                ' Inicializando barra de progresso.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Adodb_Connection.Execute("START TRANSACTION")

                                While Not .EOF

                                    ' A null IDCONJUNTO becomes 0 and is stored as id_antigo 0.
                                    dsn_id_conjunto = IIf(IsDBNull(.Fields("IDCONJUNTO").Value), 0, .Fields("IDCONJUNTO").Value)

                                    ls_nome = IIf(IsDBNull(.Fields("NOME").Value), "", .Fields("NOME").Value)
                                    ' Kept as a Double and concatenated straight into the quoted
                                    ' sigla, without passing through Set_Double_MySql.
                                    dbl_codigo_aneel = IIf(IsDBNull(.Fields("CODIGO_ANEEL").Value), 0, .Fields("CODIGO_ANEEL").Value)
                                    ls_status = IIf(IsDBNull(.Fields("ATIVO").Value), "S", .Fields("ATIVO").Value)

                                    ' sigla takes CODIGO_ANEEL as text, with null becoming '0'.
                                    ' padrao is 1 only when the query returned exactly one set.
                                    ' ativo is 1 only for ATIVO 'S' (null reads as 'S'). There is
                                    ' no existence check, so a rerun inserts every set again.
                                    ls_sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Conjunto_Eletrico & " (`sigla`, `descricao`, `id_distribuidora`, `id_antigo`, `padrao`, `ativo`, `dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES ('" & dbl_codigo_aneel & "','" & Set_String_MySql(ls_nome, False) & "'," & idbl_id_distribuidora & "," & dsn_id_conjunto & "," & IIf(.RecordCount = 1, 1, 0) & "," & IIf(ls_status = "S", 1, 0) & ",CURRENT_TIMESTAMP()"

                                    ls_sql += Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    ' One INSERT per row inside the open transaction; a failure
                                    ' here rolls back every set inserted so far in this run.
                                    Adodb_Connection.Execute(ls_sql)

                                    .MoveNext()
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While

                                ' The OK message below is written only after this commit succeeds.
                                Adodb_Connection.Execute("COMMIT")

                                Seta_Avisos(txt_avisos, "[OK] Importação do conjunto elétrico finaliza.")
                            End If

                            .Close()
                            bl_processo = True

                        End If

                    End With

                Else

                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    bl_processo = False

                End If

            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                bl_processo = False
            End If

            Importa_Conjunto_Eletrico = bl_processo

        Catch ex As Exception

            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & ls_sql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & ls_sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & ls_sql)
            End If

            Adodb_Connection.Execute("ROLLBACK")
            Importa_Conjunto_Eletrico = False

        Finally

            rst_dados = Nothing

            Disconnect_Oracle()

        End Try
    End Function

    ''' <summary>
    ''' Returns no status to the caller and has no handler of its own. It sizes the progress bar to
    ''' one step, hands the electrical set table to Atualiza_Sub_Tabela_Distribuidora, and then
    ''' advances that single step.
    ''' </summary>
    Public Sub Atualiza_Conjunto_Eletrico(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar, ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel, ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 1)

        ' Atualiza a distribuidora da tabela de conjunto elétrico
        Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Integracao.BD_Falcon, CO_Table_Conjunto_Eletrico)

        ' Runs only after the call returns, so an exception raised by the update leaves the bar at
        ' zero.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

    End Sub

End Module
