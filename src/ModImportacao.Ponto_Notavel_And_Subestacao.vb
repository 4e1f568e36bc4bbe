' Refreshes the lookup sub-tables tied to the notable-point table, rebuilds each notable point's
' abbreviation and description from its component codes and texts, and imports substations from an
' Oracle source into the MySQL database. Each routine reports progress through Progress_Bars and
' writes messages to the txt_avisos text box. Both writing routines send their row writes over the
' shared Adodb_Connection inside one explicit transaction, committed after the loop and rolled
' back in the catch block. The substation import turns Oracle ids into local ids through lookup
' helpers, so ids those lookups cannot resolve end up as NULL or zero in the inserted rows.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel
Imports Falcon_Rel.Clas_Relatorio
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_SQLServer
Imports Falcon_Sup.Clas_Tratamento
Imports Falcon_Sup.Mod_Head

Partial Public Module ModImportacao


    '*********************************************************************************************************************************************
    Public Sub Atualiza_Ponto_Notavel(ByRef txt_avisos As TextBox,
                                      ByRef Barra_Progresso As ToolStripProgressBar,
                                      ByRef Percentural As ToolStripStatusLabel,
                                      ByRef Informativo As ToolStripStatusLabel)

        ' Across this module, Progress_Bars is called with 0 and a total to start the bar and with
        ' 1, 0 to advance it one step; the total of 13 here matches the thirteen sub-table updates
        ' that follow.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 13)
        ' Every sub-table update receives the same database name and the notable-point table name,
        ' so each one is driven from that same source table.
        Atualiza_Sub_Tabela_Tipo_Ponto_Notavel(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Notavel)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Caracteristica(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Notavel)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Situacao_Ponto_Notavel(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Notavel)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Notavel)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Conjunto_Eletrico(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Notavel)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Proprietario(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Notavel)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Regiao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Notavel)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Cep_Uf(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Notavel)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Cep_Cidade(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Notavel)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Cep_Distrito(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Notavel)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Cep_Bairro(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Notavel)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Cep_Logradouro(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Notavel)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Instalacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Notavel)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

    End Sub

    '*********************************************************************************************************************************************
    Public Sub Atualiza_Ponto_Notavel_Sigla_Descricao(ByRef txt_avisos As TextBox,
                                                      ByRef Barra_Progresso As ToolStripProgressBar,
                                                      ByRef Percentural As ToolStripStatusLabel,
                                                      ByRef Informativo As ToolStripStatusLabel)

        ' These locals are overwritten for every row, so the empty and zero initial values only
        ' matter before the first record.
        Dim sg_tipo_ponto_notavel As String = ""
        Dim ds_tipo_ponto_notavel As String = ""
        Dim sg_proprietario As String = ""
        Dim ds_proprietario As String = ""
        Dim sg_caracteristica As String = ""
        Dim ds_caracteristica As String = ""
        Dim sg_regiao As String = ""
        Dim ds_regiao As String = ""
        Dim id_ponto_notavel As Double = 0
        Dim sigla As String = ""
        Dim descricao As String = ""
        Dim Sql As String = ""
        Dim Rst_Pnt As New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Atualizando Sigla e Descrição")

            ' All columns are read, but only id and the eight sg_ and ds_ columns are used below.
            Sql = "SELECT * FROM " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel

            If Query_Consult(Sql, Rst_Pnt, True, True) Then

                With Rst_Pnt

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        ' With an empty table, no transaction is opened and no completion message
                        ' is shown, but the recordset is still closed.
                        If .RecordCount > 0 Then

                            ' The bar total is the row count, and the loop advances it once per
                            ' row.
                            Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                            ' All per-row UPDATEs go into one transaction, so they are committed
                            ' together after the loop or undone by the ROLLBACK in the catch
                            ' block.
                            Adodb_Connection.Execute("START TRANSACTION")

                            While Not .EOF

                                ' A null id becomes 0, which makes the UPDATE below target WHERE
                                ' `id` = 0.
                                id_ponto_notavel = IIf(IsDBNull(.Fields("id").Value), 0, .Fields("id").Value)

                                ' Null codes and texts become empty strings before they reach the
                                ' builders; how empty parts are treated is decided inside
                                ' Monta_Ponto_Notavel_Sigla and Monta_Ponto_Notavel_Descricao.
                                sg_tipo_ponto_notavel = IIf(IsDBNull(.Fields("sg_tipo_ponto_notavel").Value), "", .Fields("sg_tipo_ponto_notavel").Value)
                                ds_tipo_ponto_notavel = IIf(IsDBNull(.Fields("ds_tipo_ponto_notavel").Value), "", .Fields("ds_tipo_ponto_notavel").Value)
                                sg_proprietario = IIf(IsDBNull(.Fields("sg_proprietario").Value), "", .Fields("sg_proprietario").Value)
                                ds_proprietario = IIf(IsDBNull(.Fields("ds_proprietario").Value), "", .Fields("ds_proprietario").Value)
                                sg_caracteristica = IIf(IsDBNull(.Fields("sg_caracteristica").Value), "", .Fields("sg_caracteristica").Value)
                                ds_caracteristica = IIf(IsDBNull(.Fields("ds_caracteristica").Value), "", .Fields("ds_caracteristica").Value)
                                sg_regiao = IIf(IsDBNull(.Fields("sg_regiao").Value), "", .Fields("sg_regiao").Value)
                                ds_regiao = IIf(IsDBNull(.Fields("ds_regiao").Value), "", .Fields("ds_regiao").Value)
                                ' The abbreviation is built from the four codes and the
                                ' description from the four texts, both in the order type, owner,
                                ' characteristic, region.
                                sigla = Monta_Ponto_Notavel_Sigla(sg_tipo_ponto_notavel, sg_proprietario, sg_caracteristica, sg_regiao)
                                descricao = Monta_Ponto_Notavel_Descricao(ds_tipo_ponto_notavel, ds_proprietario, ds_caracteristica, ds_regiao)

                                ' Text values go through Set_String_MySql before being placed
                                ' inside single quotes, while the id is concatenated as a bare
                                ' number.
                                Sql = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel &
                                    " SET `sigla` = '" & Set_String_MySql(sigla, False) & "'," &
                                    "`descricao` = '" & Set_String_MySql(descricao, False) & "' " &
                                    "WHERE `id` = " & id_ponto_notavel

                                Adodb_Connection.Execute(Sql)

                                .MoveNext()

                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                            End While

                            ' COMMIT runs only after every row has been updated, so a failure
                            ' partway through leaves no partial refresh committed.
                            Adodb_Connection.Execute("COMMIT")

                            Seta_Avisos(txt_avisos, "[OK] Finalizado Sigla e Descrição")

                        End If

                        .Close()

                    End If

                End With

            End If


        Catch EX As Exception

            ' The last provider error on the MySQL connection is preferred over the exception
            ' message because it carries the database's own text; the SQL shown is the last
            ' statement built.
            With Adodb_Connection

                If .Errors.Count > 0 Then

                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & Sql)

                Else

                    Seta_Avisos(txt_avisos, "Erro: " & EX.Message & vbCrLf & "SQL: " & Sql)

                End If

                ' ROLLBACK is sent even when the failure happened before START TRANSACTION, for
                ' example in the initial SELECT.
                Adodb_Connection.Execute("ROLLBACK")

            End With

        Finally

            ' The recordset is closed if it is still open, then released.
            If Rst_Pnt IsNot Nothing AndAlso Rst_Pnt.State = ADODB.ObjectStateEnum.adStateOpen Then Rst_Pnt.Close()
            Rst_Pnt = Nothing

        End Try

    End Sub

    '***************************************************************************************************************************************************************************************************************************************************
    Public Function Importa_Subestacao(ByRef txt_avisos As TextBox,
                                   ByRef Barra_Progresso As ToolStripProgressBar,
                                   ByRef Percentural As ToolStripStatusLabel,
                                   ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' retorno is set to False only when the Oracle connection or query fails; an empty result
        ' set still returns True.
        Dim retorno As Boolean = True

        Dim IdSub As String = ""
        Dim Tipo As Integer = 0
        Dim IdPontoSc As Double = 0
        Dim Nome As String = ""
        Dim IdRegiao As Double = 0
        Dim IdBairro As Double = 0
        Dim Endereco As String = ""
        Dim ResistenciaMalha As Double = 0
        Dim IdConjunto As Double = 0
        Dim tipo_subestacao As Double = 0
        Dim ponto_notavel As Double = 0
        Dim id_uf As Double = 0
        Dim id_cidade As Double = 0
        Dim id_distrito As Double = 0
        Dim id_bairro As Double = 0
        Dim id_logradouro As Double = 0
        Dim id_situacao_sub As Double = 0
        ' This initial value is replaced for each row by the lookup on IDCONJUNTO.
        Dim conjunto_eletrico_seldavio As Double = idbl_id_conjunto_eletrico
        Dim Sql As String = ""
        Dim oRs As New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Importando subestação")

            ' The default substation situation is fetched once and applied to every inserted row;
            ' a non-positive result is written as NULL.
            id_situacao_sub = Get_Situacao_Subestacao_Padrao()

            Sql = "SELECT DISTINCT "

            Sql += "  IDSUBESTACAO"
            Sql += ", TIPO"
            Sql += ", IDPONTOSC"
            Sql += ", NOME"
            Sql += ", IDREGIAO"
            Sql += ", IDBAIRRO"
            Sql += ", ENDERECO"
            Sql += ", RESISTENCIA_MALHA"
            Sql += ", IDCONJUNTO"

            Sql += " FROM E2.SUBESTACOES"
            Sql += " ORDER BY GID ASC"

            ' The Oracle connection opened here is closed in the Finally block through
            ' Disconnect_Oracle, whichever path is taken.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                ' Rows are read through the Oracle connection, while every INSERT below goes
                ' through the MySQL Adodb_Connection.
                If Query_Consult_Oracle(Sql, oRs, False, True) Then

                    With oRs

                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            If .RecordCount > 0 Then

                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' The inserts share one transaction, so one failing row rolls back
                                ' every substation inserted in this run.
                                Adodb_Connection.Execute("START TRANSACTION")

                                While Not .EOF

                                    ' Null text columns become empty strings and null numeric
                                    ' columns become 0 before any lookup runs.
                                    IdSub = IIf(IsDBNull(.Fields("IDSUBESTACAO").Value), "", .Fields("IDSUBESTACAO").Value)
                                    Tipo = IIf(IsDBNull(.Fields("TIPO").Value), 0, .Fields("TIPO").Value)
                                    IdPontoSc = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)
                                    Nome = IIf(IsDBNull(.Fields("NOME").Value), "", .Fields("NOME").Value)
                                    IdRegiao = IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)
                                    IdBairro = IIf(IsDBNull(.Fields("IDBAIRRO").Value), 0, .Fields("IDBAIRRO").Value)
                                    Endereco = IIf(IsDBNull(.Fields("ENDERECO").Value), "", .Fields("ENDERECO").Value)
                                    ' Only when Empresa.Id_Empresa is 330, the words "ESTRADA "
                                    ' and "RUA " are removed wherever they appear and the result
                                    ' is trimmed before the street lookup; for example "RUA DAS
                                    ' FLORES" becomes "DAS FLORES".
                                    If Empresa.Id_Empresa = 330 Then Endereco = Endereco.Replace("ESTRADA ", "").Replace("RUA ", "").Trim
                                    ResistenciaMalha = IIf(IsDBNull(.Fields("RESISTENCIA_MALHA").Value), 0, .Fields("RESISTENCIA_MALHA").Value)
                                    IdConjunto = IIf(IsDBNull(.Fields("IDCONJUNTO").Value), 0, .Fields("IDCONJUNTO").Value)

                                    ' Oracle codes are converted to local ids here, and the UF is
                                    ' looked up first because the city, district, neighborhood and
                                    ' street lookups all take id_uf.
                                    tipo_subestacao = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Subestacao, Tipo, 1)
                                    ponto_notavel = Get_Ponto_Notavel(IdPontoSc)
                                    conjunto_eletrico_seldavio = Get_Conjunto_Eletrico_Seldavio(IdConjunto)
                                    ' IdRegiao is the only location key passed for UF, city and
                                    ' district, and it is passed twice to both the neighborhood
                                    ' and street lookups.
                                    id_uf = Get_Uf(IdRegiao, idbl_id_uf)
                                    id_cidade = Get_Cidade(IdRegiao, id_uf, 0)
                                    id_distrito = Get_Distrito(IdRegiao, id_uf, 0)
                                    id_bairro = Get_Bairro(IdBairro, IdRegiao, IdRegiao, id_uf, 0)
                                    ' The street is matched by its address text rather than by an
                                    ' id.
                                    id_logradouro = Get_Logrouro_Pela_Descricao(Endereco, IdBairro, IdRegiao, IdRegiao, id_uf, 0)

                                    ' The column list names 21 columns; the values below supply
                                    ' the first 18, and the last three user columns come from
                                    ' Set_User_Table_Name.
                                    Sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Subestacao & "(`sigla`, `descricao`, `id_distribuidora`, `id_conjunto_eletrico`, `id_tipo_subestacao`, `id_proprietario`, `id_situacao_subestacao`, `id_ponto_notavel`, `id_uf`, `id_cidade` ,`id_distrito`, `id_bairro`, `id_logradouro`, `vl_r1`, `id_antigo`, `padrao`, `ativo`, `dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES "

                                    ' The Oracle substation id fills both sigla and id_antigo, and
                                    ' NOME fills descricao.
                                    Sql = Sql & "('" & Set_String_MySql(IdSub, False) & "','"
                                    Sql = Sql & Set_String_MySql(Nome, False) & "',"
                                    ' Ids that are zero or negative are written as NULL; for
                                    ' example, an IDPONTOSC with no matching notable point gives
                                    ' ponto_notavel 0 and stores NULL.
                                    Sql = Sql & IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                                    Sql = Sql & IIf(conjunto_eletrico_seldavio > 0, conjunto_eletrico_seldavio, "NULL") & ","
                                    Sql = Sql & IIf(tipo_subestacao > 0, tipo_subestacao, "NULL") & ","
                                    Sql = Sql & IIf(idbl_id_proprietario > 0, idbl_id_proprietario, "NULL") & ","
                                    Sql = Sql & IIf(id_situacao_sub > 0, id_situacao_sub, "NULL") & ","
                                    Sql = Sql & IIf(ponto_notavel > 0, ponto_notavel, "NULL") & ","
                                    ' Unlike the neighboring columns, UF, city, district and
                                    ' neighborhood have no NULL guard, so a 0 returned by their
                                    ' lookups is stored as 0.
                                    Sql = Sql & id_uf & "," & id_cidade & "," & id_distrito & "," & id_bairro & ","
                                    Sql = Sql & IIf(id_logradouro > 0, id_logradouro, "NULL") & ","
                                    ' The grid resistance goes into vl_r1 through
                                    ' Set_Double_MySql.
                                    Sql = Sql & Set_Double_MySql(ResistenciaMalha) & ","
                                    Sql = Sql & "'" & Set_String_MySql(IdSub, False) & "',"
                                    ' padrao is 0, ativo is 1 and dt_cadastro takes the server
                                    ' time; the text from Set_User_Table_Name is appended directly
                                    ' after CURRENT_TIMESTAMP(), so the separating comma before
                                    ' the user columns has to come from that text.
                                    Sql = Sql & "0,1,CURRENT_TIMESTAMP()"
                                    Sql = Sql & Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    Adodb_Connection.Execute(Sql)
                                    .MoveNext()
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                End While

                                ' COMMIT runs only after every Oracle row has been inserted.
                                Adodb_Connection.Execute("COMMIT")
                                Seta_Avisos(txt_avisos, "[OK] Importação da subestação finaliza.")

                            End If
                            .Close()
                            retorno = True
                        End If

                    End With

                Else

                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    retorno = False

                End If

            Else

                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                retorno = False

            End If

            Return retorno

        Catch EX As Exception

            ' Errors on the Oracle connection are reported first, then those on the MySQL
            ' connection, and otherwise the exception message.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then

                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & Sql)

            ElseIf Adodb_Connection.Errors.Count > 0 Then

                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & Sql)

            Else

                Seta_Avisos(txt_avisos, "Erro: " & EX.Message & vbCrLf & "SQL: " & Sql)

            End If

            ' ROLLBACK always targets the MySQL connection, even when the failure came from the
            ' Oracle side.
            Adodb_Connection.Execute("ROLLBACK")
            Return False

        Finally

            ' Disconnect_Oracle runs on every path, including the Return statements in the Try and
            ' Catch blocks.
            oRs = Nothing
            Disconnect_Oracle()

        End Try

    End Function

End Module
