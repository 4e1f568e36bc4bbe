' Copies every switch row from the Oracle table E2.ISECCIONADORA into three MySQL tables: the main
' seccionador table and its _del and _dlo tables. For each Oracle row, the loop reads the fields
' with DBNull defaults and maps codes to target ids through conversion and lookup helpers. It then
' inserts the main row, reads back its auto-increment id, and uses that id as the key of the _del
' and _dlo rows. All rows go in under one MySQL transaction that is committed after the last row
' and rolled back on any exception. Disconnect_Oracle runs in Finally, whatever the outcome.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModImportacao

#Region "Unidade Seccionadora"
  ''' --------------------------------------------------------------------------------------------------------
  ''' <sumary>
  ''' Data Criacao: 06/08/2014
  ''' Data Atualizacao: 10/01/2016
  ''' Importa seccionador
  ''' </sumary>
  ''' --------------------------------------------------------------------------------------------------------
  Public Function Importa_Un_Seccionador(ByRef txt_avisos As TextBox, _
                                         ByRef Barra_Progresso As ToolStripProgressBar, _
                                         ByRef Percentural As ToolStripStatusLabel, _
                                         ByRef Informativo As ToolStripStatusLabel) As Boolean
    ' Starts as True, so when the query returns no rows or the recordset is not open, the function
    ' returns True without writing anything.
    Dim resultado_funcao As Boolean = True
    Dim oRs As New ADODB.Recordset

    '     | IDREGIAO NUMBER(38) Id regi?o da subesta??o ?nico na base de dados ligado com E2.REGIAO(IDREGIAO) | Sim | FK |
    Dim idbl_id_regiao As Double = 0
    '     | IDSECCIONADORA NUMBER(38) Identifica o seccionador ?nico na base de dados ligado com Codigo BDGD_V7 10 | Sim | PK |
    Dim idbl_id_seccionador As Double = 0
    '     | TP_TIPOSECCIONADOR NUMBER Codigo BDGD_V10 |  | FK |
    Dim str_tp_tipo_unidade As String = ""
    '    | TIPO NUMBER (38) Tipo de seccionadora = E2.TIPOS_SECCIONADORES(IDTIOSECCIONADOR) |  | FK |
    Dim str_tipo_unidade As String = ""
    '     | DATA_INSTALACAO DATE Data da instala??o do equipamento |  |  |
    Dim dta_instalacao As Date = Nothing
    '     | DATA_HORA DATE Data entrada no sistema |  |  |
    Dim dta_data_hora As Date = Nothing
    '     | QTDEFASES NUMBER (38) Quantidade de fase |  |  |
    Dim int_qtdefases As Double = 0
    '     | ESTADO_NORMAL NUMBER(38) Estado operativo normal |  | FK |
    Dim str_estado_normal As String = ""
    '     | ESTADO_OPERACIONAL NUMBER(38) Estado Operacional atualizado |  | FK |
    Dim str_estado_operacional As String = ""
    '     | TELECOMANDADA NUMBER(38) "13 - Telecomandada" de NAO e 1 para SIM |  |  |
    Dim str_telecomandada As String = ""
    '     | FASES CHAR(3) Fases em opera??o |  | FK |
    Dim str_fases As String = ""
    '     | COORDENADAX FLOAT (16) |  |  |
    Dim dbl_coordenados_x As Double = 0
    '     | COORDENADAY FLOAT (16) |  |  |
    Dim dbl_coordenados_y As Double = 0
    '     | IDPONTOSC NUMBER(38) |  | FK |
    Dim idbl_id_pontosc As Double = 0
    '     | POSICAO NUMBER |  |  |
    Dim dbl_posicao As Double = 0
    '     | IDPONTOSC_FONTE NUMBER (38) Id do ponto de conex?o de fonte |  |  |
    Dim idbl_id_pontosc_fonte As Double = 0
    '     | POSICAO_FONTE NUMBER Posi??o quando Id do ponto de fonte for do tipo subesta??o |  |  |
    Dim dbl_posicao_fonte As Double = 0
    '     | TEXTO VARCHAR (1000 BYTE) Armazena o valor do diagrama unifilar |  |  |
    Dim str_texto As String = ""
    '     | ANGULO_UNIFILAR Reservado para uso futuro no diagrama unifilar |  |  |
    Dim dbl_anguloa As Double = 0
    '     | ANGULO_TEXTO NUMBER (38) ?ngulo de rota??o para o texto |  |  |
    Dim dbl_anguloa_texto As Double = 0
    '     | ANGULO NUMBER (38) ?ngulo de rota??o para o desenho |  |  |
    Dim dbl_angulo As Double = 0
    '     | NUM_PLACA VARCHAR (25 BYTE) N?mero de placa do equipamento |  |  |
    Dim str_num_placa As String = ""
    '     | BYPASS NUMBER (38) Possui by pass S - Sim / N - N?o |  | FK |
    Dim str_bypass As String = ""
    '     | ENDERECO VARCHAR (500 BYTE) Endere?o textual do local (utilizado para eqtos. comerciais) |  |  |
    Dim str_endereco As String = ""
    '     | ARQ_SIMBOLO VARCHAR (1000 BYTE) Nome do arquivo SVG utilizado para desenhar o Unifilar |  |  |
    Dim str_arq_simbolo As String = ""

    ' Holds the auto-increment id of the main row just inserted. The _del and _dlo inserts use it
    ' as their id, so it must be read after the main insert and before those two.
    Dim dbl_id_un_seccionador As Double = 0
    Dim dbl_id_situacao_un_seccionador As Double = 0
    Dim dbl_id_tipo_grupo_tensao As Double = 0
    Dim dbl_id_tipo_unidade As Double = 0
    Dim dbl_id_tipo_posicao_normal_operacao As Double = 0
    Dim dbl_id_tipo_posicao_estado_operacao As Double = 0
    Dim dbl_id_bypass As Double = 0
    ' Declared Double despite its prefix. It holds the converted phase-connection id, which is
    ' also passed to Get_Qt_Fases to derive the phase count.
    Dim int_chave_fase As Double = 0
    Dim int_qt_fases_conexao As Integer = 0
    Dim idbl_id_ponto_notavel_2 As Double = 0
    Dim idbl_id_ponto_notavel_1 As Double = 0

    Dim dbl_id_bifasico As Double = 0
    Dim dbl_id_classe_tensao As Double = 0
    Dim dbl_id_meio_isolante As Double = 0
    Dim dbl_id_elo_fusivel As Double = 0
    Dim dbl_id_capacidade_corrente As Double = 0
    Dim dbl_id_interrupcao_assimetrica As Double = 0
    Dim dbl_id_controle As Double = 0
    ' The region written to _dlo comes from the notable point found for IDPONTOSC, not from the
    ' source IDREGIAO.
    Dim dbl_id_regiao_ponto_notavel As Double = 0
    Dim dbl_id_proprietario As Double = 0

    Dim sql As String = ""

    Try
      Seta_Avisos(txt_avisos, "Importando unidade seccionador")

      ' DISTINCT with the LEFT JOIN keeps switches whose TIPO has no match in TIPOS_SECCIONADORES.
      ' Their TP_TIPO is NULL, becomes "" in the loop, and goes to the tipo_unidade conversion as
      ' an empty code.
      sql = "SELECT DISTINCT "
      sql += "  I.IDREGIAO"
      sql += ", I.IDISECCIONADORA"
      sql += ", TS.IDCOD_BDGD10 TP_TIPO"
      sql += ", I.TIPO"
      ' Dates arrive as text in 'YYYY-MM-DD HH24:MI:SS' form and are converted implicitly when
      ' assigned to the Date variables in the loop.
      sql += ", TO_CHAR(I.DATA_INSTALACAO,'YYYY-MM-DD HH24:MI:SS') DATA_INSTALACAO"
      sql += ", TO_CHAR(I.DATA_HORA,'YYYY-MM-DD HH24:MI:SS') DATA_HORA"
      sql += ", I.QTDEFASES"
      sql += ", I.ESTADO_NORMAL"
      sql += ", I.ESTADO_OPERACIONAL"
      sql += ", I.TELECOMANDADA"
      sql += ", I.FASES"
      sql += ", (SELECT T.X FROM TABLE(SDO_UTIL.GETVERTICES(I.SIMBOLO)) T WHERE T.ID = 1) COORDENADAX"
      sql += ", (SELECT T.Y FROM TABLE(SDO_UTIL.GETVERTICES(I.SIMBOLO)) T WHERE T.ID = 1) COORDENADAY"
      sql += ", I.IDPONTOSC"
      sql += ", I.POSICAO"
      sql += ", I.IDPONTOSC_FONTE"
      sql += ", I.POSICAO_FONTE"
      sql += ", I.TEXTO"
      sql += ", I.ANGULO_UNIFILAR"
      sql += ", I.ANGULO_TEXTO"
      sql += ", I.ANGULO"
      sql += ", I.NUM_PLACA"
      sql += ", I.BYPASS"
      sql += ", I.ENDERECO"
      sql += ", I.ARQ_SIMBOLO"
      sql += " FROM E2.ISECCIONADORA I"
      sql += " LEFT JOIN E2.TIPOS_SECCIONADORES TS ON(TS.IDTIPOSECCIONADOR = I.TIPO)"
      ' The coordinates are taken from the first vertex of SIMBOLO, so each switch gives one
      ' row. A switch with no symbol geometry gets NULL coordinates.
      ' The id order keeps the insert order the same on each run.
      sql += " ORDER BY I.IDISECCIONADORA ASC"

      ' If the connection or the query fails, only a warning is shown and False is returned. No
      ' MySQL statement is sent.
      If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
        If Query_Consult_Oracle(sql, oRs, False, True) Then
          With oRs
            If .State = ADODB.ObjectStateEnum.adStateOpen Then
              ' With zero rows, no transaction is started, nothing is inserted, and the recordset
              ' is simply closed.
              If .RecordCount > 0 Then
                ' Called once before the loop with 0 and the record count, and once per row with 1
                ' and 0 after each MoveNext.
                Progress_Bars(Barra_Progresso, _
                              Percentural, _
                              Informativo, _
                              0, _
                              .RecordCount)

                ' Opens one MySQL transaction for the whole run, so the three inserts of every row
                ' become visible together at COMMIT or are discarded together by the ROLLBACK in
                ' Catch.
                Adodb_Connection.Execute("START TRANSACTION")
                Do While Not .EOF
                  ' Each NULL field becomes 0 for numbers and "" for text. A NULL IDISECCIONADORA
                  ' or IDREGIAO therefore shows as 0 inside the composite key.
                  idbl_id_regiao = IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)
                  idbl_id_seccionador = IIf(IsDBNull(.Fields("IDISECCIONADORA").Value), 0, .Fields("IDISECCIONADORA").Value)
                  str_tp_tipo_unidade = IIf(IsDBNull(.Fields("TP_TIPO").Value), "", .Fields("TP_TIPO").Value)
                  str_tipo_unidade = IIf(IsDBNull(.Fields("TIPO").Value), "", .Fields("TIPO").Value)

                  ' A NULL date leaves Nothing (the minimum Date value). The <> Nothing tests
                  ' further on use this to choose between a date literal, NULL, or
                  ' CURRENT_TIMESTAMP().
                  dta_instalacao = IIf(IsDBNull(.Fields("DATA_INSTALACAO").Value), Nothing, .Fields("DATA_INSTALACAO").Value)
                  dta_data_hora = IIf(IsDBNull(.Fields("DATA_HORA").Value), Nothing, .Fields("DATA_HORA").Value)

                  int_qtdefases = IIf(IsDBNull(.Fields("QTDEFASES").Value), 0, .Fields("QTDEFASES").Value)
                  str_estado_normal = IIf(IsDBNull(.Fields("ESTADO_NORMAL").Value), "", .Fields("ESTADO_NORMAL").Value)
                  str_estado_operacional = IIf(IsDBNull(.Fields("ESTADO_OPERACIONAL").Value), "", .Fields("ESTADO_OPERACIONAL").Value)
                  str_telecomandada = IIf(IsDBNull(.Fields("TELECOMANDADA").Value), "", .Fields("TELECOMANDADA").Value)
                  str_fases = IIf(IsDBNull(.Fields("FASES").Value), "", .Fields("FASES").Value)
                  ' The phase text is normalised before it is used as the key into
                  ' tipo_fase_conexao.
                  str_fases = Ajusta_Fases_Padrao(str_fases)
                  dbl_coordenados_x = IIf(IsDBNull(.Fields("COORDENADAX").Value), 0, .Fields("COORDENADAX").Value)
                  dbl_coordenados_y = IIf(IsDBNull(.Fields("COORDENADAY").Value), 0, .Fields("COORDENADAY").Value)
                  idbl_id_pontosc = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)
                  dbl_posicao = IIf(IsDBNull(.Fields("POSICAO").Value), 0, .Fields("POSICAO").Value)
                  idbl_id_pontosc_fonte = IIf(IsDBNull(.Fields("IDPONTOSC_FONTE").Value), 0, .Fields("IDPONTOSC_FONTE").Value)
                  dbl_posicao_fonte = IIf(IsDBNull(.Fields("POSICAO_FONTE").Value), 0, .Fields("POSICAO_FONTE").Value)
                  str_texto = IIf(IsDBNull(.Fields("TEXTO").Value), "", .Fields("TEXTO").Value)
                  dbl_anguloa = IIf(IsDBNull(.Fields("ANGULO_UNIFILAR").Value), 0, .Fields("ANGULO_UNIFILAR").Value)
                  dbl_anguloa_texto = IIf(IsDBNull(.Fields("ANGULO_TEXTO").Value), 0, .Fields("ANGULO_TEXTO").Value)
                  dbl_angulo = IIf(IsDBNull(.Fields("ANGULO").Value), 0, .Fields("ANGULO").Value)
                  str_num_placa = IIf(IsDBNull(.Fields("NUM_PLACA").Value), "", .Fields("NUM_PLACA").Value)
                  str_bypass = IIf(IsDBNull(.Fields("BYPASS").Value), "", .Fields("BYPASS").Value)
                  str_endereco = IIf(IsDBNull(.Fields("ENDERECO").Value), "", .Fields("ENDERECO").Value)
                  str_arq_simbolo = IIf(IsDBNull(.Fields("ARQ_SIMBOLO").Value), "", .Fields("ARQ_SIMBOLO").Value)

                  ' Fixed for every row: grupo tensao is 2 and situacao is 1, so both always pass
                  ' the > 0 test and are never written as NULL.
                  dbl_id_tipo_grupo_tensao = 2
                  ' Each converted id is written only when it is greater than 0. A zero or
                  ' negative result becomes SQL NULL in the insert.
                  dbl_id_tipo_unidade = Get_Sub_Tabelas_Conversao("tipo_unidade", str_tp_tipo_unidade, 23)
                  dbl_id_situacao_un_seccionador = 1
                  dbl_id_tipo_posicao_normal_operacao = Get_Sub_Tabelas_Conversao("tipo_posicao_normal_operacao", str_estado_normal, 3)
                  dbl_id_tipo_posicao_estado_operacao = Get_Sub_Tabelas_Conversao("tipo_posicao_estado_operacao", str_estado_operacional, 3)
                  dbl_id_bypass = Get_Sub_Tabelas_Conversao("tipo_bypass", str_bypass, 1)
                  int_chave_fase = Get_Sub_Tabelas_Conversao("tipo_fase_conexao", str_fases, 1)
                  ' The phase count is derived from the converted phase key, not from QTDEFASES.
                  ' It is written to _del as a bare number with no NULL substitution.
                  int_qt_fases_conexao = Get_Qt_Fases(int_chave_fase)

                  ' IDPONTOSC maps to notable point 2 and the source-side IDPONTOSC_FONTE maps to
                  ' notable point 1.
                  idbl_id_ponto_notavel_2 = Get_Ponto_Notavel(idbl_id_pontosc)
                  idbl_id_ponto_notavel_1 = Get_Ponto_Notavel(idbl_id_pontosc_fonte)
                  dbl_id_regiao_ponto_notavel = Get_Ponto_Notavel_Regiao(idbl_id_ponto_notavel_2)

                  dbl_id_bifasico = 0
                  ' The lookup key is id-region-type joined by hyphens. For example, seccionador
                  ' 1234, region 5 and TIPO "7" give "1234-5-7". The same text is written to
                  ' instalacao and id_antigo, so the key and those columns stay in step.
                  dbl_id_classe_tensao = Get_Eq_Seccionador_Del_Sub_Tabelas(idbl_id_seccionador & "-" & idbl_id_regiao & "-" & str_tipo_unidade, "id_tipo_classe_tensao")
                  dbl_id_meio_isolante = Get_Eq_Seccionador_Del_Sub_Tabelas(idbl_id_seccionador & "-" & idbl_id_regiao & "-" & str_tipo_unidade, "id_tipo_meio_isolante")
                  dbl_id_elo_fusivel = Get_Eq_Seccionador_Del_Sub_Tabelas(idbl_id_seccionador & "-" & idbl_id_regiao & "-" & str_tipo_unidade, "id_tipo_capacidade_elo_fusivel")
                  dbl_id_capacidade_corrente = Get_Eq_Seccionador_Del_Sub_Tabelas(idbl_id_seccionador & "-" & idbl_id_regiao & "-" & str_tipo_unidade, "id_tipo_corrente")
                  dbl_id_interrupcao_assimetrica = Get_Eq_Seccionador_Del_Sub_Tabelas(idbl_id_seccionador & "-" & idbl_id_regiao & "-" & str_tipo_unidade, "id_interrupcao_assimetrica")
                  dbl_id_controle = Get_Eq_Seccionador_Del_Sub_Tabelas(idbl_id_seccionador & "-" & idbl_id_regiao & "-" & str_tipo_unidade, "id_tipo_controle")
                  ' Only the owner comes from the Dlo lookup; the other equipment attributes come
                  ' from the Del lookup with the same key.
                  dbl_id_proprietario = Get_Eq_Seccionador_Dlo_Sub_Tabelas(idbl_id_seccionador & "-" & idbl_id_regiao & "-" & str_tipo_unidade, "id_proprietario")

                  ' Column order and value order must line up one to one. The values after padrao
                  ' and ativo are appended by Set_User_Table_Name for the three user columns at
                  ' the end of the list.
                  sql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador
                  sql += "(`instalacao`, `descricao`,"
                  sql += "`id_tipo_grupo_tensao`, `id_tipo_unidade`, `id_situacao_un_seccionador`, "
                  sql += "`id_tipo_posicao_normal_operacao`, `id_tipo_posicao_estado_operacao`, "
                  sql += "`dt_instalacao`, `telecomandada`, `f_nox`, `f_noy`, `d_angulo`, `t_angulo`, `u_angulo`, `texto`, "
                  sql += "`id_antigo`, `arquivo_simbologia`, "
                  sql += "`dt_cadastro`, `padrao`, `ativo`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) "
                  sql += "VALUES("
                  sql += "'" & Set_String_MySql(idbl_id_seccionador & "-" & idbl_id_regiao & "-" & str_tipo_unidade, False) & "',"
                  sql += "'" & Set_String_MySql(str_endereco, False) & "',"
                  ' IIf returns either the number or the text "NULL", and & turns either into SQL
                  ' text. A value of 0 means missing here.
                  sql += IIf(dbl_id_tipo_grupo_tensao > 0, dbl_id_tipo_grupo_tensao, "NULL") & ","
                  sql += IIf(dbl_id_tipo_unidade > 0, dbl_id_tipo_unidade, "NULL") & ","
                  sql += IIf(dbl_id_situacao_un_seccionador > 0, dbl_id_situacao_un_seccionador, "NULL") & ","

                  sql += IIf(dbl_id_tipo_posicao_normal_operacao > 0, dbl_id_tipo_posicao_normal_operacao, "NULL") & ","
                  sql += IIf(dbl_id_tipo_posicao_estado_operacao > 0, dbl_id_tipo_posicao_estado_operacao, "NULL") & ","

                  ' A missing installation date is written as SQL NULL rather than the minimum
                  ' Date.
                  If dta_instalacao <> Nothing Then
                    sql += "'" & Set_Date_MySql(dta_instalacao, True) & "',"
                  Else
                    sql += "NULL,"
                  End If

                  ' The column is 1 only when the trimmed value is "1".
                  ' Anything else, including "", gives 0.
                  sql += IIf(str_telecomandada.Trim = "1", 1, 0) & ","
                  ' NULL coordinates were read as 0, so they are written as 0, not NULL. ANGULO
                  ' goes to d_angulo, ANGULO_TEXTO to t_angulo and ANGULO_UNIFILAR to u_angulo.
                  sql += Set_Double_MySql(dbl_coordenados_x) & ","
                  sql += Set_Double_MySql(dbl_coordenados_y) & ","
                  sql += Set_Double_MySql(dbl_angulo) & ","
                  sql += Set_Double_MySql(dbl_anguloa_texto) & ","
                  sql += Set_Double_MySql(dbl_anguloa) & ","
                  sql += "'" & Set_String_MySql(str_texto, False) & "',"

                  sql += "'" & Set_String_MySql(idbl_id_seccionador & "-" & idbl_id_regiao & "-" & str_tipo_unidade, False) & "',"
                  sql += "'" & Set_String_MySql(str_arq_simbolo, False) & "',"
                  ' dt_cadastro takes DATA_HORA when present, and otherwise the MySQL server's
                  ' current time at insert.
                  If dta_data_hora <> Nothing Then
                    sql += "'" & Set_Date_MySql(dta_data_hora, True) & "',"
                  Else
                    sql += "CURRENT_TIMESTAMP(),"
                  End If
                  ' padrao is 0 and ativo is 1 for every imported row.
                  sql += "0, 1"

                  sql += Set_User_Table_Name(User_Table_Insert, "") & ");"
                  Adodb_Connection.Execute(sql)
                  ' Must run right after the main insert on the same connection, before the _del
                  ' and _dlo inserts, so that it returns this row's id.
                  dbl_id_un_seccionador = Get_Last_Insert_ID(CO_Table_Un_Seccionador, "")

                  ' The _del row shares its id with the main row just inserted.
                  sql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador & "_del(`id`, " & _
                                     "`id_tipo_classe_tensao`, `id_tipo_meio_isolante`, `id_tipo_capacidade_elo_fusivel`, " & _
                                     "`id_tipo_corrente`, " & _
                                     "`id_interrupcao_assimetrica`, " & _
                                     "`id_tipo_controle`, `id_tipo_bypass`, `id_tipo_fase_conexao`, `qt_fases`) " & _
                                        "VALUES("
                  ' A lookup result that is not greater than 0 gives NULL in each attribute
                  ' column.
                  sql += dbl_id_un_seccionador & ","
                  sql += IIf(dbl_id_classe_tensao > 0, dbl_id_classe_tensao, "NULL") & "," ' id_tipo_classe_tensao
                  sql += IIf(dbl_id_meio_isolante > 0, dbl_id_meio_isolante, "NULL") & "," 'id_tipo_meio_isolante
                  sql += IIf(dbl_id_elo_fusivel > 0, dbl_id_elo_fusivel, "NULL") & "," 'id_tipo_capacidade_elo_fusivel
                  sql += IIf(dbl_id_capacidade_corrente > 0, dbl_id_capacidade_corrente, "NULL") & "," 'id_tipo_corrente
                  sql += IIf(dbl_id_interrupcao_assimetrica > 0, dbl_id_interrupcao_assimetrica, "NULL") & "," 'id_interrupcao_assimetrica
                  sql += IIf(dbl_id_controle > 0, dbl_id_controle, "NULL") & "," 'id_tipo_controle

                  sql += IIf(dbl_id_bypass > 0, dbl_id_bypass, "NULL") & ","
                  sql += IIf(int_chave_fase > 0, int_chave_fase, "NULL") & ","
                  ' qt_fases takes the Get_Qt_Fases result as is, including 0.
                  sql += int_qt_fases_conexao & ");"
                  Adodb_Connection.Execute(sql)

                  ' The _dlo row also shares the main row's id. idbl_id_distribuidora is not set
                  ' in this function, so its value at call time is written for every row.
                  sql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador & "_dlo(`id`, "
                  sql += "`id_distribuidora`, `id_conjunto_eletrico`, `id_subestacao`, `id_alimentador`, `id_proprietario`, `id_regiao`,"
                  sql += "`id_ponto_notavel_2`, `posicao_2`, "
                  sql += "`id_ponto_notavel_1`, `posicao_1`, `nr_placa`) "
                  sql += "VALUES("
                  sql += dbl_id_un_seccionador & ","
                  sql += IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                  ' conjunto eletrico, subestacao and alimentador are always NULL.
                  sql += "NULL,"
                  sql += "NULL,"
                  sql += "NULL,"
                  sql += IIf(dbl_id_proprietario > 0, dbl_id_proprietario, "NULL") & ","
                  sql += IIf(dbl_id_regiao_ponto_notavel > 0, dbl_id_regiao_ponto_notavel, "NULL") & ","
                  sql += IIf(idbl_id_ponto_notavel_2 > 0, idbl_id_ponto_notavel_2, "NULL") & "," ' id_ponto_notavel_2
                  ' Positions go through Set_Double_MySql, so a NULL POSICAO or POSICAO_FONTE,
                  ' already read as 0, is written as 0.
                  sql += Set_Double_MySql(dbl_posicao) & "," ' posicao_2
                  sql += IIf(idbl_id_ponto_notavel_1 > 0, idbl_id_ponto_notavel_1, "NULL") & "," ' id_ponto_notavel_1 - Fonte
                  sql += Set_Double_MySql(dbl_posicao_fonte) & "," ' posicao_1
                  sql += "'" & Set_String_MySql(str_num_placa, False) & "');"

                  Adodb_Connection.Execute(sql)

                  ' MoveNext comes before the progress update. Without it the loop would never
                  ' reach EOF.
                  .MoveNext()

                  Progress_Bars(Barra_Progresso, _
                                Percentural, _
                                Informativo, _
                                1, _
                                0)

                Loop
                ' COMMIT is sent only after every row has been inserted. An exception on any row
                ' leaves nothing committed from this run.
                Adodb_Connection.Execute("COMMIT")

                Seta_Avisos(txt_avisos, "Importação da unidade seccionador finaliza.")
                resultado_funcao = True
              End If
              ' The recordset is closed only in the open branch, whether or not it had rows.
              .Close()
            End If
          End With
        Else
          Seta_Avisos(txt_avisos, "Não foi possível consultar.")
          resultado_funcao = False
        End If
      Else
        Seta_Avisos(txt_avisos, "Não foi possível conectar.")
        resultado_funcao = False
      End If
      ' Returning from inside Try still runs the Finally block.
      Return resultado_funcao

    Catch ex As Exception
      ' The warning prefers the last error on the Oracle connection, then the last on the MySQL
      ' connection, then the exception message. It always appends the SQL text last built, which
      ' points to the failing statement.
      If Adodb_Connection_Oracle.Errors.Count > 0 Then
        Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
      ElseIf Adodb_Connection.Errors.Count > 0 Then
        Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
      Else
        Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sql)
      End If
      ' Sent on every exception and undoes every row inserted since START TRANSACTION.
      Adodb_Connection.Execute("ROLLBACK")
      Return False
    Finally
      ' Runs on every path, including the early failure returns, so the Oracle connection is
      ' released by Disconnect_Oracle each time.
      oRs = Nothing
      Disconnect_Oracle()
    End Try
  End Function
#End Region

End Module
