' Copies each row of the Oracle table E2.EQ_REGULADOR into four target tables, reporting progress
' and messages on the form controls passed in. For every source row it reads the fields with NULL
' defaults and turns codes and measures into target ids through the conversion lookups. It then
' inserts the base row, takes its new auto id and inserts the _del, _dlo and _pat rows keyed by
' that id. All inserts of a run share one transaction on Adodb_Connection, committed after the
' last row and rolled back on any exception, so a run is written whole or not at all. The Oracle
' connection is opened at the start and closed in Finally on every path.
Imports System.Windows.Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel.Clas_RelConjuntoEletrico
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sys.Clas_Sistemas
Imports Falcon_Sys.Clas_Users
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand

Partial Public Module ModImportacao
    ''' <summary>
    ''' Returns True when the import finishes, and also when the query gives no open recordset or no
    ''' rows. Returns False when connecting or querying fails or when any step throws. The ByRef
    ''' controls are only passed on to Seta_Avisos and Progress_Bars. The function also uses the
    ''' shared connections, Integracao.BD_Falcon and idbl_id_distribuidora, none of which are
    ''' declared inside it.
    ''' </summary>
    Public Function Importa_Eq_Regulador( _
        ByRef txt_avisos As TextBox _
        , ByRef Barra_Progresso As ToolStripProgressBar _
        , ByRef Percentural As ToolStripStatusLabel _
        , ByRef Informativo As ToolStripStatusLabel _
    ) As Boolean
        ' Starts as True, so an empty source or an unopened recordset ends the function with
        ' success and no warning text.
        Importa_Eq_Regulador = True
        ' Raw values of the current source row, overwritten on every pass of the loop.
        Dim idbl_id_eq_regulador As Double = 0
        Dim idbl_id_regulador As Double = 0
        Dim idbl_id_regiao As Double = 0
        Dim bl_id_fabricante As String = ""
        Dim idbl_id_empresa As Double = 0
        Dim idbl_id_material As Double = 0
        Dim it_localEquipto As String = ""
        Dim it_qtdefases As Integer = 0
        ' A Date set to Nothing holds DateTime.MinValue, and the later "<> Nothing" tests treat
        ' that value as a missing date.
        Dim dt_dat_instal As Date = Nothing
        Dim dt_dat_fabri As Date = Nothing
        Dim bl_serial As String = ""
        Dim bl_modelo As String = ""
        Dim idbl_corrente_nominal As Double = 0
        Dim idbl_tp_corrente_nominal As Double = 0
        Dim idbl_relac_crrTC As Double = 0
        Dim idbl_tenssecund As Double = 0
        Dim idbl_percresist As Double = 0
        Dim idbl_percXhl As Double = 0
        Dim idbl_potencia1 As Double = 0
        Dim idbl_pverdaferro As Double = 0
        Dim idbl_psds As Double = 0
        Dim bl_fase_celula As String = ""
        Dim dt_DatImobilizadoNormal As Date = Nothing
        Dim bl_in_ativo As String = ""
        Dim idbl_id_projeto As Double = 0
        Dim idbl_id_processo As Double = 0
        Dim idbl_cododi As Double = 0
        Dim idbl_subOdi As Double = 0
        Dim idbl_id_tipo_instalacao As Double = 0
        Dim idbl_id_tipo_uc As Double = 0
        Dim idbl_id_tipo_bem As Double = 0
        Dim idbl_id_tiposfin1 As Double = 0
        Dim idbl_id_descrfinanceira1 As Double = 0
        Dim idbl_id_tiposfin2 As Double = 0
        Dim idbl_id_descrfinanceira2 As Double = 0
        Dim idbl_id_tiposfin3 As Double = 0
        Dim idbl_id_descrfinanceira3 As Double = 0
        Dim idbl_id_tiposfin4 As Double = 0
        Dim idbl_id_descrfinanceira4 As Double = 0
        Dim nb_id_eq_regulador_pat As Double = 0
        Dim bl_descricao As String = ""
        Dim bl_id_antigo_un_regulador As String = ""

        ' The nb_ variables hold the converted values that go into the target tables, while the
        ' idbl_, bl_, it_ and dt_ variables above hold the raw source values.
        Dim nb_id_fabricante As Double = 0
        Dim nb_id_tipo_fases_polos As Double = 0
        Dim nb_id_situacao_eq_regulador As Double = 0
        Dim nb_id_posicao_eq_regulador As Double = 0
        Dim nb_id_tipo_instalacao As Double = 0
        Dim nb_id_tipo_corrente As Double = 0
        Dim nb_id_relacao_corrente As Double = 0
        Dim nb_relacao_potencia As Double = 0
        Dim nb_id_un_regulador As Double = 0
        Dim nb_id_tipo_eq_regulador As Double = 0
        Dim nb_id_tipo_classe_tensao As Double = 0
        Dim nb_id_tipo_fase_conexao_primaria As Double = 0
        Dim nb_id_tipo_fase_conexao_secundaria As Double = 0
        Dim nb_id_un_proprietario As Double = 0
        Dim nb_id_regiao As Double = 0
        Dim nb_pat_id_tabela_tmp As Integer = 0
        Dim dt_dat_compra As Date = Nothing
        Dim dt_dat_movimentacao As Date = Nothing
        Dim nb_vl_r As Double = 0
        Dim nb_vl_xhl As Double = 0
        Dim nb_id_tipo_potencia_aparente As Double = 0
        Dim nb_pw_ferro As Double = 0
        Dim nb_pw_cobre As Double = 0
        Dim nb_qt_fases As Double = 0
        Dim dt_dat_inspecao As Date = Nothing
        Dim dt_dat_manutencao As Date = Nothing
        Dim dt_dat_desativacao As Date = Nothing
        Dim dt_dat_cadastro As Date = Nothing
        Dim dt_data_hora_usuario As Date = Nothing
        Dim bl_codbnc As String = ""

        Dim Cont_Transaction As Integer = 0

        ' Declared outside the Try so the Catch block can add the last built statement, the SELECT
        ' or whichever INSERT failed, to the error message.
        Dim Sql_Exec As String = ""

        ' A single recordset carries the whole source result through the loop and is released in
        ' Finally.
        Dim rcst_ As New ADODB.Recordset
        Try
            Seta_Avisos(txt_avisos, "Importando equipamento regulador")

            ' DISTINCT combined with the ORDER BY on IDEQREGULADOR makes rows arrive in ascending
            ' source id order, so new target ids are handed out in that same order.
            Sql_Exec = "SELECT DISTINCT "
            Sql_Exec &= "  S.IDEQREGULADOR"
            Sql_Exec &= ", S.IDIREGULADORA"
            Sql_Exec &= ", S.IDREGIAO"
            Sql_Exec &= ", S.IDFABRICANTE"
            Sql_Exec &= ", S.IDEMPRESA"
            Sql_Exec &= ", S.IDMATERIAL"
            Sql_Exec &= ", S.LOCALEQUIPTO"
            Sql_Exec &= ", S.QTDEFASES"
            ' Dates come back as text in the fixed 'YYYY-MM-DD HH24:MI:SS' form, e.g. '2015-03-10
            ' 00:00:00', and are converted to Date when assigned to the dt_ variables in the loop.
            Sql_Exec &= ", TO_CHAR(S.DATA_INSTALACAO,'YYYY-MM-DD HH24:MI:SS') DATA_INSTALACAO"
            Sql_Exec &= ", TO_CHAR(S.DATA_FABRICACAO,'YYYY-MM-DD HH24:MI:SS') DATA_FABRICACAO"
            Sql_Exec &= ", S.SERIAL"
            Sql_Exec &= ", S.MODELO"
            Sql_Exec &= ", S.CORRENTE_NOMINAL"
            ' TP_CORRENTE_NOMINAL is the table 32 item id that the join below finds for the
            ' nominal current, not the current itself.
            Sql_Exec &= ", TC.IDITEM TP_CORRENTE_NOMINAL"
            Sql_Exec &= ", S.RELACAO_TC"
            Sql_Exec &= ", S.PRIMARIO_TP"
            Sql_Exec &= ", S.PERC_RESISTENCIA"
            Sql_Exec &= ", S.PERC_XHL"
            Sql_Exec &= ", S.POTENCIA"
            Sql_Exec &= ", S.PERDAS_VAZIO"
            Sql_Exec &= ", S.PERDAS_TOTAL"
            Sql_Exec &= ", S.FASE_CELULA"
            Sql_Exec &= ", TO_CHAR(S.DATA_IMOBILIZACAO,'YYYY-MM-DD HH24:MI:SS') DATA_IMOBILIZACAO"
            Sql_Exec &= ", S.ATIVO"
            Sql_Exec &= ", S.IDPROJETO"
            Sql_Exec &= ", S.IDPROCESSO"
            Sql_Exec &= ", S.ODI"
            Sql_Exec &= ", S.SUBODI"
            Sql_Exec &= ", S.IDTIPOINSTALACAO"
            Sql_Exec &= ", S.IDTIPOUC"
            Sql_Exec &= ", S.IDTIPOBEM"
            Sql_Exec &= ", S.IDTABELA_02"
            Sql_Exec &= ", S.IDCODIGO_02"
            Sql_Exec &= ", S.IDTABELA_03"
            Sql_Exec &= ", S.IDCODIGO_03"
            Sql_Exec &= ", S.IDTABELA_04"
            Sql_Exec &= ", S.IDCODIGO_04"
            Sql_Exec &= ", S.IDTABELA_05"
            Sql_Exec &= ", S.IDCODIGO_05"
            Sql_Exec &= " FROM E2.EQ_REGULADOR S "
            ' The LEFT JOIN keeps regulators that have no matching current item, and those get a
            ' NULL TP_CORRENTE_NOMINAL. Item descriptions in table 32 have the letter A removed
            ' before the numeric match, so "400 A" matches a CORRENTE_NOMINAL of 400. DISTINCT
            ' drops only rows that are identical in every column. When several items match the
            ' same current, the lowest item id is used, so each regulator comes back once.
            Sql_Exec &= " LEFT JOIN (SELECT TO_NUMBER(TRIM(REPLACE(DESCRICAO,'A',''))) VALOR, MIN(IDITEM) IDITEM FROM E2.BDGD_TABELAS_ITENS10 WHERE IDTABELA = 32 AND (IDITEM + 0) > 0 GROUP BY TO_NUMBER(TRIM(REPLACE(DESCRICAO,'A','')))) TC ON(TC.VALOR = S.CORRENTE_NOMINAL) "
            Sql_Exec &= "ORDER BY S.IDEQREGULADOR ASC"
            ' If connecting fails, the Else branch returns False, and Finally still calls
            ' Disconnect_Oracle.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                If Query_Consult_Oracle(Sql_Exec, rcst_, False, True) Then
                    With rcst_
                        ' A query that returns without an open recordset counts as success with
                        ' nothing imported.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' With no rows, no transaction is started and nothing is written, but
                            ' the function still returns True.
                            If .RecordCount > 0 Then

                                ' Called with 0 and the total before the loop, and with 1 and 0
                                ' after each record, so the display advances once per source row.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' One transaction covers every insert for every row. Nothing is
                                ' made permanent until the COMMIT after the loop, and the ROLLBACK
                                ' in Catch discards the whole run if any statement throws.
                                Adodb_Connection.Execute("START TRANSACTION")

                                Do While Not rcst_.EOF

                                    ' Each field is read with a NULL default: 0 for numbers, ""
                                    ' for text and Nothing for dates. ATIVO is the only field with
                                    ' a different default.
                                    idbl_id_eq_regulador = IIf(IsDBNull(rcst_.Fields("IDEQREGULADOR").Value), 0, rcst_.Fields("IDEQREGULADOR").Value)
                                    idbl_id_regulador = IIf(IsDBNull(rcst_.Fields("IDIREGULADORA").Value), 0, rcst_.Fields("IDIREGULADORA").Value)
                                    idbl_id_regiao = IIf(IsDBNull(rcst_.Fields("IDREGIAO").Value), 0, rcst_.Fields("IDREGIAO").Value)
                                    ' The manufacturer id is kept as text and passed that way to
                                    ' Get_Fabricante.
                                    bl_id_fabricante = IIf(IsDBNull(rcst_.Fields("IDFABRICANTE").Value), "", rcst_.Fields("IDFABRICANTE").Value)
                                    idbl_id_empresa = IIf(IsDBNull(rcst_.Fields("IDEMPRESA").Value), 0, rcst_.Fields("IDEMPRESA").Value)
                                    idbl_id_material = IIf(IsDBNull(rcst_.Fields("IDMATERIAL").Value), 0, rcst_.Fields("IDMATERIAL").Value)
                                    it_localEquipto = IIf(IsDBNull(rcst_.Fields("LOCALEQUIPTO").Value), "", rcst_.Fields("LOCALEQUIPTO").Value)
                                    it_qtdefases = IIf(IsDBNull(rcst_.Fields("QTDEFASES").Value), 0, rcst_.Fields("QTDEFASES").Value)
                                    dt_dat_instal = IIf(IsDBNull(rcst_.Fields("DATA_INSTALACAO").Value), Nothing, rcst_.Fields("DATA_INSTALACAO").Value)
                                    dt_dat_fabri = IIf(IsDBNull(rcst_.Fields("DATA_FABRICACAO").Value), Nothing, rcst_.Fields("DATA_FABRICACAO").Value)
                                    bl_serial = IIf(IsDBNull(rcst_.Fields("SERIAL").Value), "", rcst_.Fields("SERIAL").Value)
                                    bl_modelo = IIf(IsDBNull(rcst_.Fields("MODELO").Value), "", rcst_.Fields("MODELO").Value)
                                    idbl_corrente_nominal = IIf(IsDBNull(rcst_.Fields("CORRENTE_NOMINAL").Value), 0, rcst_.Fields("CORRENTE_NOMINAL").Value)
                                    ' A 0 here means the join found no table 32 item for this
                                    ' CORRENTE_NOMINAL, e.g. a current of 437 when no "437 A" item
                                    ' exists.
                                    idbl_tp_corrente_nominal = IIf(IsDBNull(rcst_.Fields("TP_CORRENTE_NOMINAL").Value), 0, rcst_.Fields("TP_CORRENTE_NOMINAL").Value)
                                    idbl_relac_crrTC = IIf(IsDBNull(rcst_.Fields("RELACAO_TC").Value), 0, rcst_.Fields("RELACAO_TC").Value)
                                    ' PRIMARIO_TP is stored in idbl_tenssecund, which later keys
                                    ' both the voltage class lookup and the power ratio lookup.
                                    idbl_tenssecund = IIf(IsDBNull(rcst_.Fields("PRIMARIO_TP").Value), 0, rcst_.Fields("PRIMARIO_TP").Value)
                                    idbl_percresist = IIf(IsDBNull(rcst_.Fields("PERC_RESISTENCIA").Value), 0, rcst_.Fields("PERC_RESISTENCIA").Value)
                                    idbl_percXhl = IIf(IsDBNull(rcst_.Fields("PERC_XHL").Value), 0, rcst_.Fields("PERC_XHL").Value)
                                    idbl_potencia1 = IIf(IsDBNull(rcst_.Fields("POTENCIA").Value), 0, rcst_.Fields("POTENCIA").Value)
                                    idbl_pverdaferro = IIf(IsDBNull(rcst_.Fields("PERDAS_VAZIO").Value), 0, rcst_.Fields("PERDAS_VAZIO").Value)
                                    idbl_psds = IIf(IsDBNull(rcst_.Fields("PERDAS_TOTAL").Value), 0, rcst_.Fields("PERDAS_TOTAL").Value)
                                    bl_fase_celula = IIf(IsDBNull(rcst_.Fields("FASE_CELULA").Value), "", rcst_.Fields("FASE_CELULA").Value)
                                    ' DATA_IMOBILIZACAO later becomes dt_cadastro of the base row.
                                    ' When it is missing, the insert time is used instead.
                                    dt_DatImobilizadoNormal = IIf(IsDBNull(rcst_.Fields("DATA_IMOBILIZACAO").Value), Nothing, rcst_.Fields("DATA_IMOBILIZACAO").Value)
                                    ' A NULL ATIVO defaults to "S", so such regulators are
                                    ' inserted as active (ativo = 1).
                                    bl_in_ativo = IIf(IsDBNull(rcst_.Fields("ATIVO").Value), "S", rcst_.Fields("ATIVO").Value)
                                    idbl_id_projeto = IIf(IsDBNull(rcst_.Fields("IDPROJETO").Value), 0, rcst_.Fields("IDPROJETO").Value)
                                    idbl_id_processo = IIf(IsDBNull(rcst_.Fields("IDPROCESSO").Value), 0, rcst_.Fields("IDPROCESSO").Value)
                                    idbl_cododi = IIf(IsDBNull(rcst_.Fields("ODI").Value), 0, rcst_.Fields("ODI").Value)
                                    idbl_subOdi = IIf(IsDBNull(rcst_.Fields("SUBODI").Value), 0, rcst_.Fields("SUBODI").Value)
                                    idbl_id_tipo_instalacao = IIf(IsDBNull(rcst_.Fields("IDTIPOINSTALACAO").Value), 0, rcst_.Fields("IDTIPOINSTALACAO").Value)
                                    idbl_id_tipo_uc = IIf(IsDBNull(rcst_.Fields("IDTIPOUC").Value), 0, rcst_.Fields("IDTIPOUC").Value)
                                    idbl_id_tipo_bem = IIf(IsDBNull(rcst_.Fields("IDTIPOBEM").Value), 0, rcst_.Fields("IDTIPOBEM").Value)
                                    idbl_id_tiposfin1 = IIf(IsDBNull(rcst_.Fields("IDTABELA_02").Value), 0, rcst_.Fields("IDTABELA_02").Value)
                                    idbl_id_descrfinanceira1 = IIf(IsDBNull(rcst_.Fields("IDCODIGO_02").Value), 0, rcst_.Fields("IDCODIGO_02").Value)
                                    idbl_id_tiposfin2 = IIf(IsDBNull(rcst_.Fields("IDTABELA_03").Value), 0, rcst_.Fields("IDTABELA_03").Value)
                                    idbl_id_descrfinanceira2 = IIf(IsDBNull(rcst_.Fields("IDCODIGO_03").Value), 0, rcst_.Fields("IDCODIGO_03").Value)
                                    idbl_id_tiposfin3 = IIf(IsDBNull(rcst_.Fields("IDTABELA_04").Value), 0, rcst_.Fields("IDTABELA_04").Value)
                                    idbl_id_descrfinanceira3 = IIf(IsDBNull(rcst_.Fields("IDCODIGO_04").Value), 0, rcst_.Fields("IDCODIGO_04").Value)
                                    idbl_id_tiposfin4 = IIf(IsDBNull(rcst_.Fields("IDTABELA_05").Value), 0, rcst_.Fields("IDTABELA_05").Value)
                                    idbl_id_descrfinanceira4 = IIf(IsDBNull(rcst_.Fields("IDCODIGO_05").Value), 0, rcst_.Fields("IDCODIGO_05").Value)
                                    ' The source material id is replaced by its converted value,
                                    ' and only a result above 0 is written to id_material_almox in
                                    ' the _dlo insert.
                                    idbl_id_material = Get_Conversao_Material_Almox(idbl_id_material)


                                    ' Every imported row gets regulator type 2.
                                    nb_id_tipo_eq_regulador = 2
                                    ' A maps to position 1 and situation 1, R to 3 and 2, and P to
                                    ' 2 and 1. For any other code, including "", both ids are
                                    ' set to 0, which is written as NULL.
                                    Select Case it_localEquipto
                                        Case "A"
                                            nb_id_posicao_eq_regulador = 1
                                            nb_id_situacao_eq_regulador = 1
                                        Case "R"
                                            nb_id_posicao_eq_regulador = 3
                                            nb_id_situacao_eq_regulador = 2
                                        Case "P"
                                            nb_id_posicao_eq_regulador = 2
                                            nb_id_situacao_eq_regulador = 1
                                        Case Else
                                            nb_id_posicao_eq_regulador = 0
                                            nb_id_situacao_eq_regulador = 0
                                    End Select


                                    ' Conversion tables are chosen by name, and the suffix
                                    ' _eq_regulador picks the regulator variant of each table. A
                                    ' result of 0 or less is later written as NULL.
                                    nb_id_tipo_classe_tensao = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Classe_Tensao & "_eq_regulador", idbl_tenssecund, 1)

                                    nb_id_relacao_corrente = Get_Sub_Tabelas_Conversao(CO_Table_Relacao_Corrente & "_eq_regulador", idbl_relac_crrTC, 1)

                                    ' Keyed by the same PRIMARIO_TP value as the voltage class
                                    ' lookup above.
                                    nb_relacao_potencia = Get_Sub_Tabelas_Conversao(CO_Table_Relacao_Potencia & "_eq_regulador", idbl_tenssecund, 1)

                                    ' It is written to id_fabricante in the _dlo insert.
                                    nb_id_fabricante = Get_Fabricante(bl_id_fabricante)

                                    ' Every row gets owner id 1 in the _dlo insert.
                                    nb_id_un_proprietario = 1

                                    ' The power is looked up by formatted text with group
                                    ' separators and one decimal, e.g. 1500 becomes "1,500.0"
                                    ' where the culture groups with commas. The conversion table
                                    ' must hold its keys in that same form.
                                    nb_id_tipo_potencia_aparente = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Potencia_Aparente & "_eq_regulador", Format(idbl_potencia1, "#,#0.0"), 0)
                                    ' Keyed by the table 32 item id from the join rather than by
                                    ' the current value. A regulator without a matching item
                                    ' passes 0.
                                    nb_id_tipo_corrente = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Corrente, idbl_tp_corrente_nominal, 1)

                                    nb_qt_fases = it_qtdefases
                                    nb_vl_r = idbl_percresist
                                    nb_vl_xhl = idbl_percXhl
                                    nb_pw_ferro = idbl_pverdaferro
                                    ' Because nb_pw_ferro was just set to PERDAS_VAZIO, the test
                                    ' is true and the copper loss equals total loss minus no-load
                                    ' loss. For example, PERDAS_TOTAL 1200 and PERDAS_VAZIO 300
                                    ' give 900.
                                    nb_pw_cobre = idbl_psds - IIf(nb_pw_ferro <= idbl_pverdaferro, nb_pw_ferro, 0)
                                    nb_id_tipo_fase_conexao_primaria = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Fase_Conexao, bl_fase_celula, 1)
                                    ' The secondary phase connection copies the primary one, so
                                    ' both come from FASE_CELULA.
                                    nb_id_tipo_fase_conexao_secundaria = nb_id_tipo_fase_conexao_primaria




                                    'Insert na BDGD_EQREGULADOR
                                    Sql_Exec = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Eq_Regulador
                                    ' Every id column follows the same rule: a value above 0 is
                                    ' written as a number, and anything else is written as NULL.
                                    Sql_Exec &= "(`descricao`, `id_un_regulador`, `id_tipo_eq_regulador`, `id_situacao_eq_regulador`, `id_posicao_eq_regulador`, `id_tipo_instalacao`, `id_antigo`, `id_antigo_un_regulador`, `dt_cadastro`, `padrao`, `ativo`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES("
                                    Sql_Exec &= "'',"
                                    Sql_Exec &= IIf(nb_id_un_regulador > 0, nb_id_un_regulador, "NULL") & ","
                                    Sql_Exec &= IIf(nb_id_tipo_eq_regulador > 0, nb_id_tipo_eq_regulador, "NULL") & ","
                                    Sql_Exec &= IIf(nb_id_situacao_eq_regulador > 0, nb_id_situacao_eq_regulador, "NULL") & ","
                                    Sql_Exec &= IIf(nb_id_posicao_eq_regulador > 0, nb_id_posicao_eq_regulador, "NULL") & ","
                                    Sql_Exec &= IIf(nb_id_tipo_instalacao > 0, nb_id_tipo_instalacao, "NULL") & ","
                                    ' id_antigo keeps the Oracle IDEQREGULADOR, which links the
                                    ' new row back to its source.
                                    Sql_Exec &= idbl_id_eq_regulador & ","
                                    If idbl_id_regulador > 0 Then
                                        ' Written as "<IDIREGULADORA>-<IDREGIAO>", e.g. 15 and 3
                                        ' give '15-3'. A regulator id of 0 or less writes NULL.
                                        Sql_Exec &= "'" & Set_String_MySql(idbl_id_regulador & "-" & idbl_id_regiao, False) & "',"
                                    Else
                                        Sql_Exec &= "NULL,"
                                    End If
                                    If dt_DatImobilizadoNormal <> Nothing Then
                                        Sql_Exec &= "'" & Set_Date_MySql(dt_DatImobilizadoNormal, True) & "',"
                                    Else
                                        Sql_Exec &= "CURRENT_TIMESTAMP(),"
                                    End If
                                    ' padrao is always 0. ativo is 1 only for "S", which includes
                                    ' a NULL source value, and 0 for anything else. No comma
                                    ' closes this part, so the text from Set_User_Table_Name must
                                    ' start with one and supply the three user columns listed
                                    ' last.
                                    Sql_Exec &= "0," & IIf(bl_in_ativo = "S", 1, 0)
                                    Sql_Exec &= Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    Adodb_Connection.Execute(Sql_Exec)


                                    ' Must run right after the base insert and before the three
                                    ' dependent inserts, because the returned id becomes the key
                                    ' shared by the _del, _dlo and _pat rows.
                                    nb_id_eq_regulador_pat = Get_Last_Insert_ID(CO_Table_Eq_Regulador, "")


                                    'Insert na BDGD_EQREGULADOR
                                    Sql_Exec = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Eq_Regulador & "_del"
                                    Sql_Exec &= "(`id`, `id_tipo_classe_tensao`, `id_tipo_potencia_aparente`, `id_tipo_corrente`, `id_tipo_fases_polos`, `id_tipo_fase_conexao_primaria`, `id_tipo_fase_conexao_secundaria`, `id_relacao_corrente`, `id_relacao_potencia`, `pw_ferro`, `pw_cobre`, `vl_r`, `vl_xhl`, `qt_fases`) VALUES("
                                    ' Uses the same id as the base row, so this detail row pairs
                                    ' one-to-one with it.
                                    Sql_Exec &= nb_id_eq_regulador_pat & ","
                                    Sql_Exec &= IIf(nb_id_tipo_classe_tensao > 0, nb_id_tipo_classe_tensao, "NULL") & ","
                                    Sql_Exec &= IIf(nb_id_tipo_potencia_aparente > 0, nb_id_tipo_potencia_aparente, "NULL") & ","
                                    Sql_Exec &= IIf(nb_id_tipo_corrente > 0, nb_id_tipo_corrente, "NULL") & ","
                                    Sql_Exec &= IIf(nb_qt_fases > 0, nb_qt_fases, "NULL") & ","
                                    Sql_Exec &= IIf(nb_id_tipo_fase_conexao_primaria > 0, nb_id_tipo_fase_conexao_primaria, "NULL") & ","
                                    Sql_Exec &= IIf(nb_id_tipo_fase_conexao_secundaria > 0, nb_id_tipo_fase_conexao_secundaria, "NULL") & ","
                                    Sql_Exec &= IIf(nb_id_relacao_corrente > 0, nb_id_relacao_corrente, "NULL") & ","
                                    Sql_Exec &= IIf(nb_relacao_potencia > 0, nb_relacao_potencia, "NULL") & ","
                                    ' The measures go through Set_Double_MySql without the > 0
                                    ' test used for ids, so a 0 that came from a NULL source field
                                    ' is passed on as 0.
                                    Sql_Exec &= Set_Double_MySql(nb_pw_ferro) & "," 'pw_ferro
                                    Sql_Exec &= Set_Double_MySql(nb_pw_cobre) & "," 'pw_cobre
                                    Sql_Exec &= Set_Double_MySql(nb_vl_r) & "," 'nb_vl_r
                                    Sql_Exec &= Set_Double_MySql(nb_vl_xhl) & "," 'nb_vl_xhl
                                    ' qt_fases takes the raw phase count, which is 0 when
                                    ' QTDEFASES was NULL.
                                    Sql_Exec &= it_qtdefases & ");"
                                    Adodb_Connection.Execute(Sql_Exec)


                                    'Insert na BDGD_EqRegulador
                                    Sql_Exec = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Eq_Regulador & "_dlo"
                                    Sql_Exec &= "(`id`, `id_distribuidora`, `id_conjunto_eletrico`, `id_subestacao`, `id_alimentador`, `id_proprietario`, `id_regiao`, `id_fabricante`, `modelo`, `nr_serie`, `dt_fabricacao`, `dt_compra`, `dt_instalacao`, `dt_movimentacao`, `dt_inspencao`, `dt_manutencao`, `codbnc`, `id_material_almox`) VALUES("
                                    Sql_Exec &= nb_id_eq_regulador_pat & ","
                                    ' idbl_id_distribuidora is not set in this function. Its value
                                    ' comes from shared state outside it.
                                    Sql_Exec &= IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                                    Sql_Exec &= "NULL," 'id_conjunto_eletrico
                                    Sql_Exec &= "NULL," 'id_subestacao
                                    Sql_Exec &= "NULL," 'id_alimentador
                                    Sql_Exec &= IIf(nb_id_un_proprietario > 0, nb_id_un_proprietario, "NULL") & ","
                                    Sql_Exec &= IIf(nb_id_regiao > 0, nb_id_regiao, "NULL") & ","
                                    Sql_Exec &= IIf(nb_id_fabricante > 0, nb_id_fabricante, "NULL") & ","
                                    Sql_Exec &= "'" & Set_String_MySql(bl_modelo, False) & "',"
                                    Sql_Exec &= "'" & Set_String_MySql(bl_serial, False) & "',"
                                    ' A date missing in the source stays Nothing and is written as
                                    ' NULL.
                                    If dt_dat_fabri <> Nothing Then
                                        Sql_Exec &= "'" & Set_Date_MySql(dt_dat_fabri, True) & "',"
                                    Else
                                        Sql_Exec &= "NULL,"
                                    End If
                                    ' dt_compra is always NULL.
                                    Sql_Exec &= "NULL,"
                                    If dt_dat_instal <> Nothing Then
                                        Sql_Exec &= "'" & Set_Date_MySql(dt_dat_instal, True) & "',"
                                    Else
                                        Sql_Exec &= "NULL,"
                                    End If
                                    Sql_Exec &= "NULL," 'dt_movimentacao
                                    Sql_Exec &= "NULL," 'dt_inspencao
                                    Sql_Exec &= "NULL," 'dt_manutencao
                                    Sql_Exec &= "NULL," 'codbnc
                                    ' Uses the id returned by Get_Conversao_Material_Almox, not
                                    ' the raw IDMATERIAL.
                                    Sql_Exec &= IIf(idbl_id_material > 0, idbl_id_material, "NULL") & ");"
                                    Adodb_Connection.Execute(Sql_Exec)


                                    Sql_Exec = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Eq_Regulador & "_pat ( `id`, `odi`, `ti`, `ds_ti`, `cm`, `ds_cm`, `tuc`, `ds_tuc`, `a1`, `ds_a1`, `a2`, `ds_a2`, `a3`, `ds_a3`, `a4`, `ds_a4`, `a5`, `ds_a5`, `a6`, `ds_a6`, `uar`, `ds_uar`, `sc`, `ds_sc`, `dt_imobilizacao`, `dt_desativacao`) VALUES ("
                                    ' Apart from the id, every value in the _pat row is fixed and
                                    ' the same for every regulator: odi '7001', zero-filled codes,
                                    ' empty uar and sc, NULL descriptions and '1900-01-01' for
                                    ' both dates.
                                    Sql_Exec &= nb_id_eq_regulador_pat & ",'7001','00',NULL,'999',NULL,'000',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'',NULL,'',NULL,'1900-01-01','1900-01-01');"
                                    Adodb_Connection.Execute(Sql_Exec)

                                    ' Advancing only after all four inserts keeps one source row
                                    ' per pass. Without this call the loop never reaches EOF.
                                    rcst_.MoveNext()

                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop

                                ' Reached only when every row was inserted without an exception.
                                Adodb_Connection.Execute("COMMIT")

                                Seta_Avisos(txt_avisos, "[OK] Importação do equipamento regulador finaliza.")
                                Importa_Eq_Regulador = True
                            End If
                            ' The recordset is closed only when it was open.
                            .Close()
                        End If
                    End With
                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Importa_Eq_Regulador = False
                    ' Exit Function still runs the Finally block, so the Oracle connection is
                    ' closed on this path too.
                    Exit Function
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Importa_Eq_Regulador = False
            End If

        Catch ex As Exception

            ' The Oracle connection's error list is checked first, then the target connection's,
            ' and only then the .NET message. In each case the last ADO error is shown together
            ' with the statement in Sql_Exec.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " &
                            Adodb_Connection_Oracle.Errors(
                                Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine &
                            "SQL: " & Sql_Exec)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " &
                            Adodb_Connection.Errors(
                                Adodb_Connection.Errors.Count - 1).Description & vbNewLine &
                            "SQL: " & Sql_Exec)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & Sql_Exec)
            End If

            ' Discards every row inserted in this run, so a failure at row N leaves none of rows 1
            ' to N in the target tables.
            Adodb_Connection.Execute("ROLLBACK")
            Importa_Eq_Regulador = False
            Exit Function
        Finally
            ' Runs on every exit path, including each Exit Function. It drops the recordset
            ' reference and closes the Oracle connection.
            rcst_ = Nothing
            Disconnect_Oracle()
        End Try
    End Function

End Module
