' Converts rows of the Oracle table UC_MIG into service-branch records on the ADODB target
' connection, one record for each distinct combination of transformer, point, position, date and
' cable attributes that has a positive length. Importa_Ramal_Ligacao reads those groups,
' normalizes the phase string and the neutral cable codes, and maps each legacy code to a target
' id through the conversion tables. It then finds or creates the matching conductor segment and
' writes the main row plus its _dlo and _pat companion rows under one id. For each group it
' queries UC_MIG again, using Condicao_Campo_Oracle to build the match clauses, and records each
' unit against the new id in conversao_nss.cv_ramal_ligacao_u. The Oracle connection is opened
' here and closed in Finally, while Adodb_Connection is used as already open.
Imports ADODB
Imports Falcon_Sup
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Cad.ModConversao

Partial Public Module ModImportacao


    ''' <summary>
    ''' Returns True when the import ran or found nothing to import. Returns False when the Oracle
    ''' connection or query fails, or when any exception is raised. The four controls only receive
    ''' messages and progress. Every row goes through Adodb_Connection.Execute with no transaction
    ''' in this method, so a failure midway leaves the rows already inserted in place.
    ''' </summary>
    Function Importa_Ramal_Ligacao(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                   ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar,
                                   ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel,
                                   ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel) As Boolean

        ' Starts True, so an empty source or a recordset that is not open still reports success.
        Dim retorno_Rotina As Boolean = True

        ' The variables from here down to qtde_uc hold the current UC_MIG group with NULLs
        ' replaced, and each pass of the outer loop overwrites them.
        Dim iditransfor As Double = 0
        Dim idregiao As Double = 0
        Dim idpontosc As Double = 0
        Dim posicao As Double = 0
        Dim data_inst_ramal As Date = Nothing
        Dim fase_ramal As String = String.Empty
        Dim iddisposicao As String = String.Empty
        Dim idformacaocabo As String = String.Empty
        Dim idformacaocabo_novo As String = String.Empty
        Dim idisolacao As Double = 0
        Dim idisolacao_neutro As Double = 0
        Dim idbitolacabo As String = String.Empty
        Dim idbitolacabo_neutro As String = String.Empty
        Dim idmaterialcabo As String = String.Empty
        Dim idmaterialcabo_neutro As String = String.Empty
        Dim idproprietario As String = String.Empty
        Dim dist_ramal_lig As Double = 0
        Dim qtde_uc As Double = 0

        Dim Id_Conjunto_Eletrico As Double = 0
        Dim Id_Subestacao As Double = 0
        Dim Id_Alimentador As Double = 0
        Dim id_un_Transformador As Double = 0
        Dim id_ponto_notavel_1 As Double = 0
        Dim id_ponto_notavel_inicio_lt As Double = 0
        Dim posicao_1 As Double = 0

        Dim Id_Uc As Double = 0

        Dim idformacaocabo_paralelo As String = ""
        Dim tuc_neutro As String = ""
        Dim tuc_neutro_novo As String = ""
        Dim idisolacao_neutro_novo As Double = 0

        Dim id_proprietario_falcon As Double = 0

        Dim Sigla_Segmento_Condutor As String = ""
        Dim id_segmento_condutor As Double = 0

        ' Never changed below, so every segment created here gets id_tipo_condutor 1.
        Dim quantidade_fases As Double = 1
        Dim id_condutor_geometria As Double = 0
        Dim id_condutor_formacao As Double = 0
        Dim id_condutor_formacao_novo As Double = 0
        Dim id_condutor_formacao_bitola As Double = 0
        Dim id_condutor_material_fase_1 As Double = 0
        Dim id_condutor_material_fase_2 As Double = 0
        Dim id_condutor_material_fase_3 As Double = 0
        Dim id_condutor_material_neutro As Double = 0
        Dim id_condutor_isolacao_fase_1 As Double = 0
        Dim id_condutor_isolacao_fase_2 As Double = 0
        Dim id_condutor_isolacao_fase_3 As Double = 0
        Dim id_condutor_isolacao_neutro As Double = 0
        Dim id_condutor_bitola_fase_1 As Double = 0
        Dim id_condutor_bitola_fase_2 As Double = 0
        Dim id_condutor_bitola_fase_3 As Double = 0
        Dim id_condutor_bitola_neutro As Double = 0

        Dim id_bitola_fase_id_falcon As Double = 0
        Dim id_bitola_neutro_id_falcon As Double = 0

        Dim id_fase_conexao As Double = 0
        Dim id_ramal_ligacao As Double = 0

        ' Holds whichever SQL text was built last, Oracle or target, and the Catch block prints it
        ' with the error.
        Dim sql_AdoDados_Oracle As String = ""
        ' The outer recordset walks the distinct groups. The sub recordset is reopened for each
        ' group's units and closed after each use.
        Dim Dr_Consult_Oracle As Recordset = New Recordset

        Dim Dr_Sub_Consult_Oracle As Recordset = New Recordset

        Dim qt_fios As Double = 0
        Dim id_tipo_instalacao As Double = 0
        ' Never changed below, so every service-branch row is inserted with
        ' id_situacao_ramal_ligacao 1.
        Dim id_situacao_ramal_ligacao As Double = 1
        ' Number of phase conductors taken from the phase string. The formation rules below can
        ' adjust it, and it then decides how many phase slots copy phase 1.
        Dim Size_Correto As Integer = 0
        Dim PossuiNeutro As Boolean = False

        Dim QT_FASES_BT As Integer = 0
        Dim QT_FIOS_BT As Integer = 0

        Try

            Call Seta_Avisos(txt_avisos, "Importando ramal de ligação")

            ' Dropping and recreating the mapping table empties it on every run, so it holds only
            ' the units linked during this import. Its indexes on id_falcon and id_useall are not
            ' unique because several units share one record.
            Adodb_Connection.Execute("DROP TABLE IF EXISTS `conversao_nss`.`cv_ramal_ligacao_u`", Type.Missing)
            Adodb_Connection.Execute("CREATE TABLE IF NOT EXISTS `conversao_nss`.`cv_ramal_ligacao_u` (`id` int(11) NOT NULL AUTO_INCREMENT, `id_falcon` bigint(1) NOT NULL DEFAULT '0', `id_useall` varchar(50) NOT NULL DEFAULT '', PRIMARY KEY (`id`), KEY `idx_id_falcon` (`id_falcon`), KEY `idx_id_useall` (`id_useall`) ) ENGINE=InnoDB DEFAULT CHARSET=latin1 ROW_FORMAT=COMPACT;", Type.Missing)

            ' DISTINCT over these columns, without the unit id, merges units that share
            ' transformer, region, point, position, date and cable data into one row. Each row of
            ' the result becomes one service-branch record. The date is fetched as YYYY-MM-DD
            ' text, and the ORDER BY keeps identical keys adjacent.
            sql_AdoDados_Oracle = "SELECT DISTINCT"
            sql_AdoDados_Oracle += "  IDITRANSFOR"
            sql_AdoDados_Oracle += ", IDREGIAO"
            sql_AdoDados_Oracle += ", IDPONTOSC"
            sql_AdoDados_Oracle += ", POSICAO"
            sql_AdoDados_Oracle += ", TO_CHAR(DATA_INST_RAMAL,'YYYY-MM-DD') DATA_INST_RAMAL"
            sql_AdoDados_Oracle += ", FASE_RAMAL"
            sql_AdoDados_Oracle += ", IDDISPOSICAO"
            sql_AdoDados_Oracle += ", IDFORMACAOCABO"
            sql_AdoDados_Oracle += ", IDISOLACAO"
            sql_AdoDados_Oracle += ", IDISOLACAO_NEUTRO"
            sql_AdoDados_Oracle += ", IDBITOLACABO"
            sql_AdoDados_Oracle += ", IDBITOLACABO_NEUTRO"
            sql_AdoDados_Oracle += ", IDMATERIALCABO"
            sql_AdoDados_Oracle += ", IDMATERIALCABO_NEUTRO"
            sql_AdoDados_Oracle += ", IDPROPRIETARIO"
            sql_AdoDados_Oracle += ", QTDE_UC"
            sql_AdoDados_Oracle += ", DIST_RAMAL_LIG"
            sql_AdoDados_Oracle += "  FROM UC_MIG "
            ' Rows whose DIST_RAMAL_LIG is NULL, zero or negative are left out, which is also why
            ' dist_ramal_lig can be compared directly in the unit query without a NULL case.
            sql_AdoDados_Oracle += "  WHERE DIST_RAMAL_LIG > 0 "
            sql_AdoDados_Oracle += " ORDER BY "
            sql_AdoDados_Oracle += " IDITRANSFOR ASC,"
            sql_AdoDados_Oracle += " IDREGIAO ASC,"
            sql_AdoDados_Oracle += " IDPONTOSC ASC,"
            sql_AdoDados_Oracle += " POSICAO ASC,"
            sql_AdoDados_Oracle += " DATA_INST_RAMAL ASC,"
            sql_AdoDados_Oracle += " IDDISPOSICAO ASC,"
            sql_AdoDados_Oracle += " IDFORMACAOCABO ASC,"
            sql_AdoDados_Oracle += " IDISOLACAO ASC,"
            sql_AdoDados_Oracle += " IDISOLACAO_NEUTRO ASC,"
            sql_AdoDados_Oracle += " IDMATERIALCABO ASC,"
            sql_AdoDados_Oracle += " IDMATERIALCABO_NEUTRO ASC,"
            sql_AdoDados_Oracle += " IDBITOLACABO ASC,"
            sql_AdoDados_Oracle += " IDBITOLACABO_NEUTRO ASC,"
            sql_AdoDados_Oracle += " QTDE_UC ASC,"
            sql_AdoDados_Oracle += " DIST_RAMAL_LIG ASC"

            ' Uses the module-level connection settings. If it fails, nothing is imported and
            ' False is returned, though the mapping table has already been recreated empty.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                ' Query_Consult_Oracle fills Dr_Consult_Oracle; when it returns False no group is
                ' processed.
                If Query_Consult_Oracle(sql_AdoDados_Oracle, Dr_Consult_Oracle, False, True) Then
                    With Dr_Consult_Oracle

                        ' A recordset that is not open, or one with no rows, skips the loop and
                        ' leaves the result True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                ' Sets up the bar with the group count; each pass of the loop then
                                ' advances it by one.
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, CDbl(Dr_Consult_Oracle.RecordCount))

                                Do While .EOF = False
                                    ' Null legacy values become 0 or "". The conversion lookups
                                    ' use these substitutes; the unit re-selection below reads
                                    ' the columns themselves, so a NULL is matched as NULL.
                                    iditransfor = IIf(IsDBNull(.Fields("IDITRANSFOR").Value), 0, .Fields("IDITRANSFOR").Value)
                                    idregiao = IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)
                                    idpontosc = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)
                                    posicao = IIf(IsDBNull(.Fields("POSICAO").Value), 0, .Fields("POSICAO").Value)
                                    ' The date arrives as text and is converted on assignment to
                                    ' Date. NULL gives Nothing, which is Date.MinValue, the value
                                    ' the date tests below check for.
                                    data_inst_ramal = IIf(IsDBNull(.Fields("DATA_INST_RAMAL").Value), Nothing, .Fields("DATA_INST_RAMAL").Value)
                                    ' A NULL phase string becomes "", which gives Size_Correto 0
                                    ' and no neutral, and "" is the code passed to the
                                    ' phase-connection lookup.
                                    fase_ramal = IIf(IsDBNull(.Fields("FASE_RAMAL").Value), "", .Fields("FASE_RAMAL").Value)
                                    ' Collapses a doubled neutral marker so it counts once; for
                                    ' example "ABNN" becomes "ABN". It runs before ToUpper, so
                                    ' only an upper-case pair is collapsed.
                                    fase_ramal = fase_ramal.Replace("NN", "N")
                                    iddisposicao = IIf(IsDBNull(.Fields("IDDISPOSICAO").Value), "", .Fields("IDDISPOSICAO").Value)
                                    idformacaocabo = IIf(IsDBNull(.Fields("IDFORMACAOCABO").Value), "", .Fields("IDFORMACAOCABO").Value)
                                    idisolacao = IIf(IsDBNull(.Fields("IDISOLACAO").Value), 0, .Fields("IDISOLACAO").Value)
                                    idisolacao_neutro = IIf(IsDBNull(.Fields("IDISOLACAO_NEUTRO").Value), 0, .Fields("IDISOLACAO_NEUTRO").Value)
                                    idbitolacabo = IIf(IsDBNull(.Fields("IDBITOLACABO").Value), "", .Fields("IDBITOLACABO").Value)
                                    idbitolacabo_neutro = IIf(IsDBNull(.Fields("IDBITOLACABO_NEUTRO").Value), "", .Fields("IDBITOLACABO_NEUTRO").Value)
                                    idmaterialcabo = IIf(IsDBNull(.Fields("IDMATERIALCABO").Value), "", .Fields("IDMATERIALCABO").Value)
                                    idmaterialcabo_neutro = IIf(IsDBNull(.Fields("IDMATERIALCABO_NEUTRO").Value), "", .Fields("IDMATERIALCABO_NEUTRO").Value)
                                    idproprietario = IIf(IsDBNull(.Fields("IDPROPRIETARIO").Value), "", .Fields("IDPROPRIETARIO").Value)
                                    qtde_uc = IIf(IsDBNull(.Fields("QTDE_UC").Value), 0, .Fields("QTDE_UC").Value)
                                    dist_ramal_lig = IIf(IsDBNull(.Fields("DIST_RAMAL_LIG").Value), 0, .Fields("DIST_RAMAL_LIG").Value)

                                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                                    '   Ts 
                                    idformacaocabo_novo = idformacaocabo

                                    ' Counts phase letters by dropping every N. For example,
                                    ' "ABCN" gives Size_Correto 3 with PossuiNeutro True, and "AB"
                                    ' gives 2 with PossuiNeutro False.
                                    Size_Correto = fase_ramal.Trim.ToUpper.Replace("N", "").Length
                                    PossuiNeutro = fase_ramal.Trim.ToUpper.Contains("N")

                                    ' Neutral gauge, material and insulation start from their own
                                    ' columns. When a neutral is present, blank or zero values are
                                    ' filled from the phase values; for example, an empty
                                    ' IDBITOLACABO_NEUTRO with IDBITOLACABO "X" gives tuc_neutro
                                    ' "X". Without a neutral all three are cleared, so the neutral
                                    ' lookups below get empty or zero input.
                                    tuc_neutro = idbitolacabo_neutro
                                    tuc_neutro_novo = idmaterialcabo_neutro
                                    idisolacao_neutro_novo = idisolacao_neutro

                                    If PossuiNeutro Then
                                        If idbitolacabo_neutro.Trim = "" Then tuc_neutro = idbitolacabo
                                        If idmaterialcabo_neutro.Trim = "" Then tuc_neutro_novo = idmaterialcabo
                                        If idisolacao_neutro = 0 Then idisolacao_neutro_novo = idisolacao
                                    Else
                                        tuc_neutro = ""
                                        tuc_neutro_novo = ""
                                        idisolacao_neutro_novo = 0
                                    End If
                                    '   Te
                                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                                    '	Ts		Acaba com a possibilidade de cabos em paralelos

                                    idformacaocabo_paralelo = idformacaocabo

                                    ' D and T formations are raised when the phase count plus
                                    ' neutral calls for it. D with three phases and a neutral
                                    ' becomes Q, D with two phases and a neutral becomes T, and T
                                    ' with three phases and a neutral becomes Q. T with two phases
                                    ' and no neutral keeps its code, but Size_Correto becomes 3.
                                    If idformacaocabo_paralelo = "D" Then
                                        If Size_Correto = 3 And PossuiNeutro Then idformacaocabo_paralelo = "Q"
                                        If Size_Correto = 2 And PossuiNeutro Then idformacaocabo_paralelo = "T"
                                    ElseIf idformacaocabo_paralelo = "T" Then
                                        If Size_Correto = 3 And PossuiNeutro Then idformacaocabo_paralelo = "Q"
                                        If Size_Correto = 2 And PossuiNeutro = False Then Size_Correto = 3
                                    ElseIf idformacaocabo_paralelo = "Q" Then
                                        ' A Q formation is always treated as three phases with a
                                        ' neutral, and any neutral code still blank or zero is
                                        ' filled from the phase code. The Size_Correto and neutral
                                        ' values set here feed the phase copies and the segment
                                        ' sigla below.
                                        Size_Correto = 3
                                        PossuiNeutro = True

                                        If tuc_neutro.Trim = "" Then tuc_neutro = idbitolacabo
                                        If tuc_neutro_novo.Trim = "" Then tuc_neutro_novo = idmaterialcabo
                                        If idisolacao_neutro_novo = 0 Then idisolacao_neutro_novo = idisolacao
                                    End If
                                    '	Te		Acaba com a possibilidade de cabos em paralelos
                                    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''


                                    '   ======================================================================================================
                                    '   RELACIONAMENTO DE ID'S TABELAS USEALL X FALCON
                                    '   ======================================================================================================

                                    id_bitola_fase_id_falcon = Get_Sub_Tabelas_Conversao(CO_Table_Condutor_Geometria, iddisposicao, 1)

                                    id_condutor_formacao = Get_Sub_Tabelas_Conversao(CO_Table_Condutor_Formacao, idformacaocabo, 1)

                                    ' Materials and insulations are mapped once for phase 1 and
                                    ' once for the neutral; phases 2 and 3 copy phase 1 further
                                    ' down.
                                    id_condutor_material_fase_1 = Get_Sub_Tabelas_Conversao(CO_Table_Condutor_Material, idmaterialcabo, 1)
                                    id_condutor_material_neutro = Get_Sub_Tabelas_Conversao(CO_Table_Condutor_Material, tuc_neutro_novo, 1)

                                    id_condutor_isolacao_fase_1 = Get_Sub_Tabelas_Conversao(CO_Table_Condutor_Isolacao, idisolacao, 1)
                                    id_condutor_isolacao_neutro = Get_Sub_Tabelas_Conversao(CO_Table_Condutor_Isolacao, idisolacao_neutro_novo, 1)

                                    ' Phase and neutral gauges use separate tables, named by the
                                    ' constant with _fase or _neutro appended. The neutral lookup
                                    ' receives tuc_neutro as it was filled or cleared above.
                                    id_condutor_bitola_fase_1 = Get_Sub_Tabelas_Conversao(CO_Table_Condutor_Bitola & "_fase", idbitolacabo, 1)
                                    id_condutor_bitola_neutro = Get_Sub_Tabelas_Conversao(CO_Table_Condutor_Bitola & "_neutro", tuc_neutro, 1)

                                    ' Verificação no campo id_falcon
                                    id_condutor_geometria = Get_Value_Field_Table("id_value", "cv_condutor_geomeria_bitola_u", "`id_falcon` = " & id_bitola_fase_id_falcon & " AND `id_useall_bitola` = '" & CStr(IIf(id_condutor_bitola_fase_1 > 0, idbitolacabo, tuc_neutro)).Replace("'", "''") & "'", 0, "conversao_nss", False, False)
                                    If id_condutor_geometria > 0 Then
                                        If id_condutor_geometria <> id_bitola_fase_id_falcon Then
                                            id_bitola_fase_id_falcon = id_condutor_geometria
                                        End If
                                    End If


                                    ' The formation id found here is paired with the same gauge
                                    ' choice to look up an override in
                                    ' cv_condutor_formacao_bitola_u. Only a positive value that
                                    ' differs replaces id_condutor_formacao.
                                    id_condutor_formacao_novo = Get_Sub_Tabelas_Conversao(CO_Table_Condutor_Formacao, idformacaocabo_novo, 1)

                                    ' Verificação no campo id_falcon
                                    id_condutor_formacao_bitola = Get_Value_Field_Table("id_value", "cv_condutor_formacao_bitola_u", "`id_falcon` = " & id_condutor_formacao_novo & " AND `id_useall_bitola` = '" & CStr(IIf(id_condutor_bitola_fase_1 > 0, idbitolacabo, tuc_neutro)).Replace("'", "''") & "'", 0, "conversao_nss", False, False)
                                    If id_condutor_formacao_bitola > 0 Then
                                        If id_condutor_formacao_bitola <> id_condutor_formacao Then
                                            id_condutor_formacao = id_condutor_formacao_bitola
                                        End If
                                    End If

                                    '   ======================================================================================================
                                    '   RELACIONAMENTO DE ID'S TABELAS USEALL X FALCON
                                    '   ======================================================================================================

                                    id_fase_conexao = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Fase_Conexao, fase_ramal, 1)
                                    ' The transformer key joins transformer and region with a
                                    ' hyphen; for example, 120 and 4 give "120-4". The unit it
                                    ' returns then supplies the electrical set, substation and
                                    ' feeder ids written to the _dlo row.
                                    id_un_Transformador = Get_Un_Transformador_Seldavio(iditransfor & "-" & idregiao)
                                    Id_Conjunto_Eletrico = Get_Id_Conjunto_Eletrico_Un_Transformador(id_un_Transformador)
                                    Id_Subestacao = Get_Id_Subestacao_Un_Transformador(id_un_Transformador)
                                    Id_Alimentador = Get_id_alimentador_Un_Transformador(id_un_Transformador)
                                    id_proprietario_falcon = Get_Sub_Tabelas_Conversao(CO_Table_Proprietario, idproprietario, 1)

                                    ' A zero IDPONTOSC, which includes a NULL one, takes the
                                    ' transformer's own point; otherwise the legacy point is
                                    ' looked up. The region of that point then picks the
                                    ' installation type: a region value of 3 gives 9, and any
                                    ' other value gives 8.
                                    If idpontosc = 0 Then
                                        id_ponto_notavel_1 = Get_Id_Ponto_Notavel_Un_Transformador(id_un_Transformador)
                                    Else
                                        id_ponto_notavel_1 = Get_Ponto_Notavel(idpontosc)
                                    End If
                                    id_ponto_notavel_inicio_lt = Get_Ponto_Notavel_Regiao(id_ponto_notavel_1)
                                    id_tipo_instalacao = IIf(id_ponto_notavel_inicio_lt = 3, 9, 8)

                                    ' Slots beyond the counted phases are set to 1 instead of
                                    ' copying phase 1. With Size_Correto 2, phase 2 repeats phase
                                    ' 1's material, insulation and gauge, while phase 3 gets 1 for
                                    ' all three. With 3 both slots copy, and with 1 or 0 both get
                                    ' 1.
                                    If Size_Correto > 1 Then
                                        id_condutor_material_fase_2 = id_condutor_material_fase_1
                                        id_condutor_isolacao_fase_2 = id_condutor_isolacao_fase_1
                                        id_condutor_bitola_fase_2 = id_condutor_bitola_fase_1
                                    Else
                                        id_condutor_material_fase_2 = 1
                                        id_condutor_isolacao_fase_2 = 1
                                        id_condutor_bitola_fase_2 = 1
                                    End If

                                    If Size_Correto > 2 Then
                                        id_condutor_material_fase_3 = id_condutor_material_fase_1
                                        id_condutor_isolacao_fase_3 = id_condutor_isolacao_fase_1
                                        id_condutor_bitola_fase_3 = id_condutor_bitola_fase_1
                                    Else
                                        id_condutor_material_fase_3 = 1
                                        id_condutor_isolacao_fase_3 = 1
                                        id_condutor_bitola_fase_3 = 1
                                    End If

                                    ' A segment is identified by its sigla plus geometry. The
                                    ' sigla is built from formation, gauges, materials and
                                    ' Size_Correto, and a lookup result of 0 sends the flow to the
                                    ' insert below.
                                    Sigla_Segmento_Condutor = Get_Sigla_Segmento_Condutor(id_condutor_formacao, id_condutor_bitola_fase_1, id_condutor_bitola_neutro, id_condutor_material_fase_1, id_condutor_material_neutro, Size_Correto)
                                    id_segmento_condutor = GetValorCampoTabela("id", Integracao.BD_Falcon & "." & CO_Table_Segmento_Condutor, "id_antigo_sigla='" & Set_String_MySql(Sigla_Segmento_Condutor, False) & "' AND `id_condutor_geometria` = " & id_bitola_fase_id_falcon, 0, False)
                                    ' Phase and wire counts come from the phase connection, not
                                    ' from Size_Correto.
                                    QT_FASES_BT = Get_Qt_Fases(id_fase_conexao)
                                    QT_FIOS_BT = Get_Qt_Fios(id_fase_conexao)
                                    ' qt_fios keeps the wire count for the id_tipo_fases_polos
                                    ' column of the main insert.
                                    qt_fios = QT_FIOS_BT

                                    '   Criar segmento condutor caso o registro não exista
                                    If id_segmento_condutor = 0 Then
                                        sql_AdoDados_Oracle = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Condutor
                                        sql_AdoDados_Oracle += "(`sigla`, `descricao`, `id_tipo_condutor`, `id_condutor_geometria`, `id_condutor_formacao`, `id_condutor_material_fase_1`, `id_condutor_material_fase_2`, `id_condutor_material_fase_3`, `id_condutor_material_neutro`, `id_condutor_isolacao_fase_1`, `id_condutor_isolacao_fase_2`, `id_condutor_isolacao_fase_3`, `id_condutor_isolacao_neutro`, `id_condutor_bitola_fase_1`, `id_condutor_bitola_fase_2`, `id_condutor_bitola_fase_3`, `id_condutor_bitola_neutro`, `qt_fases`, `qt_fios`, `id_antigo`,`id_antigo_sigla`, `dt_cadastro`, `padrao`, `ativo`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES "

                                        sql_AdoDados_Oracle += "('" & Set_String_MySql(Sigla_Segmento_Condutor, False) & "',''," 'sigla, descricao,
                                        sql_AdoDados_Oracle += quantidade_fases & "," 'id_tipo_condutor,
                                        sql_AdoDados_Oracle += id_bitola_fase_id_falcon & "," 'id_condutor_geometria,
                                        sql_AdoDados_Oracle += id_condutor_formacao & "," ' id_condutor_formacao
                                        sql_AdoDados_Oracle += id_condutor_material_fase_1 & "," 'id_condutor_material_fase_1, 
                                        sql_AdoDados_Oracle += id_condutor_material_fase_2 & "," 'id_condutor_material_fase_2, 
                                        sql_AdoDados_Oracle += id_condutor_material_fase_3 & "," 'id_condutor_material_fase_3, 
                                        sql_AdoDados_Oracle += id_condutor_material_neutro & "," 'id_condutor_material_neutro, 
                                        sql_AdoDados_Oracle += id_condutor_isolacao_fase_1 & "," 'id_condutor_isolacao_fase_1, 
                                        sql_AdoDados_Oracle += id_condutor_isolacao_fase_2 & "," 'id_condutor_isolacao_fase_2, 
                                        sql_AdoDados_Oracle += id_condutor_isolacao_fase_3 & "," 'id_condutor_isolacao_fase_3, 
                                        sql_AdoDados_Oracle += id_condutor_isolacao_neutro & "," 'id_condutor_isolacao_neutro, 
                                        sql_AdoDados_Oracle += id_condutor_bitola_fase_1 & "," 'id_condutor_bitola_fase_1, 
                                        sql_AdoDados_Oracle += id_condutor_bitola_fase_2 & "," 'id_condutor_bitola_fase_2, 
                                        sql_AdoDados_Oracle += id_condutor_bitola_fase_3 & "," 'id_condutor_bitola_fase_3, 
                                        sql_AdoDados_Oracle += id_condutor_bitola_neutro & "," 'id_condutor_bitola_neutro,
                                        sql_AdoDados_Oracle += QT_FASES_BT & "," 'qt_fases, 
                                        sql_AdoDados_Oracle += QT_FIOS_BT & "," 'qt_fios, 
                                        sql_AdoDados_Oracle += 0 & ",'" 'id_antigo, 
                                        sql_AdoDados_Oracle += Set_String_MySql(Sigla_Segmento_Condutor, False) & "'," 'id_antigo_sigla, 
                                        sql_AdoDados_Oracle += " CURRENT_TIMESTAMP(), 0, 1" 'dt_cadastro, padrao, ativo
                                        ' Appended after ativo, it supplies the values for the
                                        ' three user columns at the end of the column list, before
                                        ' the statement is closed.
                                        sql_AdoDados_Oracle += Set_User_Table_Name(User_Table_Insert, "") & ");"

                                        Adodb_Connection.Execute(sql_AdoDados_Oracle, Type.Missing)

                                        ' The new id is read right after the insert, which keeps
                                        ' it paired with that statement.
                                        id_segmento_condutor = Get_Last_Insert_ID(CO_Table_Segmento_Condutor, "")
                                    End If


                                    ' Any non-positive id is written as NULL rather than 0. The
                                    ' id_tipo_fases_polos column receives qt_fios, and the length
                                    ' is formatted through Set_Double_MySql.
                                    sql_AdoDados_Oracle = "INSERT INTO " & CO_Table_Ramal_Ligacao
                                    sql_AdoDados_Oracle += "(`id_segmento_condutor`, `id_tipo_fase_conexao`, `id_tipo_fases_polos`, `id_tipo_instalacao`, `id_situacao_ramal_ligacao`, `vl_comprimento`, `qt_fases`, `qt_fios`, `dt_instalacao`, `dt_cadastro`, `padrao`, `ativo`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES ("
                                    sql_AdoDados_Oracle += IIf(id_segmento_condutor > 0, id_segmento_condutor, "NULL") & "," 'id_segmento_condutor, 
                                    sql_AdoDados_Oracle += IIf(id_fase_conexao > 0, id_fase_conexao, "NULL") & "," 'id_tipo_fase_conexao,
                                    sql_AdoDados_Oracle += IIf(qt_fios > 0, qt_fios, "NULL") & "," 'id_tipo_fases_polos,
                                    sql_AdoDados_Oracle += IIf(id_tipo_instalacao > 0, id_tipo_instalacao, "NULL") & "," 'id_tipo_instalacao,
                                    sql_AdoDados_Oracle += IIf(id_situacao_ramal_ligacao > 0, id_situacao_ramal_ligacao, "NULL") & "," 'id_situacao_ramal_ligacao,
                                    sql_AdoDados_Oracle += Set_Double_MySql(dist_ramal_lig) & "," 'vl_comprimento,
                                    sql_AdoDados_Oracle += QT_FASES_BT & "," 'qt_fases
                                    sql_AdoDados_Oracle += QT_FIOS_BT & "," 'qt_fios,
                                    ' A missing install date is Date.MinValue. In that case
                                    ' dt_instalacao is NULL and dt_cadastro is the current time,
                                    ' while a known date fills both columns.
                                    If data_inst_ramal <> Date.MinValue Then
                                        sql_AdoDados_Oracle += "'" & Set_Date_MySql(data_inst_ramal, True) & "'," 'dt_instalacao
                                        sql_AdoDados_Oracle += "'" & Set_Date_MySql(data_inst_ramal, True) & "'," 'dt_cadastro
                                    Else
                                        sql_AdoDados_Oracle += "NULL," 'dt_instalacao
                                        sql_AdoDados_Oracle += "CURRENT_TIMESTAMP()," 'dt_cadastro
                                    End If
                                    sql_AdoDados_Oracle += "0,1" 'padrao, ativo
                                    sql_AdoDados_Oracle += Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    Adodb_Connection.Execute(sql_AdoDados_Oracle, Type.Missing)

                                    ' This id links the _dlo, _pat and unit-mapping rows, so it is
                                    ' read before any of those inserts.
                                    id_ramal_ligacao = Get_Last_Insert_ID(CO_Table_Ramal_Ligacao, "")

                                    ' The _dlo row uses the service-branch id as its own id, one
                                    ' per record. It carries the location: point, position,
                                    ' network hierarchy, owner, and the point's region in
                                    ' id_regiao.
                                    sql_AdoDados_Oracle = "INSERT INTO " & CO_Table_Ramal_Ligacao & "_dlo"
                                    sql_AdoDados_Oracle += "(`id`, `id_ponto_notavel_1`, `posicao_1`, `id_distribuidora`, `id_conjunto_eletrico`, `id_subestacao`, `id_alimentador`, `id_un_transformador`, `id_proprietario`, `id_regiao`) VALUES ("
                                    sql_AdoDados_Oracle += IIf(id_ramal_ligacao > 0, id_ramal_ligacao, "NULL") & "," 'id, 
                                    sql_AdoDados_Oracle += IIf(id_ponto_notavel_1 > 0, id_ponto_notavel_1, "NULL") & "," 'id_ponto_notavel_1, 
                                    sql_AdoDados_Oracle += Set_Double_MySql(posicao) & "," 'posicao_1, 
                                    ' idbl_id_distribuidora comes from module state and is the
                                    ' same for every record in the run.
                                    sql_AdoDados_Oracle += IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & "," 'id_distribuidora,
                                    sql_AdoDados_Oracle += IIf(Id_Conjunto_Eletrico > 0, Id_Conjunto_Eletrico, "NULL") & "," 'id_conjunto_eletrico,
                                    sql_AdoDados_Oracle += IIf(Id_Subestacao > 0, Id_Subestacao, "NULL") & "," 'id_subestacao,
                                    sql_AdoDados_Oracle += IIf(Id_Alimentador > 0, Id_Alimentador, "NULL") & "," 'id_alimentador, 
                                    sql_AdoDados_Oracle += IIf(id_un_Transformador > 0, id_un_Transformador, "NULL") & "," 'id_un_transformador,
                                    sql_AdoDados_Oracle += IIf(id_proprietario_falcon > 0, id_proprietario_falcon, "NULL") & "," 'id_proprietario, 
                                    sql_AdoDados_Oracle += IIf(id_ponto_notavel_inicio_lt > 0, id_ponto_notavel_inicio_lt, "NULL") & ");" ' id_regiao, 

                                    Adodb_Connection.Execute(sql_AdoDados_Oracle, Type.Missing)

                                    '   ======================================================================================================
                                    '   INSERIR REGISTRO NA TABELA DE PARÂMETROS DE IMPORTAÇÃO
                                    '   ======================================================================================================
                                    sql_AdoDados_Oracle = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Ramal_Ligacao & "_pat " & _
                                    "( `id`, `odi`, `ti`, `ds_ti`, `cm_fase`, `ds_cm_fase`, `tuc_fase`, `ds_tuc_fase`, `a1_fase`, `ds_a1_fase`, `a2_fase`, `ds_a2_fase`, `a3_fase`, `ds_a3_fase`, `a4_fase`, `ds_a4_fase`, `a5_fase`, `ds_a5_fase`, `a6_fase`, `ds_a6_fase`, `cm_neutro`, `ds_cm_neutro`, `tuc_neutro`, `ds_tuc_neutro`, `a1_neutro`, `ds_a1_neutro`, `a2_neutro`, `ds_a2_neutro`, `a3_neutro`, `ds_a3_neutro`, `a4_neutro`, `ds_a4_neutro`, `a5_neutro`, `ds_a5_neutro`, `a6_neutro`, `ds_a6_neutro`, `uar`, `ds_uar`, `sc`, `ds_sc`, `dt_imobilizacao`, `dt_desativacao`) VALUES "

                                    sql_AdoDados_Oracle += "(" & id_ramal_ligacao & ",'7001','00',NULL,'999',NULL,'000',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'999',NULL,'000',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'',NULL,'',NULL,'1900-01-01','1900-01-01');"
                                    Adodb_Connection.Execute(sql_AdoDados_Oracle, Type.Missing)


                                    ' Re-selects the units of the current group by matching every
                                    ' column of the DISTINCT list, ordered by SEQUENCIAL. Reusing
                                    ' sql_AdoDados_Oracle discards the outer query text, which
                                    ' does not affect the outer recordset that is already open.
                                    sql_AdoDados_Oracle = "SELECT DISTINCT"
                                    sql_AdoDados_Oracle += "  IDUC"
                                    sql_AdoDados_Oracle += ", SEQUENCIAL"
                                    sql_AdoDados_Oracle += "  FROM UC_MIG "
                                    sql_AdoDados_Oracle += " WHERE IDITRANSFOR = " & iditransfor
                                    sql_AdoDados_Oracle += "   AND IDREGIAO = " & idregiao
                                    sql_AdoDados_Oracle += "   AND IDPONTOSC = " & idpontosc
                                    ' These clauses read .Fields of the current outer row, because
                                    ' the inner With has not started yet. Condicao_Campo_Oracle
                                    ' turns NULL into IS NULL, and its flag marks text columns
                                    ' that need quotes.
                                    sql_AdoDados_Oracle += Condicao_Campo_Oracle("POSICAO", .Fields("POSICAO").Value, False)
                                    ' The date is compared through TO_CHAR with the same format
                                    ' the outer query used, so only the day part is matched.
                                    If data_inst_ramal = Date.MinValue Then
                                        sql_AdoDados_Oracle += "   AND DATA_INST_RAMAL IS NULL"
                                    Else
                                        sql_AdoDados_Oracle += "   AND TO_CHAR(DATA_INST_RAMAL,'YYYY-MM-DD') = '" & Set_Date_MySql(data_inst_ramal, False) & "'"
                                    End If
                                    sql_AdoDados_Oracle += Condicao_Campo_Oracle("FASE_RAMAL", .Fields("FASE_RAMAL").Value, True)
                                    sql_AdoDados_Oracle += Condicao_Campo_Oracle("IDDISPOSICAO", .Fields("IDDISPOSICAO").Value, True)
                                    sql_AdoDados_Oracle += Condicao_Campo_Oracle("IDFORMACAOCABO", .Fields("IDFORMACAOCABO").Value, True)
                                    sql_AdoDados_Oracle += Condicao_Campo_Oracle("IDISOLACAO", .Fields("IDISOLACAO").Value, False)
                                    sql_AdoDados_Oracle += Condicao_Campo_Oracle("IDISOLACAO_NEUTRO", .Fields("IDISOLACAO_NEUTRO").Value, False)
                                    sql_AdoDados_Oracle += Condicao_Campo_Oracle("IDBITOLACABO", .Fields("IDBITOLACABO").Value, True)
                                    sql_AdoDados_Oracle += Condicao_Campo_Oracle("IDBITOLACABO_NEUTRO", .Fields("IDBITOLACABO_NEUTRO").Value, True)
                                    sql_AdoDados_Oracle += Condicao_Campo_Oracle("IDMATERIALCABO", .Fields("IDMATERIALCABO").Value, True)
                                    sql_AdoDados_Oracle += Condicao_Campo_Oracle("IDMATERIALCABO_NEUTRO", .Fields("IDMATERIALCABO_NEUTRO").Value, True)
                                    sql_AdoDados_Oracle += Condicao_Campo_Oracle("IDPROPRIETARIO", .Fields("IDPROPRIETARIO").Value, True)
                                    sql_AdoDados_Oracle += Condicao_Campo_Oracle("QTDE_UC", .Fields("QTDE_UC").Value, False)
                                    ' No NULL case is needed because the outer WHERE returns only
                                    ' positive lengths.
                                    sql_AdoDados_Oracle += "   AND DIST_RAMAL_LIG = " & Set_Double_MySql(dist_ramal_lig)
                                    sql_AdoDados_Oracle += " ORDER BY SEQUENCIAL ASC"

                                    ' A failed sub-query skips the unit links for this group
                                    ' without stopping the import.
                                    If Query_Consult_Oracle(sql_AdoDados_Oracle, Dr_Sub_Consult_Oracle, False, True) Then
                                        With Dr_Sub_Consult_Oracle

                                            If .State = ADODB.ObjectStateEnum.adStateOpen Then
                                                If .RecordCount > 0 Then
                                                    Do While .EOF = False
                                                        ' A NULL IDUC is stored as 0. Each unit id is stored
                                                        ' as text in id_useall with the service-branch id in
                                                        ' id_falcon, so several units of one group give
                                                        ' several rows with the same id_falcon.
                                                        Id_Uc = IIf(IsDBNull(.Fields("IDUC").Value), 0, .Fields("IDUC").Value)

                                                        sql_AdoDados_Oracle = "INSERT INTO `conversao_nss`.`cv_ramal_ligacao_u` " & _
                                                        "(`id_falcon`, `id_useall`) VALUES(" & _
                                                        id_ramal_ligacao & ",'" & _
                                                        Id_Uc & "')"

                                                        Adodb_Connection.Execute(sql_AdoDados_Oracle, Type.Missing)

                                                        .MoveNext()
                                                    Loop
                                                End If

                                                ' Closing here lets the same recordset object be
                                                ' opened again for the next group.
                                                .Close()
                                            End If
                                        End With
                                    End If


                                    ' The outer row is advanced only after the sub-query has been
                                    ' built from its fields.
                                    .MoveNext()
                                    ' Adds one step per group, matching the total given when the
                                    ' bar was set up.
                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop

                                ' Reached only when at least one group was read.
                                Call Seta_Avisos(txt_avisos, "[OK] Importação do ramal de ligação finaliza.")

                                retorno_Rotina = True
                            End If

                            .Close()
                        End If
                    End With

                Else
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    retorno_Rotina = False
                End If
            Else
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                retorno_Rotina = False
            End If

            ' The Finally block still runs before this value is returned.
            Return retorno_Rotina

        Catch ex As Exception
            ' Reports the latest error from the Oracle connection first, then from
            ' Adodb_Connection, otherwise the exception message. Each message carries the SQL text
            ' built last, which is the statement that was running or the one built just before.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql_AdoDados_Oracle)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql_AdoDados_Oracle)
            Else
                Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message() & vbNewLine & "SQL: " & sql_AdoDados_Oracle)
            End If

            Return False

        Finally
            ' Finally runs on every return path, including the early False returns, so the Oracle
            ' connection is closed after each call.
            Dr_Sub_Consult_Oracle = Nothing
            Dr_Consult_Oracle = Nothing

            Call Disconnect_Oracle()

        End Try

    End Function

    ''' <summary>
    ''' Builds one AND clause for the unit query: NULL gives IS NULL, text values are quoted with
    ''' apostrophes doubled, and other values pass through CDbl and Set_Double_MySql. For example,
    ''' ("FASE_RAMAL", "ABN", True) gives "   AND FASE_RAMAL = 'ABN'". IS NULL is needed because a
    ''' comparison with = NULL never matches in SQL.
    ''' </summary>
    Private Function Condicao_Campo_Oracle(ByVal campo As String, ByVal valor As Object, ByVal texto As Boolean) As String
        If IsDBNull(valor) Then Return "   AND " & campo & " IS NULL"
        If texto Then Return "   AND " & campo & " = '" & CStr(valor).Replace("'", "''") & "'"
        Return "   AND " & campo & " = " & Set_Double_MySql(CDbl(valor))
    End Function




End Module
