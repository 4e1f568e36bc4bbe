' Links equipment rows to reactive compensator installation units, refreshes the lookup references
' of the compensator unit tables, and imports voltage ranges from an Oracle source into the MySQL
' database. The two Vincula methods each run one multi-table UPDATE inside a MySQL transaction.
' That UPDATE matches equipment to unit by legacy id and copies the unit's id, installation and
' description into the equipment row. Atualiza_Un_Compensador_Reativo is a fixed sequence of
' update helpers, each followed by a one-step progress advance. Importa_Faixa_Tensao reads Oracle
' rows, inserts them in one transaction and commits, then runs follow-up updates on the new table;
' every method reports through Seta_Avisos.
Option Strict Off
Option Explicit On

Imports Falcon_Sup
Imports Falcon_Dic

Partial Public Module ModImportacao

    ''' <summary>
    ''' Stamps each compensator equipment row with the id, installation and description of the unit
    ''' whose id_antigo equals the equipment's id_antigo_un_compensador_reativo, all within one
    ''' transaction so a failure leaves no partial update.
    ''' </summary>
    Public Sub Vincula_Eq_Compensador_Reativo_Un_Compensador_Reativo(ByRef txt_avisos As TextBox)
        Dim SQL As String
        Dim Rst As New ADODB.Recordset

        ' Starts empty so the Catch block can still append it to the error message when the
        ' failure happens before the UPDATE text is built.
        SQL = ""

        Try

            '=================================================================================================================================================
            Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")
            '=================================================================================================================================================
            Call Seta_Avisos(txt_avisos, "Vinculando Equipamento na Unidade de Instalação")
            '=================================================================================================================================================
            SQL = "UPDATE " _
                & Clas_Main.Integracao.BD_Falcon _
                & "." _
                & Clas_Objetos.CO_Table_Eq_Compensador_Reativo _
                & " `e`, " _
                & Clas_Main.Integracao.BD_Falcon _
                & "." _
                & Clas_Objetos.CO_Table_Un_Compensador_Reativo _
                & " `u` SET `e`.`id_un_compensador_reativo` = `u`.`id`, `e`.`in_un_compensador_reativo` = `u`.`instalacao`, `e`.`ds_un_compensador_reativo` = `u`.`descricao` "
            ' The WHERE clause makes the comma join an inner join, so equipment rows with no unit
            ' sharing their legacy id are left unchanged rather than cleared.
            SQL = SQL & " WHERE `e`.`id_antigo_un_compensador_reativo` = `u`.`id_antigo` "
            ' A database error here raises an exception, which skips the COMMIT and lands in the
            ' Catch block.
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            '=================================================================================================================================================
            Clas_MySQL.Adodb_Connection.Execute("COMMIT")
            '=================================================================================================================================================
            Call Seta_Avisos(txt_avisos, "Vinculando Equipamento na Unidade de Instalação finalizado")
            '=================================================================================================================================================

        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                ' Prefers the last entry of the ADO provider's Errors collection over the .NET
                ' exception text, and always includes the SQL being run for diagnosis.
                If .Errors.Count > 0 Then
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & ControlChars.CrLf & "SQL: " & SQL)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & ControlChars.CrLf & "SQL: " & SQL)
                End If
            End With
            ' Undoes the UPDATE opened by START TRANSACTION, so the equipment table keeps its
            ' previous link columns.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")
        Finally
            Rst = Nothing
        End Try


    End Sub

    ''' <summary>
    ''' Same linking as the compensator equipment method, applied to the seccionador equipment
    ''' table, which must carry the same three link columns and the same legacy-id column.
    ''' </summary>
    Public Sub Vincula_Eq_Seccionador_Un_Compensador_Reativo(ByRef txt_avisos As TextBox)
        Dim SQL As String
        Dim Rst As New ADODB.Recordset

        SQL = ""

        Try

            '=================================================================================================================================================
            Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")
            '=================================================================================================================================================
            Call Seta_Avisos(txt_avisos, "Vinculando Equipamento Seccionador na Unidade Compensador Reativo")
            '=================================================================================================================================================
            SQL = "UPDATE " _
                & Clas_Main.Integracao.BD_Falcon _
                & "." _
                & Clas_Objetos.CO_Table_Eq_Seccionador _
                & " `e`, " _
                & Clas_Main.Integracao.BD_Falcon _
                & "." _
                & Clas_Objetos.CO_Table_Un_Compensador_Reativo _
                & " `u` SET `e`.`id_un_compensador_reativo` = `u`.`id`, `e`.`in_un_compensador_reativo` = `u`.`instalacao`, `e`.`ds_un_compensador_reativo` = `u`.`descricao` "
            ' Only seccionador rows whose legacy unit id matches a compensator unit's id_antigo
            ' are touched; others keep their current values.
            SQL = SQL & " WHERE `e`.`id_antigo_un_compensador_reativo` = `u`.`id_antigo` "
            Clas_MySQL.Adodb_Connection.Execute(SQL)
            '=================================================================================================================================================
            Clas_MySQL.Adodb_Connection.Execute("COMMIT")
            '=================================================================================================================================================
            Call Seta_Avisos(txt_avisos, "Vinculando Equipamento Seccionador na Unidade Compensador Reativo finalizado")
            '=================================================================================================================================================

        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & ControlChars.CrLf & "SQL: " & SQL)
                Else
                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & ControlChars.CrLf & "SQL: " & SQL)
                End If
            End With
            ' Rolls back the single UPDATE so a failed link leaves the seccionador table as it
            ' was.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")
        Finally
            Rst = Nothing
        End Try


    End Sub

    ''' <summary>
    ''' Runs the reference-table refresh for compensator units in a fixed order with no error
    ''' handling of its own; each helper deals with its own failures, so a failing step does not
    ''' stop the later ones. The initial Progress_Bars call sets a total of 35, which equals the
    ''' number of Progress_Bars(…, 1, 0) calls below, so adding or removing a step means changing
    ''' that total.
    ''' </summary>
    Public Sub Atualiza_Un_Compensador_Reativo(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel)

        '0%
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 35)

        ' These first helpers take the database name and the base compensator unit table, and each
        ' refreshes one lookup reference of that table.
        Call Atualiza_Sub_Tabela_Tipo_Grupo_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Compensador_Reativo(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Unidade(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Unidade_Seccionador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Situacao_Un_Compensador_Reativo(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Controle(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' From here on, the target is the unit table name with a "_dlo" or "_del" suffix appended,
        ' so each helper works on that derived table instead of the base one.
        Call Atualiza_Sub_Tabela_Un_Transformador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Classe_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_del")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Capacidade_Elo_Fusivel(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_del")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Potencia_Reativa(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_del")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_del")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Ligacao_Compensador_Reativo(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_del")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Fase_Conexao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_del")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' The last argument is passed as an empty string to the three segment-based helpers below.
        Call Atualiza_Tabelas_Conjunto_Eletrico_Pelo_Segmento_Media_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo", "")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Tabelas_Subestacao_Pelo_Segmento_Media_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo", "")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Tabelas_Alimentador_Pelo_Segmento_Media_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo", "")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Proprietario(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Regiao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Ponto_Notavel(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' Passes the seccionador equipment table, so this step resolves unit references held by
        ' seccionador rows through their legacy id.
        Call Atualiza_Tabelas_Un_Compensador_Reativo_Pelo_Id_Antigo(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Seccionador)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' The helpers from here down take only the warnings box and work on fixed tables, linking
        ' compensator equipment and units to their related entities.
        Call Atualiza_Tabelas_Conjunto_Eletrico_Eq_Compensador_Reativo_Un_Compensador_Reativo(txt_avisos)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Tabelas_Subestacao_Eq_Compensador_Reativo_Un_Compensador_Reativo(txt_avisos)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Tabelas_Alimentador_Eq_Compensador_Reativo_Un_Compensador_Reativo(txt_avisos)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Tabelas_Tipo_Unidade_Seccionador_Un_Compensador_Reativo(txt_avisos)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Tabelas_Tipo_Compensador_Reativo_Eq_Compensador_Reativo(txt_avisos)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Tabelas_Tipo_Eq_Compensador_Reativo_Eq_Compensador_Reativo(txt_avisos)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' The four "_Del" helpers handle the compensator equipment side, after the unit-side
        ' "_del" updates above.
        Call Atualiza_Tabelas_Tipo_Classe_Tensao_Eq_Compensador_Reativo_Del(txt_avisos)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Tabelas_Tipo_Capacidade_Elo_Fusivel_Eq_Compensador_Reativo_Del(txt_avisos)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Tabelas_Tipo_Tensao_Eq_Compensador_Reativo_Del(txt_avisos)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Tabelas_Tipo_Fase_Conexao_Eq_Compensador_Reativo_Del(txt_avisos)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Tabelas_Tipo_Controle_Eq_Compensador_Reativo(txt_avisos)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Tabelas_Tipo_Instalacao_Eq_Compensador_Reativo(txt_avisos)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' Reuses the phase-connection helper called earlier, now on the equipment table with the
        ' "_del" suffix instead of the unit table.
        Call Atualiza_Sub_Tabela_Tipo_Fase_Conexao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_del")
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' Last of the 35 progress steps; once it returns the bar has reached the total set at the
        ' start.
        Call Atualiza_Tabelas_Tipo_Instalacao_Eq_Seccionador_Un_Compensador_Reativo(txt_avisos)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

    End Sub


    ''' <summary>
    ''' Copies the voltage range rows from the Oracle source into the MySQL range table and then
    ''' refreshes their class references and descriptions. Returns False only when connecting,
    ''' querying or a later step fails; when the query returns no rows, or the recordset is not
    ''' open, Sucesso keeps its initial True.
    ''' </summary>
    Public Function Importa_Faixa_Tensao(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        Dim Sucesso As Boolean = True
        ' Numeric fields are read into Double, and any database NULL is mapped to 0 before use.
        Dim id_Faixa_Tensao As Double = 0
        Dim id_Classe_Tensao As Double = 0
        Dim Tensao_Inicial As Double = 0
        Dim Tensao_Final As Double = 0
        Dim id_Tipo_Classe_Tensao As Double = 0
        Dim SQL As String = ""
        Dim Rst As New ADODB.Recordset

        Try
            Call Seta_Avisos(txt_avisos, "Importando faixa de tensão")
            ' DISTINCT applies to all four columns together, and ordering by IDFAIXA makes rows
            ' insert in ascending id order.
            SQL = "SELECT DISTINCT"
            SQL = SQL & "  IDFAIXA"
            SQL = SQL & ", CLASSETENSAO"
            SQL = SQL & ", TENSAO_INICIAL"
            SQL = SQL & ", TENSAO_FINAL"
            SQL = SQL & " FROM E2.FAIXA_TENSAO"
            SQL = SQL & " ORDER BY IDFAIXA ASC"

            ' The Oracle connection opened here is closed in the Finally block on every path.
            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) = True Then
                If Clas_Oracle.Query_Consult_Oracle(SQL, Rst, False, True) = True Then
                    With Rst
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                ' The progress total is the number of source rows, and the loop
                                ' advances it by one per inserted row.
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                ' A single transaction covers every insert, so a failure on any
                                ' row rolls back all rows inserted so far.
                                Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")
                                Do While Not .EOF
                                    id_Faixa_Tensao = IIf(IsDBNull(.Fields("IDFAIXA").Value), 0, .Fields("IDFAIXA").Value)
                                    id_Classe_Tensao = IIf(IsDBNull(.Fields("CLASSETENSAO").Value), 0, .Fields("CLASSETENSAO").Value)
                                    Tensao_Inicial = IIf(IsDBNull(.Fields("TENSAO_INICIAL").Value), 0, .Fields("TENSAO_INICIAL").Value)
                                    Tensao_Final = IIf(IsDBNull(.Fields("TENSAO_FINAL").Value), 0, .Fields("TENSAO_FINAL").Value)
                                    ' The source class value is scaled by 1000 before lookup; for
                                    ' example, CLASSETENSAO 15 becomes a lookup of 15000, and a
                                    ' NULL class becomes 0 * 1000 = 0.
                                    id_Tipo_Classe_Tensao = Get_Tipo_Classe_Tensao_Pelo_Valor(id_Classe_Tensao * 1000)

                                    SQL = "INSERT INTO " _
                                        & Clas_Main.Integracao.BD_Falcon _
                                        & "." _
                                        & Clas_Objetos.CO_Table_Faixa_Tensao _
                                        & "(`id`, `id_tipo_classe_tensao`, `tensao_ini`, `tensao_fim`, `dt_cadastro`,`id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES("
                                    ' The Oracle IDFAIXA is kept as the MySQL id, so later
                                    ' references to a range use the source numbering.
                                    SQL = SQL & id_Faixa_Tensao & ","
                                    ' A lookup result of zero or less is written as SQL NULL, not
                                    ' as 0.
                                    SQL = SQL & IIf(id_Tipo_Classe_Tensao > 0, id_Tipo_Classe_Tensao, "NULL") & ","
                                    ' Both voltage bounds go through Clas_Main.Set_Double_MySql
                                    ' before being placed in the statement text.
                                    SQL = SQL & Clas_Main.Set_Double_MySql(Tensao_Inicial) & ","
                                    SQL = SQL & Clas_Main.Set_Double_MySql(Tensao_Final) & ","
                                    ' The column list names eight columns but only five values are
                                    ' written up to here, and no comma follows
                                    ' CURRENT_TIMESTAMP(). The statement is only valid if
                                    ' Set_User_Table_Name returns the leading comma and the three
                                    ' user values.
                                    SQL = SQL & "CURRENT_TIMESTAMP()"
                                    SQL = SQL & Set_User_Table_Name(User_Table_Insert, "") & ");"
                                    Clas_MySQL.Adodb_Connection.Execute(SQL)
                                    ' The cursor advances before the progress update, so the bar
                                    ' counts rows already inserted.
                                    .MoveNext()
                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop
                                ' The follow-up updates below run after the COMMIT, outside the
                                ' insert transaction, so a failure in them does not undo the
                                ' imported rows.
                                Clas_MySQL.Adodb_Connection.Execute("COMMIT")
                                '=================================================================================================================================================
                                Call Atualiza_Sub_Tabela_Tipo_Classe_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Faixa_Tensao)
                                '=================================================================================================================================================
                                Call Atualiza_Sigla_Descricao_Faixa_Tensao(txt_avisos)
                                Call Seta_Avisos(txt_avisos, "Importação da faixa de tensão finaliza.")
                                Sucesso = True
                            End If

                            ' Closed only when the recordset was open; an unopened recordset skips
                            ' both the import and the Close.
                            .Close()
                        End If
                    End With
                Else
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Sucesso = False
                End If
            Else
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Sucesso = False
            End If

            ' This return runs before the Finally block, which still disconnects Oracle.
            Return Sucesso

        Catch ex As Exception
            ' Oracle provider errors are checked first, so when both connections hold errors the
            ' Oracle message is the one shown.
            If Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Clas_Oracle.Adodb_Connection_Oracle.Errors(Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & ControlChars.CrLf & "SQL: " & SQL)
            ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & ControlChars.CrLf & "SQL: " & SQL)
            Else
                Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & ControlChars.CrLf & "SQL: " & SQL)
            End If
            ' Discards any inserts left uncommitted on the MySQL connection before the method
            ' reports failure.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")
            Return False
        Finally
            Rst = Nothing
            ' Runs on success, on failure and after either Return, so the Oracle session never
            ' outlives the call.
            Clas_Oracle.Disconnect_Oracle()
        End Try

    End Function


End Module
