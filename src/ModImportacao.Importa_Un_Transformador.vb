' Copies transformer records from an Oracle source into three related MySQL tables inside one
' transaction. Importa_Un_Transformador reads every row of E2.ITRANSFOR, together with its
' fuse-link code, over the Oracle connection. It maps each field to a target id through lookup
' helpers. For each source row it writes a main row, then one row in the table suffixed "_del" and
' one in the table suffixed "_dlo"; both use the id MySQL generated for the main row as their key.
' Progress goes to the caller's text box and status-bar controls, all inserts are committed after
' the last row, any exception issues a ROLLBACK, and Disconnect_Oracle runs on every path.
Imports System.Windows.Forms
Imports ADODB
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Mysql
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand


Partial Public Module ModImportacao

    ''' <summary>
    ''' Returns False when connecting, querying or any statement fails. It returns True after a full
    ''' import, and also when the recordset is not open or has no rows. The four ByRef controls are
    ''' only passed on to Seta_Avisos and Progress_Bars; the function never reassigns them.
    ''' </summary>
    Public Function Importa_Un_Transformador(ByRef txt_avisos As TextBox,
                                             ByRef Barra_Progresso As ToolStripProgressBar,
                                             ByRef Percentural As ToolStripStatusLabel,
                                             ByRef Informativo As ToolStripStatusLabel) As Boolean
        '--------------------------------------------------------------------------
        ' importação dos dados do trafo
        '--------------------------------------------------------------------------
        Dim Ret As Boolean = True

        ' These per-row values live outside the loop, but each one is overwritten from its column
        ' at the start of every row. Nothing carries over from the previous transformer.
        Dim nro_funcassoc As Double = 0
        Dim nro_regiao As Double = 0
        Dim nro_tiposerv As Double = 0
        Dim nro_ponto As Double = 0
        Dim nro_pos As Double = 0

        Dim idproprietario = ""
        Dim fase_tr = ""
        Dim fase_tr_completa = ""
        ' These hold the single-letter phases split out of fase_tr. Every branch of the Select
        ' Case below assigns all three, so a row never inherits letters from the row before it.
        Dim tr_fase1 As String = String.Empty
        Dim tr_fase2 As String = String.Empty
        Dim tr_fase3 As String = String.Empty
        Dim endereco_tr = ""
        Dim tipo_tr = ""
        Dim nro_potenciatr As Double = 0
        Dim nro_capacidade As Double = 0
        Dim chave_status = ""
        Dim nro_placa = ""
        Dim nro_corrente As Double = 0
        Dim tipo_elo = ""
        Dim nro_elo = ""
        Dim nro_primario As Double = 0
        Dim nro_secundario As Double = 0
        Dim nro_angulo As Double = 0
        Dim nro_angulotexto As Double = 0
        Dim nro_angulo_unifilar As Double = 0
        Dim textotexto = ""
        Dim simbolo_tr = ""
        Dim nro_cia As Double = 0
        ' Nothing for a Date is Date.MinValue. The INSERT code treats that value as the sign that
        ' the source date was NULL.
        Dim data_hora As Date = Nothing
        Dim data_insercao As Date = Nothing
        Dim temchave = ""
        Dim nro_tap As Integer = 0
        Dim nro_mrt As Integer = 0
        Dim nro_x As Double = 0
        Dim nro_y As Double = 0


        '------------------------------------------------------------------
        ' valores default para extração
        Dim id_unid_transformador_ant_cond As Double = 0
        Dim id_unid_transformador_ant_fase As Double = 0
        '------------------------------------------------------------------
        Dim id_unidade_transformador_cable As Double
        ' This is copied once from idbl_id_conjunto_eletrico when the call starts, so every row
        ' imported in this run gets the same conjunto elétrico id.
        Dim id_conjunto_eletrico As Double = idbl_id_conjunto_eletrico
        Dim id_tipo_transformador As Double = 0
        Dim id_regiao As Double = 0

        Dim ds_banco_trafo = ""

        ' sql always holds the statement most recently built. The Catch block prints it, so an
        ' error message shows the SELECT or whichever INSERT was being built or run.
        Dim sql As String = ""

        Dim Reader As New Recordset

        Try

            '---------------------------------------------------------
            ' Tabela E2.ITranfor e E2.TTranfor
            '---------------------------------------------------------
            Seta_Avisos(txt_avisos, "Importando unidade transformador")

            ' The fuse-link join only adds TE.IDCOD_BDGD10, aliased TP_IDELOFUSIVEL. A transformer
            ' with no match in E2.ELOFUSIVEIS still appears, with that column NULL.
            sql = "SELECT DISTINCT"
            sql += "  I.IDITRANSFOR"
            sql += ", I.IDREGIAO"
            sql += ", I.IDTIPOPOSTO"
            sql += ", I.IDPONTOSC"
            sql += ", I.POSICAO"
            sql += ", I.IDPROPRIETARIO"
            sql += ", I.FASES"
            sql += ", I.ENDERECO"
            sql += ", I.TIPO"
            sql += ", I.POTENCIA"
            sql += ", I.INDICE_TERMICO"
            sql += ", I.LIGADO"
            sql += ", I.NUM_PLACA"
            sql += ", I.CORRENTE_CHAVE"
            sql += ", TE.IDCOD_BDGD10 TP_IDELOFUSIVEL"
            sql += ", I.ELOFUSIVEL"
            sql += ", I.TAP_PRIMARIO"
            sql += ", I.TAP_SECUNDARIO"
            sql += ", I.ANGULO"
            sql += ", I.ANGULO_TEXTO"
            sql += ", I.ANGULO_UNIFILAR"
            sql += ", I.TEXTO"
            sql += ", I.ARQ_SIMBOLO"
            sql += ", I.CIA"
            ' Dates come back as 'YYYY-MM-DD HH24:MI:SS' text instead of Oracle dates. They are
            ' turned into Date values by implicit conversion when assigned to data_hora and
            ' data_insercao.
            sql += ", TO_CHAR(I.DATA_HORA,'YYYY-MM-DD HH24:MI:SS') DATA_HORA"
            sql += ", TO_CHAR(I.DATA_INSTALACAO,'YYYY-MM-DD HH24:MI:SS') DATA_INSTALACAO"
            sql += ", I.CORTA_CIRCUITO"
            sql += ", (SELECT T.X FROM TABLE(SDO_UTIL.GETVERTICES(I.SIMBOLO)) T WHERE T.ID = 1) COORDENADAX"
            sql += ", (SELECT T.Y FROM TABLE(SDO_UTIL.GETVERTICES(I.SIMBOLO)) T WHERE T.ID = 1) COORDENADAY"
            sql += ", I.TAP_NIVEL"
            sql += ", I.MRT"
            sql += " FROM E2.ITRANSFOR I "
            sql += " LEFT JOIN E2.ELOFUSIVEIS TE ON(TE.IDELOFUSIVEL = I.ELOFUSIVEL)"
            ' The coordinates are taken from the first vertex of each symbol geometry, so each
            ' transformer gives one row. A transformer with no symbol geometry gets NULL
            ' coordinates. The loop below writes one set of three records per row it reads.
            sql += " ORDER BY I.IDITRANSFOR ASC"

            ' Each call opens its own Oracle connection. The Finally block disconnects it whether
            ' the import succeeds, fails or returns early.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                If Query_Consult_Oracle(sql, Reader, False, True) Then
                    With Reader
                        ' A closed recordset or a count of zero skips the whole block. In that
                        ' case no transaction is started, nothing is written, no message is shown
                        ' and the function still returns True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                ' The progress bar is set up once with 0 and the total row count.
                                ' The loop then calls it again with 1 and 0 after each row.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                ' Writes go through Adodb_Connection in MySQL syntax (backtick
                                ' names, START TRANSACTION), while reads come from the Oracle
                                ' recordset. All three inserts of every row stay in this one
                                ' transaction until the COMMIT after the loop.
                                Adodb_Connection.Execute("START TRANSACTION")

                                While Not .EOF

                                    ' NULL columns get neutral defaults: 0 for numbers, empty text
                                    ' for strings, "N" for IDPROPRIETARIO, LIGADO and
                                    ' CORTA_CIRCUITO, and Nothing (Date.MinValue) for the two
                                    ' dates. IIf evaluates both arms, so each .Value is read
                                    ' twice.
                                    nro_funcassoc = IIf(IsDBNull(.Fields("IDITRANSFOR").Value), 0, .Fields("IDITRANSFOR").Value)
                                    nro_regiao = IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)
                                    nro_tiposerv = IIf(IsDBNull(.Fields("IDTIPOPOSTO").Value), 0, .Fields("IDTIPOPOSTO").Value)
                                    nro_ponto = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)
                                    nro_pos = IIf(IsDBNull(.Fields("POSICAO").Value), 0, .Fields("POSICAO").Value)
                                    idproprietario = IIf(IsDBNull(.Fields("IDPROPRIETARIO").Value), "N", .Fields("IDPROPRIETARIO").Value)
                                    fase_tr_completa = IIf(IsDBNull(.Fields("FASES").Value), "", .Fields("FASES").Value)
                                    ' This must run before the next line, which replaces
                                    ' fase_tr_completa. fase_tr is the raw FASES with every N and
                                    ' space removed, so "A B N" becomes "AB", and it drives the
                                    ' x1-x3 split. The adjusted fase_tr_completa feeds the
                                    ' primary-connection lookup and the phase count.
                                    fase_tr = fase_tr_completa.Replace("N", "").Replace(" ", "")
                                    fase_tr_completa = Ajusta_Fases_Padrao(fase_tr_completa)
                                    endereco_tr = IIf(IsDBNull(.Fields("ENDERECO").Value), "", .Fields("ENDERECO").Value)
                                    tipo_tr = IIf(IsDBNull(.Fields("TIPO").Value), "", .Fields("TIPO").Value)
                                    nro_potenciatr = IIf(IsDBNull(.Fields("POTENCIA").Value), 0, .Fields("POTENCIA").Value)
                                    nro_capacidade = IIf(IsDBNull(.Fields("INDICE_TERMICO").Value), 0, .Fields("INDICE_TERMICO").Value)
                                    chave_status = IIf(IsDBNull(.Fields("LIGADO").Value), "N", .Fields("LIGADO").Value)
                                    nro_placa = IIf(IsDBNull(.Fields("NUM_PLACA").Value), "", .Fields("NUM_PLACA").Value)
                                    nro_corrente = IIf(IsDBNull(.Fields("CORRENTE_CHAVE").Value), 0, .Fields("CORRENTE_CHAVE").Value)
                                    tipo_elo = IIf(IsDBNull(.Fields("TP_IDELOFUSIVEL").Value), "", .Fields("TP_IDELOFUSIVEL").Value)
                                    nro_elo = IIf(IsDBNull(.Fields("ELOFUSIVEL").Value), "", .Fields("ELOFUSIVEL").Value)
                                    nro_primario = IIf(IsDBNull(.Fields("TAP_PRIMARIO").Value), 0, .Fields("TAP_PRIMARIO").Value)
                                    nro_secundario = IIf(IsDBNull(.Fields("TAP_SECUNDARIO").Value), 0, .Fields("TAP_SECUNDARIO").Value)
                                    nro_angulo = IIf(IsDBNull(.Fields("ANGULO").Value), 0, .Fields("ANGULO").Value)
                                    nro_angulotexto = IIf(IsDBNull(.Fields("ANGULO_TEXTO").Value), 0, .Fields("ANGULO_TEXTO").Value)
                                    nro_angulo_unifilar = IIf(IsDBNull(.Fields("ANGULO_UNIFILAR").Value), 0, .Fields("ANGULO_UNIFILAR").Value)
                                    textotexto = IIf(IsDBNull(.Fields("TEXTO").Value), "", .Fields("TEXTO").Value)
                                    simbolo_tr = IIf(IsDBNull(.Fields("ARQ_SIMBOLO").Value), "", .Fields("ARQ_SIMBOLO").Value)
                                    nro_cia = IIf(IsDBNull(.Fields("CIA").Value), 0, .Fields("CIA").Value)
                                    data_hora = IIf(IsDBNull(.Fields("DATA_HORA").Value), Nothing, .Fields("DATA_HORA").Value)
                                    data_insercao = IIf(IsDBNull(.Fields("DATA_INSTALACAO").Value), Nothing, .Fields("DATA_INSTALACAO").Value)
                                    temchave = IIf(IsDBNull(.Fields("CORTA_CIRCUITO").Value), "N", .Fields("CORTA_CIRCUITO").Value)
                                    nro_x = IIf(IsDBNull(.Fields("COORDENADAX").Value), 0, .Fields("COORDENADAX").Value)
                                    nro_y = IIf(IsDBNull(.Fields("COORDENADAY").Value), 0, .Fields("COORDENADAY").Value)
                                    nro_tap = IIf(IsDBNull(.Fields("TAP_NIVEL").Value), 0, .Fields("TAP_NIVEL").Value)
                                    nro_mrt = IIf(IsDBNull(.Fields("MRT").Value), 0, .Fields("MRT").Value)

                                    '-----------------------------------------------------------------------------------------------
                                    ' valores default para extração
                                    Dim id_tipo_unidade As Double = 39
                                    ' id_tipo_unidade is the fixed value 39 for every row. The
                                    ' other type ids come from Get_Sub_Tabelas_Conversao, given a
                                    ' conversion table name and the source value as read: the TIPO
                                    ' text here and the IDTIPOPOSTO number next.
                                    Dim id_tipo_unidade_transformador As Double = Get_Sub_Tabelas_Conversao("tipo_unidade_transformador", tipo_tr, 0) '--- tipo_unidade_transformador
                                    Dim id_tipo_posto_transformacao As Double = Get_Sub_Tabelas_Conversao("tipo_posto_transformacao", nro_tiposerv, 0) '--- tipo_posto_transformacao
                                    ' Every row is written with circuit configuration 3, whatever
                                    ' its phase count.
                                    Dim id_tipo_configuracao_circuito As Double = 3 '3. Monofásico
                                    ' Only LIGADO equal to "S" after trimming counts as
                                    ' operational (1). "N", a NULL (already turned into "N") or
                                    ' any other text gives 2.
                                    Dim id_situacao_un_transformador As Double = If(chave_status.Trim = "S", 1, 2)  ' -- 1. Operacional/2. Desativado
                                    ' The lookup key is the same IDITRANSFOR-IDREGIAO text later
                                    ' written to instalacao and id_antigo. For example, ids 1234
                                    ' and 5 give "1234-5".
                                    Dim id_tipo_ligacao_interna_transformador As Double = Get_Eq_Transformador_Sub_Tabelas(nro_funcassoc & "-" & nro_regiao, "id_tipo_ligacao_interna_transformador")  ' -- obter no ID_REL
                                    Dim id_tipo_fase_conexao_primaria As Double = Get_Sub_Tabelas_Conversao("tipo_fase_conexao", fase_tr_completa, 1)
                                    ' This counts the characters left after trimming and removing
                                    ' N from the adjusted phase text. For example, an adjusted
                                    ' value of "ABN" gives 2.
                                    Dim nr_fases_equipamento = Len(fase_tr_completa.Trim.Replace("N", "")) 'incluir tabelas
                                    ' Secondary and tertiary connections stay 0, so the guards in
                                    ' the _del insert write them as NULL.
                                    Dim id_tipo_fase_conexao_secundaria As Double = 0
                                    Dim id_tipo_fase_conexao_terciaria As Double = 0

                                    ' The key is formatted text, and Format follows the current
                                    ' culture. With "." as the decimal separator and "," for
                                    ' grouping, a current of 100 becomes "100.00" and 1500 becomes
                                    ' "1,500.00", and that exact text is what is looked up.
                                    Dim id_tipo_corrente As Double = Get_Sub_Tabelas_Conversao("tipo_corrente_chave", Format(nro_corrente, "#,##0.00"), 0)
                                    Dim id_tipo_capacidade_elo_fusivel As Double = Get_Sub_Tabelas_Conversao("tipo_capacidade_elo_fusivel", tipo_elo, 0)
                                    Dim id_interrupcao_assimetrica As Double = Get_Interrupcao_Assimetrica(nro_cia)
                                    ' Power uses one decimal place with the "#,#0.0" pattern: 75
                                    ' gives "75.0" and 112.5 gives "112.5" under the same culture
                                    ' rules as the current key.
                                    Dim id_tipo_potencia_aparente As Double = Get_Sub_Tabelas_Conversao("tipo_potencia_aparente_trafo", Format(nro_potenciatr, "#,#0.0"), 0)

                                    ' A NULL IDPROPRIETARIO was defaulted to "N", so ownerless
                                    ' rows are looked up under that code in CO_Table_Proprietario.
                                    Dim id_proprietario As Double = Get_Sub_Tabelas_Conversao(CO_Table_Proprietario, idproprietario, 1)
                                    ' IDPONTOSC (0 when NULL) is resolved through
                                    ' Get_Ponto_Notavel. Any result of 0 or less is written as
                                    ' NULL in the _dlo row.
                                    Dim id_ponto_notavel As Double = Get_Ponto_Notavel(nro_ponto)

                                    ' This splits the cleaned phase text into one letter per
                                    ' column: "C" fills only x1, "AB" gives A and B, and "ABC"
                                    ' gives A, B and C. Empty text, or more than three characters,
                                    ' leaves all three as empty strings.
                                    Select Case fase_tr.Trim.Length
                                        Case 1
                                            tr_fase1 = fase_tr
                                            tr_fase2 = ""
                                            tr_fase3 = ""
                                        Case 2
                                            tr_fase1 = Left(fase_tr, 1)
                                            tr_fase2 = Right(fase_tr, 1)
                                            tr_fase3 = ""
                                        Case 3
                                            tr_fase1 = Left(fase_tr, 1)
                                            tr_fase2 = Mid(fase_tr, 2, 1)
                                            tr_fase3 = Right(fase_tr, 1)
                                        Case Else
                                            tr_fase1 = ""
                                            tr_fase2 = ""
                                            tr_fase3 = ""
                                    End Select
                                    '-------------------------------------------------------------------------------
                                    ' INSERT TABELA UNIDADE TRANSFORMADOR  `E2V_N4Netgeo`.`eqpt_trafod_pt`
                                    '-------------------------------------------------------------------------------
                                    sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "("

                                    ' Each VALUES expression below lines up with this column list
                                    ' by position. Adding or moving a column means changing both
                                    ' lists in step.
                                    sql += "`instalacao`, "
                                    sql += "`descricao`, "
                                    sql += "`id_tipo_unidade`, "
                                    sql += "`id_tipo_transformador`, "
                                    sql += "`id_tipo_unidade_transformador`, "
                                    sql += "`id_tipo_posto_transformacao`, "
                                    sql += "`id_tipo_configuracao_circuito`, "
                                    sql += "`id_situacao_un_transformador`, "
                                    sql += "`dt_instalacao`, "
                                    sql += "`banco_transformador`, "
                                    sql += "`mrt`, "
                                    sql += "`corta_circuito`, "
                                    sql += "`f_nox`, "
                                    sql += "`f_noy`, "
                                    sql += "`d_angulo`, "
                                    sql += "`t_angulo`, "
                                    sql += "`u_angulo`, "
                                    sql += "`texto`, "
                                    sql += "`id_antigo`, "
                                    sql += "`arquivo_simbologia`, "
                                    sql += "`dt_cadastro`, "
                                    sql += "`padrao`, "
                                    sql += "`ativo`, "

                                    sql += "`id_usuario`, "
                                    sql += "`ds_usuario`, "
                                    sql += "`data_hora_usuario`"

                                    sql += ") VALUES("

                                    ' instalacao and id_antigo both receive the
                                    ' IDITRANSFOR-IDREGIAO key, for example "1234-5".
                                    ' Set_String_MySql prepares the text before it goes between
                                    ' the quotes.
                                    sql += "'" & Set_String_MySql(nro_funcassoc & "-" & nro_regiao, False) & "',"

                                    sql += "'', "  ' foi montando depois do extrator 
                                    ' Any id of 0 or less becomes an unquoted NULL, and positive
                                    ' ids go in as bare numbers. id_tipo_unidade is always 39, so
                                    ' its guard always passes.
                                    sql &= IIf(id_tipo_unidade > 0, id_tipo_unidade, "NULL") & ","
                                    sql &= IIf(id_tipo_transformador > 0, id_tipo_transformador, "NULL") & ","
                                    sql &= IIf(id_tipo_unidade_transformador > 0, id_tipo_unidade_transformador, "NULL") & ","
                                    sql &= IIf(id_tipo_posto_transformacao > 0, id_tipo_posto_transformacao, "NULL") & ","
                                    sql &= IIf(id_tipo_configuracao_circuito > 0, id_tipo_configuracao_circuito, "NULL") & ","
                                    sql &= IIf(id_situacao_un_transformador > 0, id_situacao_un_transformador, "NULL") & ","

                                    ' A NULL DATA_INSTALACAO leaves data_insercao at
                                    ' Date.MinValue, which stores NULL. A real date is formatted
                                    ' by Set_Date_MySql and quoted.
                                    If data_insercao <> Date.MinValue Then                     '15
                                        sql += "'" & Set_Date_MySql(data_insercao, True) & "',"
                                    Else
                                        sql += "NULL,"
                                    End If

                                    ' banco_transformador is 0 for every row. mrt is the integer
                                    ' read from MRT, or 0 when that column is NULL.
                                    sql += "0,"         '16
                                    sql += nro_mrt & ","          '17 mrt
                                    ' corta_circuito is 1 only when CORTA_CIRCUITO is exactly "S",
                                    ' with no trimming. NULL (defaulted to "N") or any other value
                                    ' gives 0.
                                    sql &= IIf(temchave = "S", 1, 0) & ","          '18
                                    ' A transformer without symbol geometry reaches this point
                                    ' with coordinates 0 and 0, because NULL COORDENADAX and
                                    ' COORDENADAY default to 0.
                                    sql += Set_Double_MySql(nro_x) & ","                               '19
                                    sql += Set_Double_MySql(nro_y) & ","                               '20
                                    sql += Set_Double_MySql(nro_angulo) & ","              '21
                                    sql += Set_Double_MySql(nro_angulotexto) & ","         '22
                                    sql += Set_Double_MySql(nro_angulo_unifilar) & ","     '23
                                    sql += "'" & Set_String_MySql(textotexto, False) & "'," '24 texto

                                    sql += "'" & Set_String_MySql(nro_funcassoc & "-" & nro_regiao, False) & "',"                                    '25

                                    sql += "'" & Set_String_MySql(simbolo_tr, False) & "',"                                  '26

                                    ' Unlike dt_instalacao, a missing DATA_HORA does not store
                                    ' NULL. dt_cadastro falls back to the MySQL server's
                                    ' CURRENT_TIMESTAMP().
                                    If data_hora <> Date.MinValue Then
                                        sql += "'" & Set_Date_MySql(data_hora, True) & "',"
                                    Else
                                        sql += "CURRENT_TIMESTAMP(),"
                                    End If
                                    ' Every imported row gets padrao 0 and ativo 1.
                                    sql += "0, 1"

                                    ' The column list still expects values for id_usuario,
                                    ' ds_usuario and data_hora_usuario after ativo. No comma is
                                    ' added here, so both the separator and those values come from
                                    ' this call's text.
                                    sql += Set_User_Table_Name(User_Table_Insert, "")

                                    sql += ");"

                                    ' Grava registro
                                    Adodb_Connection.Execute(sql)
                                    ' última ID
                                    id_unidade_transformador_cable = Get_Last_Insert_ID(CO_Table_Un_Transformador, "")
                                    '-------------------------------------------------------------------------------
                                    ' INSERT TABELA UNIDADE TRANSFORMADOR  `E2V_N4Netgeo`.`eqpt_trafod_pt_del`
                                    '-------------------------------------------------------------------------------
                                    sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_del" & "("
                                    ' The _del row uses the main row's generated id as its key.
                                    ' That id is read immediately after the main INSERT, before
                                    ' either dependent insert runs.
                                    sql += "`id`, "
                                    sql += "`id_tipo_ligacao_interna_transformador`, "
                                    sql += "`id_tipo_fase_conexao_primaria`, "
                                    sql += "`id_tipo_fase_conexao_secundaria`, "
                                    sql += "`id_tipo_fase_conexao_terciaria`, "
                                    sql += "`id_tipo_corrente`, "
                                    sql += "`id_tipo_capacidade_elo_fusivel`, "
                                    sql += "`id_interrupcao_assimetrica`, "
                                    sql += "`id_tipo_potencia_aparente`, "
                                    sql += "`indice_termico`, "
                                    sql += "`vl_r_at_primaria`, "
                                    sql += "`vl_r_at_secundaria`, "
                                    sql += "`vl_x_at_primaria`, "
                                    sql += "`vl_x_at_secundaria`, "
                                    sql += "`qt_fases`, "
                                    sql += "`x1`,"
                                    sql += "`x2`,"
                                    sql += "`x3`"
                                    sql += ") VALUES("

                                    sql += id_unidade_transformador_cable & ","                                                                             '01
                                    sql &= IIf(id_tipo_ligacao_interna_transformador > 0, id_tipo_ligacao_interna_transformador, "NULL") & ","                     '02
                                    ' The same rule applies as in the main row: ids of 0 or less
                                    ' go in as NULL.
                                    sql &= IIf(id_tipo_fase_conexao_primaria > 0, id_tipo_fase_conexao_primaria, "NULL") & ","                              '03
                                    sql &= IIf(id_tipo_fase_conexao_secundaria > 0, id_tipo_fase_conexao_secundaria, "NULL") & ","                              '03
                                    sql &= IIf(id_tipo_fase_conexao_terciaria > 0, id_tipo_fase_conexao_terciaria, "NULL") & ","
                                    sql &= IIf(id_tipo_corrente > 0, id_tipo_corrente, "NULL") & ","                     '04
                                    sql &= IIf(id_tipo_capacidade_elo_fusivel > 0, id_tipo_capacidade_elo_fusivel, "NULL") & ","             '05
                                    sql &= IIf(id_interrupcao_assimetrica > 0, id_interrupcao_assimetrica, "NULL") & ","                                    '06
                                    sql &= IIf(id_tipo_potencia_aparente > 0, id_tipo_potencia_aparente, "NULL") & ","                                    '07
                                    ' indice_termico comes from INDICE_TERMICO (0 when NULL). The
                                    ' four vl_r_at and vl_x_at columns are written as 0 for every
                                    ' row.
                                    sql += Set_Double_MySql(nro_capacidade) & ","   '08
                                    sql += "0,0,0,0," '09 10, 11 , 12
                                    ' qt_fases is the count taken from the adjusted phase text,
                                    ' while x1-x3 come from the raw FASES with N and spaces
                                    ' removed.
                                    sql += CStr(nr_fases_equipamento) '13
                                    ' Missing phases are stored as empty quoted strings, not NULL.
                                    sql += ",'" & Set_String_MySql(tr_fase1, False) & "','" & Set_String_MySql(tr_fase2, False) & "','" & Set_String_MySql(tr_fase3, False) & "'"
                                    sql += ");"

                                    ' Grava registro
                                    Adodb_Connection.Execute(sql)
                                    '==================================================================================================================
                                    ' INSERT TABELA POWER TRANSFORMER
                                    '-------------------------------------------------------------------------------
                                    sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_dlo" & "("
                                    ' The _dlo row is keyed by the same generated id as the _del
                                    ' row, so all three tables share one id per transformer.
                                    sql += "`id`, "
                                    sql += "`id_distribuidora`, "
                                    sql += "`id_conjunto_eletrico`, "
                                    sql += "`id_subestacao`, "
                                    sql += "`id_alimentador`, "
                                    sql += "`id_proprietario`, "
                                    sql += "`id_regiao`, "
                                    sql += "`id_ponto_notavel`, "
                                    sql += "`posicao`, "
                                    sql += "`nr_placa`"
                                    sql += ") VALUES("

                                    sql += id_unidade_transformador_cable & ","
                                    ' id_distribuidora and id_conjunto_eletrico are the same for
                                    ' every row of the run. id_subestacao and id_alimentador are
                                    ' always written as NULL.
                                    sql &= IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                                    sql &= IIf(id_conjunto_eletrico > 0, id_conjunto_eletrico, "NULL") & ","
                                    sql += "NULL,"
                                    sql += "NULL,"
                                    sql &= IIf(id_proprietario > 0, id_proprietario, "NULL") & ","
                                    sql &= IIf(id_regiao > 0, id_regiao, "NULL") & ","
                                    sql &= IIf(id_ponto_notavel > 0, id_ponto_notavel, "NULL") & ","

                                    ' posicao is POSICAO (0 when NULL), and nr_placa is NUM_PLACA
                                    ' trimmed, or an empty string when NULL.
                                    sql += Set_Double_MySql(nro_pos) & ","
                                    sql += "'" & Set_String_MySql(nro_placa.Trim, False) & "'"
                                    sql += ");"

                                    ' Grava registro
                                    Adodb_Connection.Execute(sql)

                                    ' The cursor moves on only after all three inserts for the row
                                    ' have run. An exception in any of them leaves the loop
                                    ' through the Catch block.
                                    .MoveNext()

                                    ' Informa progresso na barra
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While

                                ' There is one COMMIT for the whole import. A failure on the last
                                ' row still discards every earlier row through the ROLLBACK in the
                                ' Catch block.
                                Adodb_Connection.Execute("COMMIT")

                                Seta_Avisos(txt_avisos, "[OK] Importação da unidade tranformador finaliza.")

                                Ret = True
                            End If

                            ' The recordset is closed only when it was open. The Finally block
                            ' then drops the reference.
                            .Close()
                        End If
                    End With
                Else

                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")

                    Ret = False
                End If
            Else

                ' Connect or query failures return False without executing anything on the MySQL
                ' connection.
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")

                Ret = False
            End If

            ' A Return inside the Try block still runs the Finally block before the function
            ' exits.
            Return Ret
        Catch ex As Exception
            ' The message uses the last entry in the Oracle connection's Errors if there is one,
            ' otherwise the last entry in the MySQL connection's Errors, otherwise the exception
            ' text. Each version is followed by the statement held in sql at that moment.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
            Else
                If Adodb_Connection.Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sql)
                End If
            End If

            ' This discards every insert made since START TRANSACTION. The function then returns
            ' False.
            Adodb_Connection.Execute("ROLLBACK")

            Return False
        Finally
            ' será executado independentemente se uma exceção é lançada ou não
            Reader = Nothing

            ' This runs on every path, including after both Return statements.
            Disconnect_Oracle()

        End Try
    End Function

End Module
