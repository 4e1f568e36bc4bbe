' Reads every distinct conductor type used by the primary and secondary networks from the Oracle
' source. For each one it maps the geometry, formation, material, insulation and gauge codes to
' Falcon ids through the conversion tables. It then creates a matching segment-conductor record in
' the MySQL Falcon database when none with the same generated sigla and geometry exists. Each
' source row follows one path: read and null-default the fields, normalise phases and neutral,
' rewrite the formation code, look up Falcon ids, build the sigla, find or insert the segment,
' then record the source key in a conversion table rebuilt on each run. MySQL writes in the loop
' share one transaction, committed after the last row and rolled back on any exception, and the
' Oracle connection is closed on every exit.
Imports Falcon_Sup.Mod_Hand



Partial Public Module ModImportacao

#Region "Função :: Importaçao segmento condutor"

    ''' <summary>
    ''' Função: Importaçao segmento condutor
    ''' </summary>
    Public Function Importa_Segmento_Condutor(ByRef txt_avisos As TextBox, _
                                              ByRef Barra_Progresso As ToolStripProgressBar, _
                                              ByRef Percentural As ToolStripStatusLabel, _
                                              ByRef Informativo As ToolStripStatusLabel) As Boolean
        ' Value returned to the caller: copied from v_Status when the Try block completes, or set
        ' to False by the Catch block.
        Dim oR_Status As Boolean
        ' Working status for the normal path; starts True and is set to False on connection, query
        ' or empty-result branches.
        Dim v_Status As Boolean = True

        '...variaveis oracle
        Dim vVL_FASES As String = ""
        ' Source conductor type id; written as id_antigo and prefixed to the trimmed phases text
        ' to form the conversion key, e.g. 12 and "ABCN" give "12ABCN", so one type with different
        ' phases gets separate keys.
        Dim vID_TIPOCONDUTOR As Double = 0
        '
        Dim Vid_antigo_geometria As String = ""
        ' Legacy formation code; may be rewritten below (D or T to Q, D to T) before the Falcon
        ' formation lookup.
        Dim Vid_antigo_formacao As String = ""
        ' Keeps the formation code exactly as read, before any rewrite, for the gauge-specific
        ' formation lookup.
        Dim Vid_antigo_formacao_select_qt_fios As String = ""
        '
        Dim vID_ISOLACAO_FASE As Double = 0
        Dim vID_ISOLACAO_NEUTRO As Double = 0
        ' Gauge and cable-material codes stay as text: they are passed as keys to the conversion
        ' lookups and quoted into the gauge-specific queries, and an empty string marks a missing
        ' value.
        Dim vID_BITOLA_FASE As String = ""
        Dim vID_BITOLA_NEUTRO As String = ""
        Dim vID_MATERIALCABO_FASE As String = ""
        Dim vID_MATERIALCABO_NEUTRO As String = ""
        ' Source material ids, later mapped to warehouse material ids by
        ' Get_Conversao_Material_Almox.
        Dim vID_MATERIAL_FASE As Double = 0
        Dim vID_MATERIAL_NEUTRO As Double = 0
        '
        Dim vID_SEGMENTO As Double = 0
        Dim vVL_R0 As Double = 0
        Dim vVL_X0 As Double = 0
        Dim vVL_R1 As Double = 0
        Dim vVL_X1 As Double = 0
        Dim vVL_RN As Double = 0
        Dim vVL_XN As Double = 0
        '
        Dim vVL_FORMACAOCABO As Integer = 0
        '
        Dim vVL_CORRENTE_MAXIMA As Double = 0
        Dim vVL_CORRENTE_NOMINAL As Double = 0
        '
        Dim vVL_FATOR_CONVERSAO_FASE As Double = 0
        Dim vVL_FATOR_CONVERSAO_NEUTRO As Double = 0
        '
        Dim vVL_TRACAO_PROJETO_FASE As Double = 0
        Dim vVL_TRACAO_PROJETO_NEUTRO As Double = 0
        '
        Dim vSloga_Importar As String = ""
        '
        Dim vVL_QT_FASES As Integer = 0
        Dim vVL_QT_FIOS As Integer = 0
        Dim vVL_QT_FIOS_NEUTRO As Integer = 0
        '
        Dim vCO_Neutro As Boolean = False
        '
        Dim vID_FALCON As Double = 0
        ' Falcon segment id: 0 until it is found by sigla and geometry or returned by the insert;
        ' it is then used for the _pat row and the conversion row.
        Dim vID_FALCON_TIPO_CONDUTOR As Double = 0
        ' Fixed voltage-class id written into every new segment.
        Dim vID_FALCON_CLASSE_TENSAO As Double = 5
        Dim vID_FALCON_GEOMETRIA As Double = 0
        Dim vID_FALCON_GEOMETRIA_BITOLA As Double = 0
        Dim vID_FALCON_FORMACAO As Double = 0
        Dim vID_FALCON_FORMACAO_QT_FIOS As Double = 0
        Dim vID_FALCON_FORMACAO_BITOLA As Double = 0

        Dim vID_FALCON_MATERIAL_FASE As Double = 0
        ' Second and third phase slots: filled from the first phase's ids when the phase count
        ' reaches them, otherwise set to 1.
        Dim vID_FALCON_MATERIAL_FASE_2 As Double = 0
        Dim vID_FALCON_MATERIAL_FASE_3 As Double = 0
        Dim vID_FALCON_MATERIAL_NEUTRO As Double = 0

        Dim vID_FALCON_ISOLACAO_FASE As Double = 0
        Dim vID_FALCON_ISOLACAO_FASE_2 As Double = 0
        Dim vID_FALCON_ISOLACAO_FASE_3 As Double = 0
        Dim vID_FALCON_ISOLACAO_NEUTRO As Double = 0

        Dim vID_FALCON_BITOLA_FASE As Double = 0
        Dim vID_FALCON_BITOLA_FASE_2 As Double = 0
        Dim vID_FALCON_BITOLA_FASE_3 As Double = 0
        Dim vID_FALCON_BITOLA_NEUTRO As Double = 0

        ' Warehouse material ids; a value of zero or below is written as SQL NULL in the insert.
        Dim vID_ALMOX_FASE As Double = 0
        Dim vID_ALMOX_NEUTRO As Double = 0

        ' Holds the last SQL text built in this function; the Catch block appends whatever it last
        ' held to the error message.
        Dim v_txt_sql As String = ""

        ' Oracle result set for the union query; the reference is released in the Finally block on
        ' every path.
        Dim oR_rst_Oracle As New ADODB.Recordset

        Try

            '...prepara for iniciar
            Seta_Avisos(txt_avisos, "Importando segmento condutor")

            '...garante se a tabela temp foi criada
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("DROP TABLE IF EXISTS `conversao_nss`.`cv_segmento_condutor_u`")
            ' The conversion table is dropped and recreated before each import, so it only holds
            ' keys written by this run. Both statements run before START TRANSACTION and are not
            ' part of the transaction that the Catch block rolls back.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("CREATE TABLE IF NOT EXISTS `conversao_nss`.`cv_segmento_condutor_u` (" & _
                                              "`id` int(11) NOT NULL AUTO_INCREMENT, " & _
                                              "`id_falcon` bigint(1) NOT NULL DEFAULT '0', " & _
                                              "`id_useall` varchar(50) NOT NULL DEFAULT '', " & _
                                              "PRIMARY KEY (`id`), " & _
                                              "KEY `idx_id_falcon` (`id_falcon`), " & _
                                              "KEY `idx_id_useall` (`id_useall`) " & _
                                              ") ENGINE=InnoDB DEFAULT CHARSET=latin1 ROW_FORMAT=COMPACT;")


            '...capturando os dados da condutor
            v_txt_sql = "SELECT DISTINCT FASES, IDTIPOCONDUTOR, DISPOSICAO, IDFORMACAOCABO"
            ' The outer SELECT DISTINCT over the union yields one row per combination of phases
            ' text and conductor-type attributes, so one type id can appear several times with
            ' different phases.
            v_txt_sql &= ", IDISOLACAO_FASE, IDISOLACAO_NEUTRO, IDBITOLA_FASE, IDBITOLA_NEUTRO, IDMATERIALCABO_FASE, IDMATERIALCABO_NEUTRO, IDMATERIAL_FASE, IDMATERIAL_NEUTRO FROM ("
            '
            v_txt_sql &= "SELECT RP.FASES, TP.IDTIPOCONDUTOR, TP.DISPOSICAO, TP.IDFORMACAOCABO"
            v_txt_sql &= ", TP.IDISOLACAO_FASE, TP.IDISOLACAO_NEUTRO, TP.IDBITOLA_FASE, TP.IDBITOLA_NEUTRO, TP.IDMATERIALCABO_FASE, TP.IDMATERIALCABO_NEUTRO, TP.IDMATERIAL_FASE, TP.IDMATERIAL_NEUTRO"
            ' Primary network: conductor types actually referenced by primary segments, each
            ' paired with that segment's phases.
            v_txt_sql &= " FROM E2.TIPOCONDUTOR TP, E2.REDEPRIM RP WHERE RP.IDTIPOCONDUTOR = TP.IDTIPOCONDUTOR"
            '
            v_txt_sql &= " UNION "
            '
            v_txt_sql &= "SELECT RS.FASES, TP.IDTIPOCONDUTOR, TP.DISPOSICAO, TP.IDFORMACAOCABO"
            v_txt_sql &= ", TP.IDISOLACAO_FASE, TP.IDISOLACAO_NEUTRO, TP.IDBITOLA_FASE, TP.IDBITOLA_NEUTRO, TP.IDMATERIALCABO_FASE, TP.IDMATERIALCABO_NEUTRO, TP.IDMATERIAL_FASE, TP.IDMATERIAL_NEUTRO"
            ' Secondary network: same columns in the same order, so the UNION lines up column by
            ' column.
            v_txt_sql &= " FROM E2.TIPOCONDUTOR TP, E2.REDESEC RS WHERE RS.IDTIPOCONDUTOR = TP.IDTIPOCONDUTOR"
            '
            v_txt_sql &= ") ORDER BY IDFORMACAOCABO ASC, DISPOSICAO ASC, IDTIPOCONDUTOR ASC"

            ' Connects with the driver, TNS name and credentials held in Clas_Oracle; if this
            ' fails nothing is written to MySQL and the Finally block still disconnects.
            If Falcon_Sup.Clas_Oracle.Connect_Oracle(Falcon_Sup.Clas_Oracle.Oracle_Driver, Falcon_Sup.Clas_Oracle.Oracle_Tnsnames, Falcon_Sup.Clas_Oracle.Oracle_User_Name, Falcon_Sup.Clas_Oracle.Oracle_Password) Then

                ' Runs the union query into the recordset; a failed query skips all MySQL writes.
                If Falcon_Sup.Clas_Oracle.Query_Consult_Oracle(v_txt_sql, oR_rst_Oracle, False, True) Then

                    With oR_rst_Oracle

                        ' If the recordset is not open, the loop and every status change inside
                        ' are skipped and v_Status keeps its initial True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            ' Zero rows take the Else branch with a warning; no transaction is
                            ' started in that case.
                            If .RecordCount > 0 Then

                                '...barra de progresso
                                Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                '...star transaction
                                Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

                                '...varre condutores
                                Do While Not .EOF

                                    '...atualiza variaveis
                                    vVL_FASES = IIf(IsDBNull(.Fields("FASES").Value) = True, "", .Fields("FASES").Value)
                                    ' Each field is read with a null default: text columns fall
                                    ' back to an empty string and numeric ones to 0, so later
                                    ' checks test for "" and 0 instead of DBNull.
                                    vID_TIPOCONDUTOR = IIf(IsDBNull(.Fields("IDTIPOCONDUTOR").Value) = True, 0, .Fields("IDTIPOCONDUTOR").Value)
                                    '
                                    Vid_antigo_geometria = IIf(IsDBNull(.Fields("DISPOSICAO").Value) = True, "", .Fields("DISPOSICAO").Value)
                                    Vid_antigo_formacao = IIf(IsDBNull(.Fields("IDFORMACAOCABO").Value) = True, "", .Fields("IDFORMACAOCABO").Value)
                                    '
                                    vID_MATERIALCABO_FASE = IIf(IsDBNull(.Fields("IDMATERIALCABO_FASE").Value) = True, "", .Fields("IDMATERIALCABO_FASE").Value)
                                    vID_MATERIALCABO_NEUTRO = IIf(IsDBNull(.Fields("IDMATERIALCABO_NEUTRO").Value) = True, "", .Fields("IDMATERIALCABO_NEUTRO").Value)
                                    '
                                    vID_ISOLACAO_FASE = IIf(IsDBNull(.Fields("IDISOLACAO_FASE").Value) = True, 0, .Fields("IDISOLACAO_FASE").Value)
                                    vID_ISOLACAO_NEUTRO = IIf(IsDBNull(.Fields("IDISOLACAO_NEUTRO").Value) = True, 0, .Fields("IDISOLACAO_NEUTRO").Value)
                                    '
                                    vID_BITOLA_FASE = IIf(IsDBNull(.Fields("IDBITOLA_FASE").Value) = True, "", .Fields("IDBITOLA_FASE").Value)
                                    vID_BITOLA_NEUTRO = IIf(IsDBNull(.Fields("IDBITOLA_NEUTRO").Value) = True, "", .Fields("IDBITOLA_NEUTRO").Value)
                                    '
                                    vID_MATERIAL_FASE = IIf(IsDBNull(.Fields("IDMATERIAL_FASE").Value) = True, 0, .Fields("IDMATERIAL_FASE").Value)
                                    vID_MATERIAL_NEUTRO = IIf(IsDBNull(.Fields("IDMATERIAL_NEUTRO").Value) = True, 0, .Fields("IDMATERIAL_NEUTRO").Value)

                                    'preencher os atributos de formação do condutor

                                    Vid_antigo_formacao_select_qt_fios = Vid_antigo_formacao

                                    '...retorna a qt de fases sem o neutro
                                    vVL_FORMACAOCABO = vVL_FASES.Trim.ToUpper.Replace("N", "").Length

                                    ' The phase count above strips every N after trimming and
                                    ' upper-casing, so "abcn" becomes "ABC" and gives 3; this line
                                    ' flags whether a neutral was present. An empty FASES gives 0
                                    ' phases and no neutral.
                                    vCO_Neutro = vVL_FASES.Trim.ToUpper.Contains("N")

                                    ' With a neutral, a blank neutral gauge or material, or a zero
                                    ' neutral insulation, is taken from the phase value. Without
                                    ' one, the neutral fields are cleared, so the neutral lookups
                                    ' receive "" and 0.
                                    If vCO_Neutro = True Then

                                        '...ajuste paadrão
                                        If vID_BITOLA_NEUTRO.Trim = "" Then vID_BITOLA_NEUTRO = vID_BITOLA_FASE
                                        If vID_MATERIALCABO_NEUTRO.Trim = "" Then vID_MATERIALCABO_NEUTRO = vID_MATERIALCABO_FASE
                                        If vID_ISOLACAO_NEUTRO = 0 Then vID_ISOLACAO_NEUTRO = vID_ISOLACAO_FASE

                                    Else

                                        vID_BITOLA_NEUTRO = ""
                                        vID_MATERIALCABO_NEUTRO = ""
                                        vID_ISOLACAO_NEUTRO = 0

                                    End If

                                    '...ajuste condutors triples e quadruplos
                                    If Vid_antigo_formacao = "D" Then

                                        '...devido ao fato da nossas tabelas e haver somnete formação triples com nautro isolado
                                        If vVL_FORMACAOCABO = 3 And vCO_Neutro = True Then
                                            ' Example: FASES "ABCN" with formation D gives 3
                                            ' phases plus neutral, so the code becomes Q; "ABN"
                                            ' with D gives 2 plus neutral and becomes T.
                                            Vid_antigo_formacao = "Q"

                                        ElseIf vVL_FORMACAOCABO = 2 And vCO_Neutro = True Then

                                            Vid_antigo_formacao = "T"

                                        End If

                                    ElseIf Vid_antigo_formacao = "T" Then

                                        '...devido ao fato da nossas tabelas e haver somnete formação triples com nautro isolado
                                        If vVL_FORMACAOCABO = 3 And vCO_Neutro = True Then
                                            ' T with three phases and a neutral also moves to Q. T
                                            ' with two phases and no neutral keeps T, but the
                                            ' count is raised to 3, so qt_fases becomes 3 and all
                                            ' three phase slots are filled.
                                            Vid_antigo_formacao = "Q"

                                        ElseIf vVL_FORMACAOCABO = 2 And vCO_Neutro = False Then

                                            '...força o quantitativo abaixo
                                            vVL_FORMACAOCABO = 3

                                        End If

                                    ElseIf Vid_antigo_formacao = "Q" Then

                                        '...força o quantitativo abaixo
                                        vVL_FORMACAOCABO = 3
                                        ' Q always means three phases plus neutral from here on,
                                        ' whatever FASES said. If FASES had no N, the neutral
                                        ' fields were cleared above, so the next lines refill them
                                        ' from the phase values.
                                        vCO_Neutro = True

                                        If vID_BITOLA_NEUTRO.Trim = "" Then vID_BITOLA_NEUTRO = vID_BITOLA_FASE
                                        If vID_MATERIALCABO_NEUTRO.Trim = "" Then vID_MATERIALCABO_NEUTRO = vID_MATERIALCABO_FASE
                                        If vID_ISOLACAO_NEUTRO = 0 Then vID_ISOLACAO_NEUTRO = vID_ISOLACAO_FASE

                                    End If

                                    'Preenchendo tabela e amarrar com os vlores da conversao

                                    '...tipo de condutor padrao
                                    vID_FALCON_TIPO_CONDUTOR = 1

                                    '...obter id_falcon dos atributos de conversao

                                    '...ID FALCON GEOMETRIA
                                    vID_FALCON_GEOMETRIA = ModConversao.Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Condutor_Geometria, Vid_antigo_geometria, 1)

                                    'ID FALCON FORMAÇÃO
                                    vID_FALCON_FORMACAO = ModConversao.Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Condutor_Formacao, Vid_antigo_formacao, 1)

                                    '...basea-se de id material estranho ao sistema de almox
                                    vID_FALCON_MATERIAL_FASE = ModConversao.Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Condutor_Material, vID_MATERIALCABO_FASE, 1)
                                    ' The neutral lookup runs even when there is no neutral, using
                                    ' the empty code set above; its result feeds the sigla and the
                                    ' neutral columns.
                                    vID_FALCON_MATERIAL_NEUTRO = ModConversao.Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Condutor_Material, vID_MATERIALCABO_NEUTRO, 1)

                                    '...basea-se de id isolação entre o idalcon e o sistema antigo
                                    vID_FALCON_ISOLACAO_FASE = ModConversao.Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Condutor_Isolacao, vID_ISOLACAO_FASE, 1)
                                    ' Insulation ids are numeric source values passed as they are;
                                    ' a cleared neutral passes 0.
                                    vID_FALCON_ISOLACAO_NEUTRO = ModConversao.Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Condutor_Isolacao, vID_ISOLACAO_NEUTRO, 1)

                                    '...basea-se de id materai almonx
                                    vID_FALCON_BITOLA_FASE = ModConversao.Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Condutor_Bitola & "_fase", vID_BITOLA_FASE, 1)
                                    ' Phase and neutral gauges use separate conversion tables,
                                    ' named by suffixing the gauge table name with _fase and
                                    ' _neutro.
                                    vID_FALCON_BITOLA_NEUTRO = ModConversao.Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Condutor_Bitola & "_neutro", vID_BITOLA_NEUTRO, 1)

                                    'almox

                                    '...converte os valores
                                    vID_ALMOX_FASE = ModConversao.Get_Conversao_Material_Almox(vID_MATERIAL_FASE)
                                    ' Source material ids are mapped to warehouse ids; these feed
                                    ' only the id_material_almox columns of a new segment.
                                    vID_ALMOX_NEUTRO = ModConversao.Get_Conversao_Material_Almox(vID_MATERIAL_NEUTRO)

                                    '...geometria especifica pela bitola
                                    vID_FALCON_GEOMETRIA_BITOLA = Falcon_Sup.Mod_Hand.Get_Value_Field_Table("id_value", "cv_condutor_geomeria_bitola_u", "`id_falcon` = " & vID_FALCON_GEOMETRIA & " AND `id_useall_bitola` = '" & Falcon_Sup.Clas_Main.Set_String_MySql(IIf(vID_FALCON_BITOLA_FASE > 0, vID_BITOLA_FASE, vID_BITOLA_NEUTRO), False) & "'", 0, "conversao_nss", False, False)
                                    ' The gauge-specific table can override the geometry. It is
                                    ' searched by the Falcon geometry id and a source gauge code:
                                    ' the phase gauge when its Falcon id is above 0, otherwise the
                                    ' neutral gauge. Any result above 0 replaces the geometry,
                                    ' which also changes which existing segment the lookup below
                                    ' can match.
                                    If vID_FALCON_GEOMETRIA_BITOLA > 0 Then
                                        If Not vID_FALCON_GEOMETRIA_BITOLA = vID_FALCON_GEOMETRIA Then vID_FALCON_GEOMETRIA = vID_FALCON_GEOMETRIA_BITOLA
                                    End If

                                    '...formação especifica pela bitola
                                    vID_FALCON_FORMACAO_QT_FIOS = ModConversao.Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Condutor_Formacao, Vid_antigo_formacao_select_qt_fios, 1)
                                    vID_FALCON_FORMACAO_BITOLA = Falcon_Sup.Mod_Hand.Get_Value_Field_Table("id_value", "cv_condutor_formacao_bitola_u", "`id_falcon` = " & vID_FALCON_FORMACAO_QT_FIOS & " AND `id_useall_bitola` = '" & Falcon_Sup.Clas_Main.Set_String_MySql(IIf(vID_FALCON_BITOLA_FASE > 0, vID_BITOLA_FASE, vID_BITOLA_NEUTRO), False) & "'", 0, "conversao_nss", False, False)
                                    ' A found id above 0 replaces the formation derived from the
                                    ' rewritten code; otherwise that formation stands.
                                    If vID_FALCON_FORMACAO_BITOLA > 0 Then
                                        If Not vID_FALCON_FORMACAO_BITOLA = vID_FALCON_FORMACAO Then vID_FALCON_FORMACAO = vID_FALCON_FORMACAO_BITOLA
                                    End If

                                    'controle pelo quantitativo de fases da condutor
                                    If vVL_FORMACAOCABO > 1 Then
                                        ' Phase count 1 sets slots 2 and 3 to 1; a count of 2
                                        ' copies phase 1 into slot 2 and sets slot 3 to 1; 3 or
                                        ' more copies phase 1 into both slots.
                                        vID_FALCON_MATERIAL_FASE_2 = vID_FALCON_MATERIAL_FASE
                                        vID_FALCON_ISOLACAO_FASE_2 = vID_FALCON_ISOLACAO_FASE
                                        vID_FALCON_BITOLA_FASE_2 = vID_FALCON_BITOLA_FASE
                                    Else
                                        vID_FALCON_MATERIAL_FASE_2 = 1
                                        vID_FALCON_ISOLACAO_FASE_2 = 1
                                        vID_FALCON_BITOLA_FASE_2 = 1
                                    End If

                                    If vVL_FORMACAOCABO > 2 Then
                                        vID_FALCON_MATERIAL_FASE_3 = vID_FALCON_MATERIAL_FASE
                                        vID_FALCON_ISOLACAO_FASE_3 = vID_FALCON_ISOLACAO_FASE
                                        vID_FALCON_BITOLA_FASE_3 = vID_FALCON_BITOLA_FASE
                                    Else
                                        vID_FALCON_MATERIAL_FASE_3 = 1
                                        vID_FALCON_ISOLACAO_FASE_3 = 1
                                        vID_FALCON_BITOLA_FASE_3 = 1
                                    End If

                                    '...gera a sigla
                                    vSloga_Importar = Get_Sigla_Segmento_Condutor(vID_FALCON_FORMACAO, vID_FALCON_BITOLA_FASE, _
                                                                           vID_FALCON_BITOLA_NEUTRO, vID_FALCON_MATERIAL_FASE, _
                                                                           vID_FALCON_MATERIAL_NEUTRO, vVL_FORMACAOCABO)

                                    '...verifica se a condutor ja existe no falcon, caso nao esteja cadastrada, entâoi cria
                                    vID_FALCON = Falcon_Sup.Clas_Main.GetValorCampoTabela("id", Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Segmento_Condutor, "id_antigo_sigla='" & Falcon_Sup.Clas_Main.Set_String_MySql(vSloga_Importar, False) & "' AND `id_condutor_geometria` = " & vID_FALCON_GEOMETRIA, 0, False)
                                    ' An existing segment is matched by the generated sigla and
                                    ' the geometry. The same sigla under another geometry
                                    ' therefore inserts a new segment. The _pat row goes with a
                                    ' new segment; the conversion row is written whether the id was found or just
                                    ' created.
                                    If vID_FALCON = 0 Then

                                        ' The column list and the VALUES below must stay in the
                                        ' same order; each value is appended in that order with a
                                        ' trailing comma, except the last.
                                        v_txt_sql = "INSERT INTO " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Segmento_Condutor
                                        v_txt_sql &= "(`sigla`, `descricao`, `id_tipo_condutor`, `id_tipo_classe_tensao`, "
                                        v_txt_sql &= "`id_condutor_geometria`, `id_condutor_formacao`, "
                                        v_txt_sql &= "`id_condutor_material_fase_1`, `id_condutor_material_fase_2`, `id_condutor_material_fase_3`, `id_condutor_material_neutro`, "
                                        v_txt_sql &= "`id_condutor_isolacao_fase_1`, `id_condutor_isolacao_fase_2`, `id_condutor_isolacao_fase_3`, `id_condutor_isolacao_neutro`, "
                                        v_txt_sql &= "`id_condutor_bitola_fase_1`, `id_condutor_bitola_fase_2`, `id_condutor_bitola_fase_3`, `id_condutor_bitola_neutro`, "
                                        v_txt_sql &= "`vl_r0`, `vl_x0`, `vl_r1`, `vl_x1`, `vl_rn`, `vl_xn`, "
                                        v_txt_sql &= "`vl_fator_conversao_fase`, `vl_fator_conversao_neutro`, `vl_corrente_nominal`, `vl_corrente_maxima`, `vl_tracao_projeto_fase`, `vl_tracao_projeto_neutro`, "
                                        v_txt_sql &= "`id_material_almox_fase`, `id_material_almox_neutro`, "
                                        v_txt_sql &= "`qt_fases`, `qt_fios`, `neutro`"
                                        v_txt_sql &= ", `id_antigo`,`id_antigo_sigla`"
                                        v_txt_sql &= ", `dt_cadastro`, `padrao`, `ativo`) VALUES "
                                        '
                                        v_txt_sql &= "('" & Falcon_Sup.Clas_Main.Set_String_MySql(vSloga_Importar, False) & "',"
                                        ' Description is left empty.
                                        v_txt_sql &= "'',"

                                        v_txt_sql &= vID_FALCON_TIPO_CONDUTOR & ","
                                        v_txt_sql &= vID_FALCON_CLASSE_TENSAO & ","

                                        ' Geometry and formation here are the values after the
                                        ' gauge-specific overrides.
                                        v_txt_sql &= vID_FALCON_GEOMETRIA & ","

                                        v_txt_sql &= vID_FALCON_FORMACAO & ","

                                        'controle pelo quantitativo de fases da condutor
                                        v_txt_sql &= vID_FALCON_MATERIAL_FASE & ","
                                        v_txt_sql &= vID_FALCON_MATERIAL_FASE_2 & ","
                                        v_txt_sql &= vID_FALCON_MATERIAL_FASE_3 & ","

                                        v_txt_sql &= vID_FALCON_MATERIAL_NEUTRO & ","

                                        v_txt_sql &= vID_FALCON_ISOLACAO_FASE & ","
                                        v_txt_sql &= vID_FALCON_ISOLACAO_FASE_2 & ","
                                        v_txt_sql &= vID_FALCON_ISOLACAO_FASE_3 & ","

                                        v_txt_sql &= vID_FALCON_ISOLACAO_NEUTRO & ","

                                        v_txt_sql &= vID_FALCON_BITOLA_FASE & ","
                                        v_txt_sql &= vID_FALCON_BITOLA_FASE_2 & ","
                                        v_txt_sql &= vID_FALCON_BITOLA_FASE_3 & ","

                                        v_txt_sql &= vID_FALCON_BITOLA_NEUTRO & ","

                                        v_txt_sql &= Falcon_Sup.Clas_Main.Set_Double_MySql(vVL_R0) & ","
                                        v_txt_sql &= Falcon_Sup.Clas_Main.Set_Double_MySql(vVL_X0) & ","
                                        v_txt_sql &= Falcon_Sup.Clas_Main.Set_Double_MySql(vVL_R1) & ","
                                        v_txt_sql &= Falcon_Sup.Clas_Main.Set_Double_MySql(vVL_X1) & ","
                                        v_txt_sql &= Falcon_Sup.Clas_Main.Set_Double_MySql(vVL_RN) & ","
                                        v_txt_sql &= Falcon_Sup.Clas_Main.Set_Double_MySql(vVL_XN) & ","

                                        v_txt_sql &= Falcon_Sup.Clas_Main.Set_Double_MySql(vVL_FATOR_CONVERSAO_FASE) & ","
                                        v_txt_sql &= Falcon_Sup.Clas_Main.Set_Double_MySql(vVL_FATOR_CONVERSAO_NEUTRO) & ","

                                        v_txt_sql &= Falcon_Sup.Clas_Main.Set_Double_MySql(vVL_CORRENTE_NOMINAL) & ","
                                        v_txt_sql &= Falcon_Sup.Clas_Main.Set_Double_MySql(vVL_CORRENTE_MAXIMA) & ","

                                        v_txt_sql &= Falcon_Sup.Clas_Main.Set_Double_MySql(vVL_TRACAO_PROJETO_FASE) & ","
                                        v_txt_sql &= Falcon_Sup.Clas_Main.Set_Double_MySql(vVL_TRACAO_PROJETO_NEUTRO) & ","

                                        ' Warehouse ids above 0 are written as numbers and
                                        ' anything else as the text NULL; both IIf results are
                                        ' concatenated as text.
                                        v_txt_sql &= IIf(vID_ALMOX_FASE > 0, vID_ALMOX_FASE, "NULL") & ","
                                        v_txt_sql &= IIf(vID_ALMOX_NEUTRO > 0, vID_ALMOX_NEUTRO, "NULL") & ","

                                        'qt´s
                                        v_txt_sql &= vVL_FORMACAOCABO & "," & vVL_FORMACAOCABO + IIf(vCO_Neutro = True, 1, 0) & ","
                                        ' The neutro flag is 1 or 0 from the same neutral test
                                        ' that fed qt_fios.
                                        v_txt_sql &= IIf(vCO_Neutro = True, 1, 0) & ","
                                        '
                                        v_txt_sql &= vID_TIPOCONDUTOR & ","
                                        v_txt_sql &= "'" & Falcon_Sup.Clas_Main.Set_String_MySql(vSloga_Importar, False) & "'"
                                        ' Registration time comes from the MySQL server clock,
                                        ' with padrao 0 and ativo 1 for every imported segment.
                                        v_txt_sql &= ", CURRENT_TIMESTAMP(), 0, 1);"

                                        'executa instrução
                                        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(v_txt_sql)
                                        '...retorna id da estrutura
                                        vID_FALCON = Falcon_Sup.Mod_Hand.Get_Last_Insert_ID(Falcon_Dic.Clas_Objetos.CO_Table_Segmento_Condutor, "")


                                    '...criando na tabela patrimonial MySql
                                    v_txt_sql = "INSERT INTO " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Segmento_Condutor & "_pat ( `id`, `cm_fase`, `ds_cm_fase`, `tuc_fase`, `ds_tuc_fase`, `a1_fase`, `ds_a1_fase`, `a2_fase`, `ds_a2_fase`, `a3_fase`, `ds_a3_fase`, `a4_fase`, `ds_a4_fase`, `a5_fase`, `ds_a5_fase`, `a6_fase`, `ds_a6_fase`, `cm_neutro`, `ds_cm_neutro`, `tuc_neutro`, `ds_tuc_neutro`, `a1_neutro`, `ds_a1_neutro`, `a2_neutro`, `ds_a2_neutro`, `a3_neutro`, `ds_a3_neutro`, `a4_neutro`, `ds_a4_neutro`, `a5_neutro`, `ds_a5_neutro`, `a6_neutro`, `ds_a6_neutro`, `uar`, `ds_uar`) VALUES ("
                                    ' Every new segment gets the same fixed default codes in its
                                    ' _pat row, keyed by the segment id just retrieved; only the
                                    ' id varies.
                                    v_txt_sql &= vID_FALCON & ",'999',NULL,'000',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'999',NULL,'000',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'',NULL);"

                                    '...executa repasse
                                    Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(v_txt_sql)
                                    End If

                                    'tabela conversao

                                    If Falcon_Sup.Clas_Main.VerificaRegistroTabela("id", "`conversao_nss`.`cv_segmento_condutor_u`", "`id_useall` = '" & Falcon_Sup.Clas_Main.Set_String_MySql(vID_TIPOCONDUTOR & vVL_FASES.Trim, False) & "'") = False Then

                                        '...grava segmento useal
                                        v_txt_sql = "INSERT INTO `conversao_nss`.`cv_segmento_condutor_u` (`id_falcon`, `id_useall`) VALUES (" & vID_FALCON & ",'" & Falcon_Sup.Clas_Main.Set_String_MySql(vID_TIPOCONDUTOR & vVL_FASES.Trim, False) & "');"

                                        '...executa import
                                        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(v_txt_sql)

                                    End If

                                    '...proximo
                                    .MoveNext()

                                    ' The progress bar was set up with the record count as its
                                    ' maximum; here it advances by one per row, after MoveNext.
                                    Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                                '...end transaction
                                Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("COMMIT")

                                ' Reached only after COMMIT; an exception in any row skips it and
                                ' rolls back every insert of the run.
                                Seta_Avisos(txt_avisos, "[OK] Importação dos segmentos condutores finaliza.")

                            Else
                                Seta_Avisos(txt_avisos, "Não foi possível encontrar nenhum condutor.")
                                v_Status = False
                            End If

                            ' The recordset is closed on both the rows and no-rows paths.
                            .Close()

                            v_Status = True

                        End If

                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    v_Status = False
                End If

            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                v_Status = False
            End If


            ' Status is copied only when the Try block runs to the end; otherwise the Catch block
            ' sets False.
            oR_Status = v_Status

        Catch ex As Exception

            ' The error text uses the last error on the Oracle connection first, then the last
            ' error on the MySQL connection, then the exception message; the SQL last held in
            ' v_txt_sql is appended in each case.
            If Falcon_Sup.Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then

                Seta_Avisos(txt_avisos, "Erro: " & Falcon_Sup.Clas_Oracle.Adodb_Connection_Oracle.Errors(Falcon_Sup.Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & v_txt_sql)

            ElseIf Falcon_Sup.Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Falcon_Sup.Clas_MySQL.Adodb_Connection.Errors(Falcon_Sup.Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & v_txt_sql)

            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & v_txt_sql)
            End If

            '...end transaction
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")

            '...retorno de erro geral
            oR_Status = False

        Finally

            ' Releases the recordset reference; the recordset itself is closed earlier only on the
            ' open-state path.
            oR_rst_Oracle = Nothing

            ' Oracle is disconnected on every exit, including a failed connection and an
            ' exception; the MySQL connection is not closed here.
            Call Falcon_Sup.Clas_Oracle.Disconnect_Oracle()

        End Try

        ' Failed connection, failed query and exception paths return False; the paths through an
        ' open recordset end with True.
        Return oR_Status

    End Function

#End Region


End Module
