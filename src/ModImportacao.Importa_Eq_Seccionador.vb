' Copies sectionalizer equipment from the Oracle source schema into the MySQL database named by
' Clas_Main.Integracao.BD_Falcon, one source row at a time. A single SELECT joins each switch to
' its lookup tables. The conversion helpers then map each row's codes to target ids. Four INSERTs
' follow for each row: the main table first, then _del, _dlo and _pat, which all reuse the id
' returned by Get_Last_Insert_ID. All inserts of one run share a single MySQL transaction that is
' committed after the last row and rolled back on any exception, and the Oracle connection is
' closed in Finally on every path.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModImportacao

    '-----------------------------------------------------------------------------------
    'EQUIPAMENTO SECCIONADOR #################################################################################
    '-----------------------------------------------------------------------------------
    Public Function Importa_Eq_Seccionador(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' Starts True, so an open but empty result set counts as success; only a failed connect, a
        ' failed query or an exception turns the result False.
        Dim Resultado As Boolean = True
        ' Holds the Oracle result set; it is closed after the loop and released in the Finally
        ' block.
        Dim Rc_Oracle As New ADODB.Recordset

        ' Source primary key; it is written as id_antigo in the main table, which ties each new
        ' row to its source switch.
        Dim IDEQSECCIONADOR As Double = 0 'I - Chave primaria
        ' The TP_ fields hold codes taken from the joined lookup tables, while the unprefixed
        ' fields hold the raw source columns; each conversion below uses one or the other,
        ' depending on the table.
        Dim TP_TIPO As String = ""
        Dim TIPO As String = "" 'FKE - Tipo do seccionador
        Dim IDPROPRIETARIO As String = "" 'FKE - Proprietario
        Dim IDFABRICANTE As String = ""
        Dim TP_IDELOFUSIVEL As String = ""
        Dim IDELOFUSIVEL As String = "" 'FKE - Elofusivel
        Dim TP_IDMEIOISOLANTE As String = ""
        Dim IDMEIOISOLANTE As String = "" 'FKE - Meio isolante
        Dim TP_I_NOMINAL As String = ""
        ' Matched in the TC join against the number parsed from the item description, which is
        ' what fills TP_I_NOMINAL.
        Dim I_NOMINAL As Double = 0 'I - Corrente nominal
        Dim I_ASSIMETRICA As Double = 0
        Dim TP_IDFAIXA As String = ""
        Dim IDFAIXA As Double = 0
        Dim IDMATERIAL As Double = 0
        Dim FASES As String = ""
        Dim LOCALEQUIPTO As String = ""
        Dim TP_TIPO_ISECCIONADORA As String = ""
        Dim TIPO_ISECCIONADORA As String = ""
        Dim IDREGIAO As Double = 0
        Dim IDISECCIONADORA As Double = 0
        Dim IDITRANSFOR As Double = 0
        Dim IDICAPACITORA As Double = 0
        Dim IDIREGULADORA As Double = 0
        Dim SERIE As String = ""
        Dim MODELO As String = ""
        Dim DATA_FABRICACAO As Date
        Dim DATA_INSTALACAO As Date
        Dim DATA_HORA As Date
        Dim CODBNC As String = ""
        Dim RELACAO_TC As String = ""
        Dim PICK_FASE As Double = 0 'RESISTOR DE PICAGEM DE FASE
        Dim PICK_TERRA As Double = 0 'RESISTOR DE PICAGEM DE TERRA
        Dim SEQ_OPER_FASE As String = "" 'SEQUENCIA DE OPERAÇÃO DE TRIP DA FASE
        Dim SEQ_OPER_TERRA As String = "" 'SEQUENCIA DE OPERAÇÃO DE TRIP DE TERRA
        Dim TEMPO_RELIG As Double = 0 'TEMPO DE OPERAÇÃO E RELIGAMENTO AUTOMATICO
        Dim QTDE_OPERACAO As Double = 0 'QUANTIDADE DE OPERAÇÃO
        Dim ABERTURA_CARGA As String = ""
        Dim CONTROLE As Double = 0
        ' Id that MySQL assigns to the main row just inserted; it becomes the id of the three side
        ' rows.
        Dim Id_Eq_Seccionador As Double = 0

        ' Converted target ids; any value of 0 or less is written as NULL in the inserts.
        Dim FK_id_tipo_capacidade_elo_fusivel As Double = 0
        Dim FK_id_tipo_corrente As Double = 0
        Dim FK_id_interrupcao_assimetrica As Double = 0
        Dim FK_id_tipo_fase_conexao As Double = 0
        Dim FK_id_un_seccionador As Double = 0
        Dim FK_id_un_seccionador_tipo As Double = 0
        Dim FK_id_un_regulador As Double = 0
        Dim FK_id_tipo_unidade_regulador As Double = 0
        Dim FK_id_tipo_eq_seccionador As Double = 0
        Dim FK_id_tipo_seccionador As Double = 0
        Dim FK_id_relacao_corrente As Double = 0
        Dim FK_id_regiao As Double = 0
        Dim FK_id_tipo_instalacao As Double = 0
        Dim FK_i_nominal_relacao_tc_equipamento As Double = 0
        Dim FK_id_tipo_local_eq_seccionador As Double = 0
        Dim FK_id_tipo_classe_tensao As Double = 0
        Dim FK_id_tipo_meio_isolante As Double = 0
        Dim FK_id_tipo_controle_operacao As Double = 0
        Dim FK_id_fabricante As Double = 0
        ' Phase count derived from the converted phase-connection id; it is written as qt_fases
        ' and, through PickFases, in the id_tipo_fases_polos position.
        Dim Qt_Fases As Integer = 0
        Dim PickFases As Double = 0
        Dim Id_Un_Seccionador As Double = 0 'FK
        Dim Id_Un_Transformador As Double = 0 'FK
        Dim Id_Un_Capacitor As Double = 0 'FK
        Dim Id_Un_Regulador As Double = 0 'FK

        ' The same variable holds the SELECT and then every INSERT, so the error handler reports
        ' whichever statement was built last.
        Dim SQL_Compl As String = "" 'Armazena dados complementares

        Try

            'Informe der avisos
            Seta_Avisos(txt_avisos, "Importando equipamento seccionador")

            'ajusta os dados
            SQL_Compl = "SELECT DISTINCT "
            SQL_Compl &= "  S.IDEQSECCIONADOR"
            ' TS is TIPOS_SECCIONADORES joined on TIPO, and its IDCOD_BDGD10 code returns as
            ' TP_TIPO.
            SQL_Compl &= ", TS.IDCOD_BDGD10 TP_TIPO"
            SQL_Compl &= ", S.TIPO"
            SQL_Compl &= ", S.IDPROPRIETARIO"
            SQL_Compl &= ", S.IDFABRICANTE"
            SQL_Compl &= ", TE.IDCOD_BDGD10 TP_IDELOFUSIVEL"
            SQL_Compl &= ", S.IDELOFUSIVEL"
            SQL_Compl &= ", TM.IDCOD_BDGD10 TP_IDMEIOISOLANTE"
            SQL_Compl &= ", S.IDMEIOISOLANTE"
            SQL_Compl &= ", TC.IDITEM TP_I_NOMINAL"
            SQL_Compl &= ", S.I_NOMINAL"
            SQL_Compl &= ", S.I_ASSIMETRICA"
            SQL_Compl &= ", FT.IDCOD_BDGD10 TP_IDFAIXA"
            SQL_Compl &= ", S.IDFAIXA"
            SQL_Compl &= ", S.IDMATERIAL"
            SQL_Compl &= ", S.FASES"
            SQL_Compl &= ", S.LOCALEQUIPTO"
            ' TI is the same lookup table joined a second time, here on TIPO_ISECCIONADORA.
            SQL_Compl &= ", TI.IDCOD_BDGD10 TP_TIPO_ISECCIONADORA"
            SQL_Compl &= ", S.TIPO_ISECCIONADORA"
            SQL_Compl &= ", S.IDREGIAO"
            SQL_Compl &= ", S.IDISECCIONADORA"
            SQL_Compl &= ", S.IDITRANSFOR"
            SQL_Compl &= ", S.IDICAPACITORA"
            SQL_Compl &= ", S.IDIREGULADORA"
            SQL_Compl &= ", S.SERIE"
            SQL_Compl &= ", S.MODELO"
            SQL_Compl &= ", S.PICK_FASE"
            SQL_Compl &= ", S.PICK_TERRA"
            SQL_Compl &= ", S.SEQ_OPER_FASE"
            SQL_Compl &= ", S.SEQ_OPER_TERRA"
            SQL_Compl &= ", S.TEMPO_RELIG"
            SQL_Compl &= ", S.QTDE_OPERACAO"
            SQL_Compl &= ", S.ABERTURA_CARGA"
            ' Dates come back as text in a fixed year-month-day layout and are turned back into
            ' Date values when assigned in the loop.
            SQL_Compl &= ", TO_CHAR(S.DATA_FABRICACAO,'YYYY-MM-DD HH24:MI:SS') DATA_FABRICACAO"
            SQL_Compl &= ", TO_CHAR(S.DATA_INSTALACAO,'YYYY-MM-DD HH24:MI:SS') DATA_INSTALACAO"
            SQL_Compl &= ", TO_CHAR(S.DATA_HORA,'YYYY-MM-DD HH24:MI:SS') DATA_HORA"
            SQL_Compl &= ", S.RELACAO_TC"
            ' IDCODIGO_05 returns as CONTROLE and is later looked up as text in the control
            ' conversion table.
            SQL_Compl &= ", S.IDCODIGO_05 CONTROLE"
            SQL_Compl &= " FROM E2.EQ_SECCIONADOR S"
            ' LEFT JOINs keep a switch even when no lookup row matches; the TP_ column is then
            ' NULL and becomes an empty string in the loop.
            SQL_Compl &= " LEFT JOIN E2.TIPOS_SECCIONADORES TS ON(TS.IDTIPOSECCIONADOR = S.TIPO)"
            SQL_Compl &= " LEFT JOIN E2.TIPOS_SECCIONADORES TI ON(TI.IDTIPOSECCIONADOR = S.TIPO_ISECCIONADORA)"
            SQL_Compl &= " LEFT JOIN E2.ELOFUSIVEIS TE ON(TE.IDELOFUSIVEL = S.IDELOFUSIVEL)"
            SQL_Compl &= " LEFT JOIN E2.MEIOS_ISOLANTES TM ON(TM.IDMEIOISOLANTE = S.IDMEIOISOLANTE)"
            ' The nominal current is matched by text. The item description loses its "A"
            ' characters and is trimmed before TO_NUMBER, so a description "400 A" becomes 400 and
            ' matches I_NOMINAL 400. Adding 0 to IDITEM forces a numeric comparison. When several
            ' items match the same current, the lowest item id is used, so each switch comes back once.
            SQL_Compl &= " LEFT JOIN (SELECT TO_NUMBER(TRIM(REPLACE(DESCRICAO,'A',''))) VALOR, MIN(IDITEM) IDITEM FROM E2.BDGD_TABELAS_ITENS10 WHERE IDTABELA = 32 AND (IDITEM + 0) > 0 GROUP BY TO_NUMBER(TRIM(REPLACE(DESCRICAO,'A','')))) TC ON(TC.VALOR = S.I_NOMINAL)"
            SQL_Compl &= " LEFT JOIN E2.FAIXA_TENSAO FT ON(FT.IDFAIXA = S.IDFAIXA)"
            ' Rows are processed and inserted in ascending source id order.
            SQL_Compl &= " ORDER BY S.IDEQSECCIONADOR ASC"

            'conecta no banco
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                ' When the query fails, no transaction is started and nothing is written.
                If Query_Consult_Oracle(SQL_Compl, Rc_Oracle, False, True) Then

                    With Rc_Oracle

                        ' When the recordset is not open, the loop is skipped with no notice and
                        ' the function still returns True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            ' With zero rows, no transaction is opened and no completion notice is
                            ' posted, but the result stays True.
                            If .RecordCount > 0 Then

                                'informe das quantidade para barra de progresso.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                'inicializa a transação
                                Adodb_Connection.Execute("START TRANSACTION")

                                ' Every column variable is reassigned on each row, with a default
                                ' for NULL, so no value carries over from the previous switch.
                                While Not .EOF

                                    'efetua a conversão das colunas

                                    IDEQSECCIONADOR = IIf(IsDBNull(.Fields("IDEQSECCIONADOR").Value), 0, .Fields("IDEQSECCIONADOR").Value) 'I - chave primaria
                                    ' IIf returns Object, so each assignment relies on implicit
                                    ' conversion to the variable's type; a numeric column read
                                    ' into a String becomes its text, so 12 becomes "12".
                                    TP_TIPO = IIf(IsDBNull(.Fields("TP_TIPO").Value), "", .Fields("TP_TIPO").Value)
                                    TIPO = IIf(IsDBNull(.Fields("TIPO").Value), "", .Fields("TIPO").Value)
                                    IDPROPRIETARIO = IIf(IsDBNull(.Fields("IDPROPRIETARIO").Value), "", .Fields("IDPROPRIETARIO").Value)
                                    IDFABRICANTE = IIf(IsDBNull(.Fields("IDFABRICANTE").Value), "", .Fields("IDFABRICANTE").Value)
                                    TP_IDELOFUSIVEL = IIf(IsDBNull(.Fields("TP_IDELOFUSIVEL").Value), "", .Fields("TP_IDELOFUSIVEL").Value)
                                    IDELOFUSIVEL = IIf(IsDBNull(.Fields("IDELOFUSIVEL").Value), "", .Fields("IDELOFUSIVEL").Value)
                                    TP_IDMEIOISOLANTE = IIf(IsDBNull(.Fields("TP_IDMEIOISOLANTE").Value), "", .Fields("TP_IDMEIOISOLANTE").Value)
                                    IDMEIOISOLANTE = IIf(IsDBNull(.Fields("IDMEIOISOLANTE").Value), "", .Fields("IDMEIOISOLANTE").Value)
                                    TP_I_NOMINAL = IIf(IsDBNull(.Fields("TP_I_NOMINAL").Value), "", .Fields("TP_I_NOMINAL").Value)
                                    I_NOMINAL = IIf(IsDBNull(.Fields("I_NOMINAL").Value), 0, .Fields("I_NOMINAL").Value)
                                    I_ASSIMETRICA = IIf(IsDBNull(.Fields("I_ASSIMETRICA").Value), 0, .Fields("I_ASSIMETRICA").Value)
                                    TP_IDFAIXA = IIf(IsDBNull(.Fields("TP_IDFAIXA").Value), "", .Fields("TP_IDFAIXA").Value)
                                    IDFAIXA = IIf(IsDBNull(.Fields("IDFAIXA").Value), 0, .Fields("IDFAIXA").Value)
                                    IDMATERIAL = IIf(IsDBNull(.Fields("IDMATERIAL").Value), 0, .Fields("IDMATERIAL").Value)
                                    FASES = IIf(IsDBNull(.Fields("FASES").Value), "", .Fields("FASES").Value)
                                    ' The normalized phase text is the key passed to the
                                    ' phase-connection lookup, and that lookup's result drives
                                    ' Qt_Fases.
                                    FASES = Ajusta_Fases_Padrao(FASES)
                                    LOCALEQUIPTO = IIf(IsDBNull(.Fields("LOCALEQUIPTO").Value), "", .Fields("LOCALEQUIPTO").Value)
                                    TP_TIPO_ISECCIONADORA = IIf(IsDBNull(.Fields("TP_TIPO_ISECCIONADORA").Value), "", .Fields("TP_TIPO_ISECCIONADORA").Value)
                                    TIPO_ISECCIONADORA = IIf(IsDBNull(.Fields("TIPO_ISECCIONADORA").Value), "", .Fields("TIPO_ISECCIONADORA").Value)
                                    ' The region is not converted; its only use is as part of the
                                    ' legacy link keys.
                                    IDREGIAO = IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)
                                    ' A value of 0, which includes a NULL source, means no link
                                    ' and produces NULL in the matching id_antigo column.
                                    IDISECCIONADORA = IIf(IsDBNull(.Fields("IDISECCIONADORA").Value), 0, .Fields("IDISECCIONADORA").Value)
                                    IDITRANSFOR = IIf(IsDBNull(.Fields("IDITRANSFOR").Value), 0, .Fields("IDITRANSFOR").Value)
                                    IDICAPACITORA = IIf(IsDBNull(.Fields("IDICAPACITORA").Value), 0, .Fields("IDICAPACITORA").Value)
                                    IDIREGULADORA = IIf(IsDBNull(.Fields("IDIREGULADORA").Value), 0, .Fields("IDIREGULADORA").Value)
                                    SERIE = IIf(IsDBNull(.Fields("SERIE").Value), "", .Fields("SERIE").Value)
                                    MODELO = IIf(IsDBNull(.Fields("MODELO").Value), "", .Fields("MODELO").Value)
                                    PICK_FASE = IIf(IsDBNull(.Fields("PICK_FASE").Value), 0, .Fields("PICK_FASE").Value)
                                    PICK_TERRA = IIf(IsDBNull(.Fields("PICK_TERRA").Value), 0, .Fields("PICK_TERRA").Value)
                                    SEQ_OPER_FASE = IIf(IsDBNull(.Fields("SEQ_OPER_FASE").Value), "", .Fields("SEQ_OPER_FASE").Value)
                                    SEQ_OPER_TERRA = IIf(IsDBNull(.Fields("SEQ_OPER_TERRA").Value), "", .Fields("SEQ_OPER_TERRA").Value)
                                    TEMPO_RELIG = IIf(IsDBNull(.Fields("TEMPO_RELIG").Value), 0, .Fields("TEMPO_RELIG").Value)
                                    QTDE_OPERACAO = IIf(IsDBNull(.Fields("QTDE_OPERACAO").Value), 0, .Fields("QTDE_OPERACAO").Value)
                                    ABERTURA_CARGA = IIf(IsDBNull(.Fields("ABERTURA_CARGA").Value), "", .Fields("ABERTURA_CARGA").Value)
                                    ' Nothing assigned to a Date leaves its default value, which
                                    ' the inserts later compare against Nothing; a non-null value
                                    ' is the TO_CHAR text, converted implicitly.
                                    DATA_FABRICACAO = IIf(IsDBNull(.Fields("DATA_FABRICACAO").Value), Nothing, .Fields("DATA_FABRICACAO").Value)
                                    DATA_INSTALACAO = IIf(IsDBNull(.Fields("DATA_INSTALACAO").Value), Nothing, .Fields("DATA_INSTALACAO").Value)
                                    DATA_HORA = IIf(IsDBNull(.Fields("DATA_HORA").Value), Nothing, .Fields("DATA_HORA").Value)
                                    RELACAO_TC = IIf(IsDBNull(.Fields("RELACAO_TC").Value), "", .Fields("RELACAO_TC").Value)
                                    CONTROLE = IIf(IsDBNull(.Fields("CONTROLE").Value), 0, .Fields("CONTROLE").Value)

                                    ' The source material id is replaced by the result of
                                    ' Get_Conversao_Material_Almox; a result of 0 or less goes to
                                    ' _dlo as NULL.
                                    IDMATERIAL = Get_Conversao_Material_Almox(IDMATERIAL)

                                    'efetua a conversão do FKs
                                    FK_id_tipo_local_eq_seccionador = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Local_Eq_Seccionador, LOCALEQUIPTO, 1)
                                    ' Each lookup receives a conversion table, the source key as
                                    ' text and a numeric third argument. TP_TIPO feeds the unit
                                    ' lookup, while the raw TIPO feeds the two type lookups below
                                    ' with different third arguments.
                                    FK_id_tipo_unidade_regulador = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Unidade, TP_TIPO, 23) 'Unidades
                                    FK_id_tipo_eq_seccionador = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Eq_Seccionador, TIPO, 4)
                                    FK_id_tipo_seccionador = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Seccionador, TIPO, 3)
                                    FK_i_nominal_relacao_tc_equipamento = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Corrente, TP_I_NOMINAL, 25)
                                    ' The owner lookup result is stored in FK_id_un_regulador; it
                                    ' is written as id_proprietario in _dlo and also chooses the
                                    ' support type below.
                                    FK_id_un_regulador = Get_Sub_Tabelas_Conversao(CO_Table_Proprietario, IDPROPRIETARIO, 1)
                                    FK_id_tipo_classe_tensao = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Classe_Tensao, TP_IDFAIXA, 6)
                                    FK_id_tipo_meio_isolante = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Meio_Isolante, TP_IDMEIOISOLANTE, 9)
                                    FK_id_tipo_capacidade_elo_fusivel = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Capacidade_Elo_Fusivel, TP_IDELOFUSIVEL, 8)
                                    ' CONTROLE is a Double, so CStr turns it into its number text
                                    ' as the key; for example, 5 becomes "5".
                                    FK_id_tipo_controle_operacao = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Controle, CStr(CONTROLE), 2)
                                    FK_id_tipo_fase_conexao = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Fase_Conexao, FASES, 1)


                                    'Ajuste de dados
                                    FK_id_interrupcao_assimetrica = Get_Interrupcao_Assimetrica(I_ASSIMETRICA)
                                    ' The manufacturer id comes from the raw IDFABRICANTE text
                                    ' through Get_Fabricante, not from a conversion table.
                                    FK_id_fabricante = Get_Fabricante(IDFABRICANTE)
                                    Qt_Fases = Get_Qt_Fases(FK_id_tipo_fase_conexao)
                                    ' The phase count is reused as the value in the
                                    ' id_tipo_fases_polos position of _del.
                                    PickFases = Qt_Fases
                                    ' Fixed at 1 for every imported row, so the value written from
                                    ' it never depends on the source.
                                    FK_id_tipo_corrente = 1 'Corrente é padrão vindo da importação.

                                    'Ajusta ponto de apoio
                                    If FK_id_tipo_local_eq_seccionador = 1 Then
                                        ' The support point depends on the converted location.
                                        ' Location 1 gives 1/1 and location 6 gives 1/2. Any other
                                        ' location gives 2, with type 3 when the owner converts to
                                        ' 1 and type 4 otherwise, so location 3 with owner 1
                                        ' yields 2/3. These two values fill
                                        ' id_situacao_eq_seccionador and
                                        ' id_posicao_eq_seccionador.
                                        FK_id_un_seccionador = 1
                                        FK_id_un_seccionador_tipo = 1
                                    ElseIf FK_id_tipo_local_eq_seccionador = 6 Then
                                        FK_id_un_seccionador = 1
                                        FK_id_un_seccionador_tipo = 2
                                    Else
                                        ' A location of 0, meaning no conversion was found, also
                                        ' falls into this branch.
                                        FK_id_un_seccionador = 2
                                        If FK_id_un_regulador = 1 Then
                                            FK_id_un_seccionador_tipo = 3
                                        Else
                                            FK_id_un_seccionador_tipo = 4
                                        End If
                                    End If

                                    '---------------------------------------
                                    'Efetua a gravação da tabela principal
                                    '---------------------------------------
                                    SQL_Compl = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & "(" &
                                                "`id_tipo_local_eq_seccionador`" & ", " &
                                                "`id_un_seccionador`" & ", " &
                                                "`id_un_transformador`" & ", " &
                                                "`id_un_compensador_reativo`" & ", " &
                                                "`id_un_regulador`," &
                                                "`id_tipo_eq_seccionador`," &
                                                "`id_tipo_seccionador`," &
                                                "`id_relacao_corrente`," &
                                                "`id_situacao_eq_seccionador`," &
                                                "`id_posicao_eq_seccionador`," &
                                                "`id_tipo_instalacao`" & ", " &
                                                "`abertura_carga`," &
                                                "`tempo_religamento`," &
                                                "`id_antigo`," &
                                                "`id_antigo_un_seccionador`," &
                                                "`id_antigo_un_transformador`," &
                                                "`id_antigo_un_compensador_reativo`," &
                                                "`id_antigo_un_regulador`," &
                                                "`dt_cadastro`" & ", " &
                                                "`padrao`" & "," &
                                                "`ativo`" &
                                                ", `id_usuario`" & ", " &
                                                "`ds_usuario`" & ", " &
                                                "`data_hora_usuario`" & ")" &
                                                " VALUES(" &
                                                IIf(FK_id_tipo_local_eq_seccionador > 0, FK_id_tipo_local_eq_seccionador, "NULL") & "," &
                                                IIf(Id_Un_Seccionador > 0, Id_Un_Seccionador, "NULL") & "," &
                                                IIf(Id_Un_Transformador > 0, Id_Un_Transformador, "NULL") & "," &
                                                IIf(Id_Un_Capacitor > 0, Id_Un_Capacitor, "NULL") & "," &
                                                IIf(Id_Un_Regulador > 0, Id_Un_Regulador, "NULL") & "," &
                                                IIf(FK_id_tipo_eq_seccionador > 0, FK_id_tipo_eq_seccionador, "NULL") & "," &
                                                IIf(FK_id_tipo_seccionador > 0, FK_id_tipo_seccionador, "NULL") & "," &
                                                IIf(FK_id_relacao_corrente > 0, FK_id_relacao_corrente, "NULL") & "," &
                                                IIf(FK_id_un_seccionador > 0, FK_id_un_seccionador, "NULL") & "," &
                                                IIf(FK_id_un_seccionador_tipo > 0, FK_id_un_seccionador_tipo, "NULL") & "," &
                                                IIf(FK_id_tipo_instalacao > 0, FK_id_tipo_instalacao, "NULL") & "," &
                                                IIf(Left(ABERTURA_CARGA.Trim, 1) = "S", 1, 0) & "," &
                                                Set_Double_MySql(TEMPO_RELIG) & "," &
                                                CStr(IDEQSECCIONADOR) & ","
                                    ' abertura_carga is 1 only when the trimmed source text starts
                                    ' with "S", so "Sim" gives 1 while "Não" or "" gives 0. The
                                    ' legacy sectionalizer link is a quoted key joining id, region
                                    ' and type; for example, 150, 3 and "F" give '150-3-F'.
                                    If IDISECCIONADORA > 0 Then
                                        SQL_Compl &= "'" & Set_String_MySql(IDISECCIONADORA & "-" & IDREGIAO & "-" & TIPO_ISECCIONADORA, False) & "',"
                                    Else
                                        ' NULL takes the place of a missing link, so each value
                                        ' keeps its position in the column list.
                                        SQL_Compl &= "NULL,"
                                    End If
                                    If IDITRANSFOR > 0 Then
                                        ' The transformer, capacitor and regulator links use only
                                        ' id and region; for example, 77 in region 3 gives '77-3'.
                                        SQL_Compl &= "'" & Set_String_MySql(IDITRANSFOR & "-" & IDREGIAO, False) & "',"
                                    Else
                                        SQL_Compl &= "NULL,"
                                    End If
                                    If IDICAPACITORA > 0 Then
                                        SQL_Compl &= "'" & Set_String_MySql(IDICAPACITORA & "-" & IDREGIAO, False) & "',"
                                    Else
                                        SQL_Compl &= "NULL,"
                                    End If
                                    If IDIREGULADORA > 0 Then
                                        SQL_Compl &= "'" & Set_String_MySql(IDIREGULADORA & "-" & IDREGIAO, False) & "',"
                                    Else
                                        SQL_Compl &= "NULL,"
                                    End If
                                    ' dt_cadastro takes the source DATA_HORA when it is present
                                    ' and otherwise the MySQL server time at insert.
                                    If DATA_HORA <> Nothing Then
                                        SQL_Compl &= "'" & Set_Date_MySql(DATA_HORA, True) & "',"
                                    Else
                                        SQL_Compl &= "CURRENT_TIMESTAMP()" & ","
                                    End If
                                    ' padrao is 0 and ativo is 1 for every imported row.
                                    SQL_Compl &= "0"
                                    SQL_Compl &= ",1"
                                    ' The text from Set_User_Table_Name must supply the values for
                                    ' id_usuario, ds_usuario and data_hora_usuario, with its
                                    ' leading comma, for the value count to match the column list.
                                    SQL_Compl &= Set_User_Table_Name(User_Table_Insert, "") & ");"


                                    'Insere registro tabela principal
                                    Adodb_Connection.Execute(SQL_Compl)
                                    ' Must run right after the main INSERT; the id it returns keys
                                    ' the _del, _dlo and _pat rows, so none of the three side
                                    ' inserts can come before it.
                                    Id_Eq_Seccionador = Get_Last_Insert_ID(CO_Table_Eq_Seccionador, "")

                                    '----------------------------------
                                    'Efetua a gravação da tabela _del
                                    '----------------------------------
                                    SQL_Compl = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & "_del(" &
                                                "`id`," &
                                                "`id_tipo_classe_tensao`," &
                                                "`id_tipo_meio_isolante`," &
                                                "`id_tipo_capacidade_elo_fusivel`," &
                                                "`id_tipo_capacidade_interrupcao`," &
                                                "`id_tipo_corrente`," &
                                                "`id_interrupcao_assimetrica`," &
                                                "`id_tipo_controle`," &
                                                "`id_tipo_fases_polos`," &
                                                "`id_tipo_fase_conexao`" & "," &
                                                "`qt_fases`" &
                                                ") VALUES(" &
                                                CStr(Id_Eq_Seccionador) & "," &
                                                IIf(FK_id_tipo_classe_tensao > 0, FK_id_tipo_classe_tensao, "NULL") & "," &
                                                IIf(FK_id_tipo_meio_isolante > 0, FK_id_tipo_meio_isolante, "NULL") & "," &
                                                IIf(FK_id_tipo_capacidade_elo_fusivel > 0, FK_id_tipo_capacidade_elo_fusivel, "NULL") & "," &
                                                IIf(FK_id_tipo_corrente > 0, FK_id_tipo_corrente, "NULL") & "," &
                                                IIf(FK_i_nominal_relacao_tc_equipamento > 0, FK_i_nominal_relacao_tc_equipamento, "NULL") & "," &
                                                IIf(FK_id_interrupcao_assimetrica > 0, FK_id_interrupcao_assimetrica, "NULL") & "," &
                                                IIf(FK_id_tipo_controle_operacao > 0, FK_id_tipo_controle_operacao, "NULL") & "," &
                                                IIf(PickFases > 0, PickFases, "NULL") & "," &
                                                IIf(FK_id_tipo_fase_conexao > 0, FK_id_tipo_fase_conexao, "NULL") & "," &
                                                CStr(Qt_Fases) &
                                                ");"

                                    ' Values in _del are positional, so any column added to its
                                    ' list needs a value at the same position.
                                    Adodb_Connection.Execute(SQL_Compl)

                                    '----------------------------------
                                    'Efetua a gravação da tabela _dlo
                                    '----------------------------------
                                    SQL_Compl = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & "_dlo(" &
                                                "`id`," &
                                                "`id_distribuidora`," &
                                                "`id_conjunto_eletrico`," &
                                                "`id_subestacao`," &
                                                "`id_alimentador`," &
                                                "`id_proprietario`," &
                                                "`id_regiao`, " &
                                                "`id_fabricante`" & "," &
                                                "`modelo`" & "," &
                                                "`nr_serie`" & "," &
                                                "`dt_fabricacao`" & "," &
                                                "`dt_compra`" & "," &
                                                "`dt_instalacao`" & "," &
                                                "`dt_movimentacao`" & "," &
                                                "`dt_inspencao`" & "," &
                                                "`dt_manutencao`" & "," &
                                                "`codbnc`" & ", " &
                                                "`id_material_almox`" & ") VALUES(" &
                                                CStr(Id_Eq_Seccionador) & "," &
                                                IIf(Idbl_Id_Distribuidora > 0, Idbl_Id_Distribuidora, "NULL") & "," &
                                                "NULL" & "," &
                                                "NULL" & "," &
                                                "NULL" & "," &
                                                IIf(FK_id_un_regulador > 0, FK_id_un_regulador, "NULL") & "," &
                                                IIf(FK_id_regiao > 0, FK_id_regiao, "NULL") & "," &
                                                IIf(FK_id_fabricante > 0, FK_id_fabricante, "NULL") & "," &
                                                "'" & Set_String_MySql(MODELO, False) & "'," &
                                                "'" & Set_String_MySql(SERIE, False) & "',"
                                    ' Each date is written only when the value read differs from
                                    ' the Date default; otherwise it is NULL. MODELO and SERIE are
                                    ' always quoted, so they reach MySQL as text and never as
                                    ' NULL.
                                    If DATA_FABRICACAO <> Nothing Then
                                        SQL_Compl &= "'" & Set_Date_MySql(DATA_FABRICACAO, True) & "',"
                                    Else
                                        SQL_Compl &= "NULL" & ","
                                    End If
                                    ' dt_compra has no source column and is always NULL.
                                    SQL_Compl &= "NULL,"
                                    If DATA_INSTALACAO <> Nothing Then
                                        SQL_Compl &= "'" & Set_Date_MySql(DATA_INSTALACAO, True) & "',"
                                    Else
                                        SQL_Compl &= "NULL" & ","
                                    End If
                                    ' dt_movimentacao reuses DATA_HORA, the same value as
                                    ' dt_cadastro, but stays NULL when the value is missing
                                    ' instead of falling back to the server time.
                                    If DATA_HORA <> Nothing Then
                                        SQL_Compl &= "'" & Set_Date_MySql(DATA_HORA, True) & "',"
                                    Else
                                        SQL_Compl &= "NULL" & ","
                                    End If
                                    ' dt_inspencao, dt_manutencao and codbnc are always written as
                                    ' NULL.
                                    SQL_Compl &= "NULL" & ","
                                    SQL_Compl &= "NULL" & ","
                                    SQL_Compl &= "NULL" & ","
                                    ' The converted material id closes the _dlo value list, or
                                    ' NULL when the conversion gave 0 or less.
                                    SQL_Compl &= IIf(IDMATERIAL > 0, IDMATERIAL, "NULL") & ");"

                                    Adodb_Connection.Execute(SQL_Compl)

                                    '----------------------------------
                                    'Efetua a gravação da tabela _pat
                                    '----------------------------------
                                    SQL_Compl = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & "_pat ( " &
                                                "`id`, " &
                                                "`odi`, " &
                                                "`ti`, `ds_ti`, " &
                                                "`cm`, `ds_cm`, " &
                                                "`tuc`, `ds_tuc`, " &
                                                "`a1`, `ds_a1`, " &
                                                "`a2`, `ds_a2`, " &
                                                "`a3`, `ds_a3`, " &
                                                "`a4`, `ds_a4`, " &
                                                "`a5`, `ds_a5`, " &
                                                "`a6`, `ds_a6`, " &
                                                "`uar`, `ds_uar`, " &
                                                "`sc`, `ds_sc`, " &
                                                "`dt_imobilizacao`, `dt_desativacao`) " &
                                                "VALUES (" &
                                                CStr(Id_Eq_Seccionador) & ",'7001','00',NULL,'999',NULL,'000',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'',NULL,'',NULL,'1900-01-01','1900-01-01');"

                                    ' The _pat row carries the same constant codes and 1900-01-01
                                    ' dates for every switch; only the id changes.
                                    Adodb_Connection.Execute(SQL_Compl)

                                    ' MoveNext comes after all four inserts, so an exception
                                    ' leaves the cursor on the failing row, and the rollback then
                                    ' discards every row of this run.
                                    .MoveNext()

                                    'Controle de barra de progresso
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                End While

                                'transação
                                Adodb_Connection.Execute("COMMIT")
                                ' The commit is reached only after every row succeeds; a failure
                                ' on any row jumps to Catch first, so a run is written in full or
                                ' not at all.
                                Seta_Avisos(txt_avisos, "[OK] Importação do equipamento seccionador finaliza.")
                                Resultado = True

                            End If 'recordcount

                            'Finaliza o recordset - oracle
                            .Close()

                        End If 'state

                    End With 'ira_oracle

                Else 'If Query_Consult_Oracle Then
                    ' When the query fails, the notice and the False result are the only effects;
                    ' the Finally block still disconnects.
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Resultado = False
                End If 'If Query_Consult_Oracle Then

            Else 'If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                ' No data has been read or written at this point; Disconnect_Oracle still runs in
                ' Finally.
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Resultado = False
            End If 'If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

            ' This one return covers success, an empty source, an unopened recordset and a failed
            ' connect or query; only the Boolean tells them apart.
            Return Resultado

        Catch ex As Exception

            'preenche o erro
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                ' The Oracle error collection is checked first, then MySQL's, then the .NET
                ' exception. Each case shows the last error together with SQL_Compl, which may
                ' hold the SELECT or the INSERT being run.
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL_Compl)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL_Compl)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message() & vbCrLf & "SQL: " & SQL_Compl)
            End If
            ' Undoes every insert of this run on the MySQL connection before the failure is
            ' returned.
            Adodb_Connection.Execute("ROLLBACK")
            Return False

        Finally

            'finaliza a conexão
            Rc_Oracle = Nothing
            ' Runs after either Return, so the Oracle connection is released on success, on
            ' failure and after an exception.
            Disconnect_Oracle()

        End Try

    End Function
    '-----------------------------------------------------------------------------------

End Module
