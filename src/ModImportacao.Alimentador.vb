' Copies feeder records from the Oracle table E2.ALIMENTADORES into the MySQL feeder table, then
' refreshes that table's reference columns. Importa_Alimentador reads the source rows in one
' query. For each row it maps the source substation, busbar, voltage and notable-point values to
' target ids through lookup functions, then builds and runs one INSERT. All inserts share a single
' MySQL transaction on Adodb_Connection, which is committed after the loop or rolled back on any
' exception. Atualiza_Alimentador runs a fixed sequence of sub-table updates against
' CO_Table_Alimentador, moving the progress bar one step per call.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModImportacao

    ''' <summary>
    ''' Returns True when the query runs, including when it yields no rows or the recordset is not
    ''' open. Returns False when the connection or query fails or any exception is raised. The
    ''' Oracle connection is closed in Finally on every path.
    ''' </summary>
    Function Importa_Alimentador(ByRef txt_avisos As TextBox,
                                 ByRef Barra_Progresso As ToolStripProgressBar,
                                 ByRef Percentural As ToolStripStatusLabel,
                                 ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' bool_sucesso holds the success flag that is returned. It starts True and
        ' is set False only on connection or query failure.
        Dim bool_sucesso As Boolean = True

        ' Per-row values read from the source fields. They are overwritten on every iteration, and
        ' a NULL field becomes 0 or "".
        Dim dbl_id_alimentador As Double = 0
        Dim dbl_id_barramento As Double = 0
        Dim str_id_subestacao As String = ""
        Dim dbl_id_pontosc As Double = 0

        Dim dbl_id_regiao_icf As Double = 0
        Dim dbl_id_icf As Double = 0
        Dim str_id_tipo_icf As String = ""

        Dim str_nome_alimentador As String = ""

        Dim dbl_tension_nominal As Double = 0
        Dim dbl_tension_operation As Double = 0

        Dim dbl_rf_alimentador As Double = 0
        Dim dbl_correcao_p1 As Double = 0
        Dim dbl_correcao_p2 As Double = 0
        Dim dbl_correcao_p3 As Double = 0

        ' Target ids found from the source values by the lookup functions. When a lookup returns 0
        ' or less, the INSERT writes NULL for that column.
        Dim dbl_id_subestacao As Double = 0
        Dim dbl_id_barramento_falcon As Double = 0

        ' Values that are the same for every inserted row. The int_ variables are declared Double,
        ' so they pass through the same "> 0 else NULL" test as the ids.
        Dim dbl_situacao As Double = Get_Situacao_Alimentador_Padrao()
        Dim int_tipo_tensao_nominal As Double = 0
        Dim int_tipo_tensao_operacao As Double = 0
        Dim int_tipo_corrente As Double = 1
        Dim int_tipo_funcao_alimentador As Double = Get_Tipo_Funcao_Alimentador_Padrao()
        Dim int_relacao_corrente As Double = 1
        Dim int_tipo_relacao_potencia As Double = 1

        Dim dbl_id_ponto_notavel As Double = 0
        Dim dbl_id_ponto_notavel_regiao As Double = 0
        ' Never assigned, so id_un_seccionador is always inserted as NULL. The source disconnector
        ' fields go into id_antigo_un_seccionador instead.
        Dim dbl_id_un_seccionador As Double = 0

        ' Written as literal 0 into atipico and reconfigurado for every row.
        Dim bool_atipico As Integer = 0
        Dim bool_reconfigurado As Integer = 0

        ' Written unchanged into vl_tensao_operacao and id_tipo_grupo_tensao for every row.
        Dim dbl_tensao_operacao As Double = 1
        Dim dbl_id_tipo_grupo_tensao As Double = 2


        ' Reset to "" for each row, so the sigla column is always inserted empty.
        Dim str_id_antigo_alimentador As String = ""
        Dim str_SQL As String = ""

        Dim recordset_importa As New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Importando alimentador subestação")

            ' DISTINCT applies to all fourteen columns together, so only rows identical in every
            ' column collapse into one. The ORDER BY fixes the order in which rows are inserted.
            str_SQL = "SELECT DISTINCT"
            str_SQL += "  IDALIMENTADOR"
            str_SQL += ", IDBARRAMENTO"
            str_SQL += ", IDSUBESTACAO"
            str_SQL += ", IDPONTOSC"
            str_SQL += ", IDREGIAO_ISECCIONADORA"
            str_SQL += ", IDISECCIONADORA"
            str_SQL += ", TIPO_ISECCIONADORA"
            str_SQL += ", NOME"
            str_SQL += ", TENSAO_NOMINAL"
            str_SQL += ", TENSAO_OPERACIONAL"
            str_SQL += ", RESISTENCIA_FALTA"
            str_SQL += ", CORRECAO_P1"
            str_SQL += ", CORRECAO_P2"
            str_SQL += ", CORRECAO_P3"
            str_SQL += " FROM E2.ALIMENTADORES"
            str_SQL += " ORDER BY IDSUBESTACAO ASC, IDBARRAMENTO ASC, IDALIMENTADOR ASC"


            ' If the connection fails, the function returns False with nothing inserted.
            ' Disconnect_Oracle in Finally still runs.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                If Query_Consult_Oracle(str_SQL, recordset_importa, False, True) Then

                    With recordset_importa

                        ' If the recordset is not open, nothing is inserted or closed, and
                        ' bool_sucesso stays True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            ' With zero rows, no transaction is started, and the recordset is
                            ' closed and reported as success.
                            If .RecordCount > 0 Then

                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' The transaction runs on the MySQL connection, not the Oracle
                                ' one. Every INSERT in the loop stays pending until the COMMIT
                                ' after the loop. The ROLLBACK in Catch discards them.
                                Adodb_Connection.Execute("START TRANSACTION")

                                Do Until .EOF

                                    ' A NULL IDALIMENTADOR gives 0, which is later written to
                                    ' id_antigo through Set_Double_MySql rather than as NULL.
                                    dbl_id_alimentador = IIf(IsDBNull(.Fields("IDALIMENTADOR").Value), 0, .Fields("IDALIMENTADOR").Value)
                                    dbl_id_barramento = IIf(IsDBNull(.Fields("IDBARRAMENTO").Value), 0, .Fields("IDBARRAMENTO").Value)
                                    str_id_subestacao = IIf(IsDBNull(.Fields("IDSUBESTACAO").Value), "", .Fields("IDSUBESTACAO").Value)

                                    dbl_id_pontosc = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)

                                    dbl_id_regiao_icf = IIf(IsDBNull(.Fields("IDREGIAO_ISECCIONADORA").Value), 0, .Fields("IDREGIAO_ISECCIONADORA").Value)
                                    dbl_id_icf = IIf(IsDBNull(.Fields("IDISECCIONADORA").Value), 0, .Fields("IDISECCIONADORA").Value)
                                    str_id_tipo_icf = IIf(IsDBNull(.Fields("TIPO_ISECCIONADORA").Value), "", .Fields("TIPO_ISECCIONADORA").Value)


                                    str_nome_alimentador = IIf(IsDBNull(.Fields("NOME").Value), "", .Fields("NOME").Value)

                                    dbl_tension_nominal = IIf(IsDBNull(.Fields("TENSAO_NOMINAL").Value), 0, .Fields("TENSAO_NOMINAL").Value)
                                    dbl_tension_operation = IIf(IsDBNull(.Fields("TENSAO_OPERACIONAL").Value), 0, .Fields("TENSAO_OPERACIONAL").Value)

                                    dbl_rf_alimentador = IIf(IsDBNull(.Fields("RESISTENCIA_FALTA").Value), 0, .Fields("RESISTENCIA_FALTA").Value)
                                    dbl_correcao_p1 = IIf(IsDBNull(.Fields("CORRECAO_P1").Value), 0, .Fields("CORRECAO_P1").Value)
                                    dbl_correcao_p2 = IIf(IsDBNull(.Fields("CORRECAO_P2").Value), 0, .Fields("CORRECAO_P2").Value)
                                    dbl_correcao_p3 = IIf(IsDBNull(.Fields("CORRECAO_P3").Value), 0, .Fields("CORRECAO_P3").Value)


                                    str_id_antigo_alimentador = ""
                                    ' campo sigla
                                    ' Falcao não tem campo no aletrado

                                    dbl_id_subestacao = Get_Subestacao_Seldavio(str_id_subestacao)
                                    ' The busbar is looked up by the source busbar id together
                                    ' with the source substation id.
                                    dbl_id_barramento_falcon = Get_Barramento_Seldavio(dbl_id_barramento, str_id_subestacao)

                                    ' Maps the numeric nominal and operating voltages to
                                    ' voltage-type ids.
                                    int_tipo_tensao_nominal = Get_Tipo_Tensao_Pelo_Valor(dbl_tension_nominal)
                                    int_tipo_tensao_operacao = Get_Tipo_Tensao_Pelo_Valor(dbl_tension_operation)

                                    ' The region is looked up from the resolved notable-point id,
                                    ' not the source one. If the first lookup gives 0, the region
                                    ' lookup receives 0.
                                    dbl_id_ponto_notavel = Get_Ponto_Notavel(dbl_id_pontosc)
                                    dbl_id_ponto_notavel_regiao = Get_Ponto_Notavel_Regiao(dbl_id_ponto_notavel)


                                    ' The 34 listed columns must stay in the same order as the
                                    ' values appended below. Adding or moving a column means
                                    ' changing both places.
                                    str_SQL = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Alimentador &
                                                  " (`sigla`, `descricao`, `id_situacao_alimentador`, `id_tipo_grupo_tensao`, `id_tipo_funcao_alimentador`, `atipico`, `reconfigurado`, `id_distribuidora`, `id_subestacao`, `id_barramento`, `id_proprietario`, `id_regiao`, `id_ponto_notavel`, `id_un_seccionador`, `id_tipo_tensao_nominal`, `id_tipo_tensao_operacao`, `id_tipo_corrente`, `id_relacao_corrente`, `id_relacao_potencia`,  `vl_r_f0`, `vl_r_f1` ,`vl_r_f2`, `vl_r_f3`, `vl_tensao_operacao` , `id_antigo`, `id_antigo_barramento`, `id_antigo_subestacao`, `id_antigo_un_seccionador`, `padrao`, `ativo`, `dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES "
                                    str_SQL += "('" & Set_String_MySql(str_id_antigo_alimentador, False) & "','"
                                    str_SQL += Set_String_MySql(str_nome_alimentador, False) & "',"
                                    ' For each of these, a positive value is inserted as a number
                                    ' and 0 or a negative value becomes SQL NULL. For example,
                                    ' dbl_id_subestacao = 0 appends "NULL,".
                                    str_SQL &= IIf(dbl_situacao > 0, dbl_situacao, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_tipo_grupo_tensao > 0, dbl_id_tipo_grupo_tensao, "NULL") & ","
                                    str_SQL &= IIf(int_tipo_funcao_alimentador > 0, int_tipo_funcao_alimentador, "NULL") & ","
                                    str_SQL += bool_atipico & "," & bool_reconfigurado & ", "
                                    ' idbl_id_distribuidora and idbl_id_proprietario are not set
                                    ' in this function, so every row in the run gets the same
                                    ' values.
                                    str_SQL &= IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_subestacao > 0, dbl_id_subestacao, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_barramento_falcon > 0, dbl_id_barramento_falcon, "NULL") & ","
                                    str_SQL &= IIf(idbl_id_proprietario > 0, idbl_id_proprietario, "NULL") & ","
                                    ' The notable point's region fills id_regiao, and the notable
                                    ' point itself fills id_ponto_notavel.
                                    str_SQL &= IIf(dbl_id_ponto_notavel_regiao > 0, dbl_id_ponto_notavel_regiao, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_ponto_notavel > 0, dbl_id_ponto_notavel, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_un_seccionador > 0, dbl_id_un_seccionador, "NULL") & ","
                                    str_SQL &= IIf(int_tipo_tensao_nominal > 0, int_tipo_tensao_nominal, "NULL") & ","
                                    str_SQL &= IIf(int_tipo_tensao_operacao > 0, int_tipo_tensao_operacao, "NULL") & ","
                                    str_SQL &= IIf(int_tipo_corrente > 0, int_tipo_corrente, "NULL") & ","
                                    str_SQL &= IIf(int_relacao_corrente > 0, int_relacao_corrente, "NULL") & ","
                                    str_SQL &= IIf(int_tipo_relacao_potencia > 0, int_tipo_relacao_potencia, "NULL") & ","
                                    ' Fault resistance goes to vl_r_f0, and corrections P1 to P3
                                    ' go to vl_r_f1 to vl_r_f3.
                                    str_SQL += Set_Double_MySql(dbl_rf_alimentador) & ","
                                    str_SQL += Set_Double_MySql(dbl_correcao_p1) & ","
                                    str_SQL += Set_Double_MySql(dbl_correcao_p2) & ","
                                    str_SQL += Set_Double_MySql(dbl_correcao_p3) & ","
                                    str_SQL += Set_Double_MySql(dbl_tensao_operacao) & ","
                                    ' Source ids are kept in the id_antigo columns: the feeder and
                                    ' busbar as numbers, the substation as a quoted string.
                                    str_SQL += Set_Double_MySql(dbl_id_alimentador) & ","
                                    str_SQL += Set_Double_MySql(dbl_id_barramento) & ","
                                    str_SQL += "'" & Set_String_MySql(str_id_subestacao, False) & "',"
                                    ' Joins disconnector id, region and type with dashes. For
                                    ' example, 12, 3 and "A" give '12-3-A', and an all-NULL source
                                    ' gives '0-0-'.
                                    str_SQL += "'" & Set_String_MySql(dbl_id_icf & "-" & dbl_id_regiao_icf & "-" & str_id_tipo_icf, False) & "',"

                                    ' padrao, Ativo, dt_cadastro, id_usuario, ds_usuario, data_hora_usuario
                                    str_SQL += "0,1,CURRENT_TIMESTAMP()"

                                    ' Set_User_Table_Name must supply the last three values
                                    ' (id_usuario, ds_usuario, data_hora_usuario), including the
                                    ' separator before them, because the string so far ends right
                                    ' after CURRENT_TIMESTAMP().
                                    str_SQL += Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    ' A failing INSERT throws into Catch, which rolls back every
                                    ' row inserted earlier in this run.
                                    Adodb_Connection.Execute(str_SQL)

                                    ' Advances the cursor before the progress step, so .EOF is
                                    ' checked against the next row.
                                    .MoveNext()
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop

                                Adodb_Connection.Execute("COMMIT")

                                Seta_Avisos(txt_avisos, "[OK] Importação do alimentador da subestação finaliza.")
                            End If

                            .Close()
                            bool_sucesso = True
                        End If

                    End With
                Else
                    ' The query failed; the connection is still closed in Finally.
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    bool_sucesso = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                bool_sucesso = False
            End If

            ' Returning here still runs Finally, which disconnects Oracle.
            Return bool_sucesso

        Catch ex As Exception

            ' Reports the Oracle connection's last error first, then the MySQL connection's, then
            ' the exception message. str_SQL holds the last statement built: the SELECT if the
            ' failure came before the loop, otherwise the INSERT for the current row.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_SQL)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_SQL)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & str_SQL)
            End If

            ' Issued on every exception, including ones raised before START TRANSACTION was
            ' executed.
            Adodb_Connection.Execute("ROLLBACK")
            Return False

        Finally
            ' Releases the recordset reference and closes the Oracle connection on success,
            ' failure and exception paths alike.
            recordset_importa = Nothing
            Disconnect_Oracle()
        End Try

    End Function

    ''' <summary>
    ''' Runs sixteen update steps on the feeder table with no return value, so a failing step cannot
    ''' stop the steps after it through a result. Each step gets the target database name and the
    ''' feeder table name.
    ''' </summary>
    Sub Atualiza_Alimentador(ByRef txt_avisos As TextBox,
                             ByRef Barra_Progresso As ToolStripProgressBar,
                             ByRef Percentural As ToolStripStatusLabel,
                             ByRef Informativo As ToolStripStatusLabel)

        ' The maximum of 16 matches the sixteen calls below, so the bar reaches full when
        ' Atualiza_Sigla_Alimentador finishes.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 16)

        Atualiza_Sub_Tabela_Situacao_Alimentador(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)     : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Funcao_Alimentador(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)  : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)            : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Subestacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)               : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Barramento(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)               : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Proprietario(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)             : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Regiao(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)                   : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Ponto_Notavel(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)            : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Tensao_Nominal(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)      : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Tensao_Operacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)     : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Corrente(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)            : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' The two ratio updates take an extra argument, passed here as an empty string.
        Atualiza_Sub_Tabela_Relacao_Corrente(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador, "")     : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Relacao_Potencia(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador, "")     : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Un_Seccionador(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)           : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Grupo_Tensao(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)        : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' The sigla update runs last, after every reference-column update, and takes only the
        ' notice box.
        Atualiza_Sigla_Alimentador(txt_avisos)  : Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

    End Sub

End Module
