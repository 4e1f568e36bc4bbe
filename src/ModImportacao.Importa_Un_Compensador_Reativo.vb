' Copies reactive compensator units from an Oracle source table into three MySQL tables: one main
' row, then a "_del" row and a "_dlo" row that reuse the main row's generated id as their own.
' Each source row has nulls replaced by defaults, and its codes and values are translated through
' lookup helpers before the three inserts. All rows are written inside one MySQL transaction that
' is committed after the last row or rolled back on any exception. The Oracle connection is opened
' and closed by this routine, while the MySQL connection, the target database name and the
' distributor, owner and electrical-set ids are module-level state it only reads.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModImportacao


#Region "Importação do Cwpatt"

    ''' <summary>
    ''' Returns True when the import completes, and also when the source query yields no rows or a
    ''' closed recordset, because nothing then sets Retorno to False. Returns False when the Oracle
    ''' connection or query fails, or when any exception is raised. The text box receives status and
    ''' error messages, and the three status-bar controls are handed to Progress_Bars.
    ''' </summary>
    Public Function Importa_Un_Compensador_Reativo(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        ' Starts True, so an empty source leaves the function returning True without writing
        ' anything.
        Dim Retorno As Boolean = True

        'Variaveis de Origem
        Dim _BD_Id_Capacitora As Double = 0.0
        Dim _BD_Id_Regiao As Double = 0.0
        Dim _BD_Id_PontoSC As Double = 0.0
        Dim _BD_Posicao As Double = 0.0
        Dim _BD_Tipo As Double = 0.0
        Dim _BD_Ligado As String = ""
        Dim _BD_BloqueioDomingo As String = ""
        Dim _BD_BloqueioSabado As String = ""
        ' A DateTime set to Nothing holds DateTime.MinValue, which the later "<> Nothing" tests
        ' read as "no date" and write as NULL.
        Dim _BD_LigaDateTime As DateTime = Nothing
        Dim _BD_DesligaDateTime As DateTime = Nothing
        Dim _BD_TensaoMin As Double = 0.0
        Dim _BD_TensaoMax As Double = 0.0
        Dim _BD_ElofusivelNom As String = ""
        Dim _BD_FasesNom As String = ""
        Dim _BD_CoordXsb As Double = 0.0
        Dim _BD_CoordYsb As Double = 0.0
        Dim _BD_Potencia As Double = 0.0
        Dim _BD_Angulo As Double = 0.0
        Dim _BD_AnguloTexto As Double = 0.0
        Dim _BD_AnguloUnifilar As Double = 0.0
        Dim _BD_Texto As String = ""
        Dim _BD_ArqSimbolo As String = ""
        Dim _BD_DataHora_Oracle As DateTime = Nothing
        Dim _BD_DataInstalacao_Oracle As DateTime = Nothing
        Dim _BD_Endereco As String = ""
        Dim _BD_TensaoNominal_Kv As Double = 0.0
        Dim _BD_Id_Tipo_Medicao_02 As Double = 0.0
        Dim _BD_Id_Tipo_Medicao_03 As Double = 0.0
        Dim _BD_Id_Tipo_Medicao_04 As Double = 0.0
        Dim _BD_id_tipo_bem As Double = 0
        Dim _BD_Id_Material As Double = 0.0
        Dim _BD_Data_Imobilizacao As Date = Nothing
        Dim _BD_Tuni As Double = 0.0

        ' Holds the id generated for the main row, which becomes the id column of both child rows
        ' for the same unit.
        Dim bl_id_chave As Double = 0.0


        Dim Insert_SQL_Reles As String = ""

        'Variaveis a serem setadas
        Dim bl_id_instalacao As String = ""
        ' Set to the same value again for every row, and always written as 2.
        Dim bl_id_tipo_grupo_tensao As Double = 2
        Dim bl_id_tipo_compensador_reativo As Double = 0.0
        Dim bl_id_tipo_unidade As Double = 0.0
        Dim bl_id_tipo_unidade_seccionador As Double = 0.0
        Dim bl_id_situacao_un_compensador_reativo As Double = 0.0
        Dim bl_id_tipo_controle As Double = 0.0

        ' Stays 0 throughout, so banco_compensador is always written as 0.
        Dim bl_qt_banco_capacitor As Integer = 0
        ' Stays 0 throughout, so id_un_transformador in the "_dlo" table is always NULL.
        Dim bl_id_un_transformador As Double = 0.0
        Dim bl_f_nox As Double = 0.0
        Dim bl_f_noy As Double = 0.0


        Dim bl_id_tipo_classe_tensao As Double = 0.0
        Dim bl_id_tipo_capacidade_elodo_fusivel As Double = 0.0
        Dim bl_id_tipo_potencia_reativa As Double = 0.0
        Dim bl_id_tipo_tensao_un_compensador_reativo As Double = 0.0
        ' Never reassigned, so id_tipo_ligacao_compensador_reativo is always written as 1.
        Dim bl_id_tipo_ligacao_un_compensador_reativo As Double = 1.0
        Dim bl_id_tipo_fase_conexao As Double = 0.0

        Dim bl_qt_fases As Integer = 0

        Dim bl_posicao As Double = 0.0

        ' Copied once from the module-level value, so every imported unit gets the same electrical
        ' set.
        Dim bl_id_conjunto_eletrico_difener As Double = idbl_id_conjunto_eletrico

        Dim bl_id_regiao As Double = 0.0
        Dim bl_id_ponto_notavel_regiao As Double = 0.0

        Dim SQL As String = ""
        Dim Rst_Oracle As New ADODB.Recordset

        Try
            Call Seta_Avisos(txt_avisos, "Importando unidade compensador reativo")

            ' DISTINCT is applied across all selected columns. Date columns are returned as
            ' 'YYYY-MM-DD HH24:MI:SS' text, and the text is converted when it is assigned to the
            ' DateTime variables in the loop.
            SQL = "SELECT DISTINCT "
            SQL += "  I.IDICAPACITORA"
            SQL += ", I.IDREGIAO"
            SQL += ", I.IDPONTOSC"
            SQL += ", I.POSICAO"
            SQL += ", I.TIPO"
            SQL += ", I.LIGADO"
            SQL += ", I.BLOQUEIO_DOM"
            SQL += ", I.BLOQUEIO_SAB"
            SQL += ", TO_CHAR(I.HORA_LIGA,'YYYY-MM-DD HH24:MI:SS') HORA_LIGA"
            SQL += ", TO_CHAR(I.HORA_DESLIGA,'YYYY-MM-DD HH24:MI:SS') HORA_DESLIGA"
            SQL += ", I.TENSAO_MIN"
            SQL += ", I.TENSAO_MAX"
            SQL += ", I.ELOFUSIVEL"
            SQL += ", I.FASES"
            ' Each coordinate is taken from the vertex with ID 1 in SDO_UTIL.GETVERTICES, so X and
            ' Y come from the same point.
            SQL += ", (SELECT T.X FROM TABLE(SDO_UTIL.GETVERTICES(I.SIMBOLO)) T WHERE T.ID = 1) COORDENADAX"
            SQL += ", (SELECT T.Y FROM TABLE(SDO_UTIL.GETVERTICES(I.SIMBOLO)) T WHERE T.ID = 1) COORDENADAY"
            SQL += ", I.POTENCIA"
            SQL += ", I.ANGULO"
            SQL += ", I.ANGULO_TEXTO"
            SQL += ", I.ANGULO_UNIFILAR"
            SQL += ", I.TEXTO"
            SQL += ", I.ARQ_SIMBOLO"
            SQL += ", TO_CHAR(I.DATA_HORA,'YYYY-MM-DD HH24:MI:SS') DATA_HORA"
            SQL += ", TO_CHAR(I.DATA_INSTALACAO,'YYYY-MM-DD HH24:MI:SS') DATA_INSTALACAO"
            SQL += ", I.ENDERECO"
            SQL += ", I.TENSAO_NOMINAL"
            SQL += ", I.IDCODIGO_02"
            SQL += ", I.IDCODIGO_03"
            SQL += ", I.IDCODIGO_04"
            SQL += ", I.IDTIPOBEM"
            SQL += ", I.IDMATERIAL"
            SQL += ", TO_CHAR(I.DATA_IMOBILIZACAO,'YYYY-MM-DD HH24:MI:SS') DATA_IMOBILIZACAO"
            SQL += ", I.TUNI"
            SQL += " FROM E2.ICAPACITORA I"
            ' The coordinates are taken from the first vertex of SIMBOLO, so each unit gives one
            ' row. A unit with no symbol geometry gets NULL coordinates.
            ' Rows are read in source id order, so main-table keys are assigned in that order.
            SQL += " ORDER BY I.IDICAPACITORA ASC"

            ' The Oracle connection is opened on every call, and the Finally block closes it on
            ' every exit path.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                If Query_Consult_Oracle(SQL, Rst_Oracle, False, True) Then
                    With Rst_Oracle
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' The progress display is set up with 0 and the row count before the
                            ' loop, and is called with 1 and 0 once after each row.
                            If .RecordCount > 0 Then

                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' Every insert for every row belongs to this single transaction,
                                ' so a failure on any row undoes the rows already written in this
                                ' run.
                                Adodb_Connection.Execute("START TRANSACTION")

                                While Not .EOF

                                    ' A null numeric field becomes 0. For example, a null IDREGIAO
                                    ' turns the instalacao text into "1520-0", and zero ids are
                                    ' later written as NULL by the "> 0" tests.
                                    _BD_Id_Regiao = IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)
                                    _BD_Id_Capacitora = IIf(IsDBNull(.Fields("IDICAPACITORA").Value), 0, .Fields("IDICAPACITORA").Value)
                                    _BD_Id_PontoSC = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)
                                    _BD_Posicao = IIf(IsDBNull(.Fields("POSICAO").Value), 0, .Fields("POSICAO").Value)

                                    _BD_Tipo = IIf(IsDBNull(.Fields("TIPO").Value), 0, .Fields("TIPO").Value)
                                    ' A null LIGADO becomes "N", which is not "L", so the unit's
                                    ' situation is set to 2.
                                    _BD_Ligado = IIf(IsDBNull(.Fields("LIGADO").Value), "N", .Fields("LIGADO").Value)
                                    _BD_BloqueioDomingo = IIf(IsDBNull(.Fields("BLOQUEIO_DOM").Value), "N", .Fields("BLOQUEIO_DOM").Value)
                                    _BD_BloqueioSabado = IIf(IsDBNull(.Fields("BLOQUEIO_SAB").Value), "N", .Fields("BLOQUEIO_SAB").Value)
                                    _BD_LigaDateTime = IIf(IsDBNull(.Fields("HORA_LIGA").Value), Nothing, .Fields("HORA_LIGA").Value)
                                    _BD_DesligaDateTime = IIf(IsDBNull(.Fields("HORA_DESLIGA").Value), Nothing, .Fields("HORA_DESLIGA").Value)


                                    _BD_TensaoMin = IIf(IsDBNull(.Fields("TENSAO_MIN").Value), 0, .Fields("TENSAO_MIN").Value)
                                    _BD_TensaoMax = IIf(IsDBNull(.Fields("TENSAO_MAX").Value), 0, .Fields("TENSAO_MAX").Value)
                                    _BD_ElofusivelNom = IIf(IsDBNull(.Fields("ELOFUSIVEL").Value), "", .Fields("ELOFUSIVEL").Value)
                                    _BD_FasesNom = IIf(IsDBNull(.Fields("FASES").Value), "", .Fields("FASES").Value)
                                    ' The phase text is normalised before both the connection-type
                                    ' lookup and the phase count, so both of them see the same
                                    ' adjusted text.
                                    _BD_FasesNom = Ajusta_Fases_Padrao(_BD_FasesNom)
                                    _BD_CoordXsb = IIf(IsDBNull(.Fields("COORDENADAX").Value), 0, .Fields("COORDENADAX").Value)
                                    _BD_CoordYsb = IIf(IsDBNull(.Fields("COORDENADAY").Value), 0, .Fields("COORDENADAY").Value)
                                    _BD_Potencia = IIf(IsDBNull(.Fields("POTENCIA").Value), 0, .Fields("POTENCIA").Value)
                                    _BD_Angulo = IIf(IsDBNull(.Fields("ANGULO").Value), 0, .Fields("ANGULO").Value)
                                    _BD_AnguloTexto = IIf(IsDBNull(.Fields("ANGULO_TEXTO").Value), 0, .Fields("ANGULO_TEXTO").Value)
                                    _BD_AnguloUnifilar = IIf(IsDBNull(.Fields("ANGULO_UNIFILAR").Value), 0, .Fields("ANGULO_UNIFILAR").Value)

                                    _BD_Texto = IIf(IsDBNull(.Fields("TEXTO").Value), "", .Fields("TEXTO").Value)
                                    _BD_ArqSimbolo = IIf(IsDBNull(.Fields("ARQ_SIMBOLO").Value), "", .Fields("ARQ_SIMBOLO").Value)
                                    _BD_DataInstalacao_Oracle = IIf(IsDBNull(.Fields("DATA_INSTALACAO").Value), Nothing, .Fields("DATA_INSTALACAO").Value)
                                    _BD_DataHora_Oracle = IIf(IsDBNull(.Fields("DATA_HORA").Value), Nothing, .Fields("DATA_HORA").Value)
                                    _BD_Endereco = IIf(IsDBNull(.Fields("ENDERECO").Value), "", .Fields("ENDERECO").Value)
                                    _BD_TensaoNominal_Kv = IIf(IsDBNull(.Fields("TENSAO_NOMINAL").Value), 0, .Fields("TENSAO_NOMINAL").Value)
                                    _BD_Id_Tipo_Medicao_02 = IIf(IsDBNull(.Fields("IDCODIGO_02").Value), 0, .Fields("IDCODIGO_02").Value)
                                    _BD_Id_Tipo_Medicao_03 = IIf(IsDBNull(.Fields("IDCODIGO_03").Value), 0, .Fields("IDCODIGO_03").Value)
                                    _BD_Id_Tipo_Medicao_04 = IIf(IsDBNull(.Fields("IDCODIGO_04").Value), 0, .Fields("IDCODIGO_04").Value)
                                    _BD_id_tipo_bem = IIf(IsDBNull(.Fields("IDTIPOBEM").Value), 0, .Fields("IDTIPOBEM").Value)
                                    _BD_Id_Material = IIf(IsDBNull(.Fields("IDMATERIAL").Value), 0, .Fields("IDMATERIAL").Value)
                                    _BD_Data_Imobilizacao = IIf(IsDBNull(.Fields("DATA_IMOBILIZACAO").Value), Nothing, .Fields("DATA_IMOBILIZACAO").Value)
                                    _BD_Tuni = IIf(IsDBNull(.Fields("TUNI").Value), 0, .Fields("TUNI").Value)


                                    'Convertendo
                                    bl_id_tipo_grupo_tensao = 2
                                    ' The source code is passed as text. A TIPO of 3 gives "3",
                                    ' because a whole Double converts to a string with no decimal
                                    ' part.
                                    bl_id_tipo_compensador_reativo = Get_Sub_Tabelas_Conversao("tipo_compensador_reativo", _BD_Tipo.ToString, 1)
                                    bl_id_tipo_unidade = Get_Sub_Tabelas_Conversao("tipo_unidade", _BD_Tuni.ToString, 12)
                                    bl_id_tipo_unidade_seccionador = 0
                                    ' Only the exact value "L" gives 1. Every other value,
                                    ' including the "N" default, gives 2.
                                    bl_id_situacao_un_compensador_reativo = IIf(_BD_Ligado = "L", 1, 2)
                                    ' The control type is looked up from the source IDCODIGO_03
                                    ' column.
                                    bl_id_tipo_controle = Get_Sub_Tabelas_Conversao("tipo_controle", _BD_Id_Tipo_Medicao_03.ToString, 1)
                                    ' A nominal voltage below 100 is scaled by 1000 before the
                                    ' lookup, so 13.8 becomes 13800 while 13800 stays 13800. A
                                    ' null voltage stays 0.
                                    bl_id_tipo_classe_tensao = Get_Tipo_Classe_Tensao_Pelo_Valor(_BD_TensaoNominal_Kv * IIf(_BD_TensaoNominal_Kv < 100, 1000, 1))

                                    bl_id_tipo_capacidade_elodo_fusivel = Get_Sub_Tabelas_Conversao("tipo_capacidade_elo_fusivel", _BD_ElofusivelNom, 0)
                                    bl_id_tipo_potencia_reativa = Get_Tipo_Potencia_Reativa_Pelo_Valor(_BD_Potencia)
                                    ' Same calculation and lookup as the voltage class, so
                                    ' id_tipo_classe_tensao and id_tipo_tensao in the "_del" row
                                    ' always receive the same id.
                                    bl_id_tipo_tensao_un_compensador_reativo = Get_Tipo_Classe_Tensao_Pelo_Valor(_BD_TensaoNominal_Kv * IIf(_BD_TensaoNominal_Kv < 100, 1000, 1))

                                    bl_id_tipo_fase_conexao = Get_Sub_Tabelas_Conversao("tipo_fase_conexao", _BD_FasesNom, 0)
                                    ' Counts the characters left after trimming and removing "N".
                                    ' "ABCN" gives 3, "AB" gives 2, and an empty text gives 0.
                                    ' Replace is case-sensitive, so a lowercase "n" would still be
                                    ' counted.
                                    bl_qt_fases = Len(_BD_FasesNom.Trim.Replace("N", ""))



                                    ' The region written to the "_dlo" row is found through the
                                    ' notable point, not taken from the source IDREGIAO. IDREGIAO
                                    ' is used only in the instalacao and id_antigo text.
                                    bl_id_ponto_notavel_regiao = Get_Ponto_Notavel(_BD_Id_PontoSC)
                                    bl_id_regiao = Get_Ponto_Notavel_Regiao(bl_id_ponto_notavel_regiao)

                                    'Grava o Operativo
                                    SQL = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "("
                                    SQL += "`instalacao`, "
                                    SQL += "`descricao`, "
                                    SQL += "`id_tipo_grupo_tensao`, "
                                    SQL += "`id_tipo_compensador_reativo`, "
                                    SQL += "`id_tipo_unidade`, "
                                    SQL += "`id_tipo_unidade_seccionador`, "
                                    SQL += "`id_situacao_un_compensador_reativo`, "
                                    SQL += "`id_tipo_controle`, "
                                    SQL += "`dt_instalacao`, "
                                    SQL += "`banco_compensador`, "
                                    SQL += "`f_nox`, "
                                    SQL += "`f_noy`, "
                                    SQL += "`d_angulo`, "
                                    SQL += "`t_angulo`, "
                                    SQL += "`u_angulo`, "
                                    SQL += "`texto`, "
                                    SQL += "`id_antigo`, "
                                    SQL += "`arquivo_simbologia`, "
                                    SQL += "`dt_cadastro`, "
                                    SQL += "`padrao`, "
                                    SQL += "`ativo`, "
                                    SQL += "`id_usuario`, "
                                    SQL += "`ds_usuario`, "
                                    SQL += "`data_hora_usuario`) VALUES("
                                    ' instalacao and id_antigo both get
                                    ' "<IDICAPACITORA>-<IDREGIAO>". For example, 1520 and 7 give
                                    ' "1520-7". descricao is always empty.
                                    SQL += "'" & Set_String_MySql(_BD_Id_Capacitora & "-" & _BD_Id_Regiao, False) & "',"
                                    SQL += "'', "
                                    ' Each lookup id is written as a number when it is positive
                                    ' and as NULL otherwise, so a lookup result of 0 ends up as
                                    ' NULL.
                                    SQL += IIf(bl_id_tipo_grupo_tensao > 0, bl_id_tipo_grupo_tensao, "NULL") & ","
                                    SQL += IIf(bl_id_tipo_compensador_reativo > 0, bl_id_tipo_compensador_reativo, "NULL") & ","
                                    SQL += IIf(bl_id_tipo_unidade > 0, bl_id_tipo_unidade, "NULL") & ","
                                    SQL += IIf(bl_id_tipo_unidade_seccionador > 0, bl_id_tipo_unidade_seccionador, "NULL") & ","
                                    SQL += IIf(bl_id_situacao_un_compensador_reativo > 0, bl_id_situacao_un_compensador_reativo, "NULL") & ","
                                    SQL += IIf(bl_id_tipo_controle > 0, bl_id_tipo_controle, "NULL") & ","

                                    ' A missing or null installation date writes NULL to
                                    ' dt_instalacao.
                                    If _BD_DataInstalacao_Oracle <> Nothing Then
                                        SQL += "'" & Set_Date_MySql(_BD_DataInstalacao_Oracle, True) & "',"
                                    Else
                                        SQL += "NULL,"
                                    End If

                                    SQL += IIf(bl_qt_banco_capacitor > 0, bl_qt_banco_capacitor, 0) & ","
                                    SQL += Set_Double_MySql(_BD_CoordXsb) & ","
                                    SQL += Set_Double_MySql(_BD_CoordYsb) & ","
                                    SQL += Set_Double_MySql(_BD_Angulo) & ","
                                    SQL += Set_Double_MySql(_BD_AnguloTexto) & ","
                                    SQL += Set_Double_MySql(_BD_AnguloUnifilar) & ","
                                    SQL += "'" & Set_String_MySql(_BD_Texto, False) & "',"
                                    SQL += "'" & Set_String_MySql(_BD_Id_Capacitora & "-" & _BD_Id_Regiao, False) & "',"
                                    SQL += "'" & Set_String_MySql(_BD_ArqSimbolo, False) & "',"
                                    ' When DATA_HORA is missing, the MySQL server's current time
                                    ' is used, so dt_cadastro is always filled.
                                    If _BD_DataHora_Oracle <> Nothing Then
                                        SQL += "'" & Set_Date_MySql(_BD_DataHora_Oracle, True) & "',"
                                    Else
                                        SQL += "CURRENT_TIMESTAMP(),"
                                    End If
                                    ' padrao gets 0 and ativo gets 1. The output of
                                    ' Set_User_Table_Name is appended with no separator, so it
                                    ' must begin with its own comma and supply the last three user
                                    ' columns before the closing parenthesis.
                                    SQL += "0, 1"
                                    SQL += Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    Adodb_Connection.Execute(SQL)

                                    ' Read right after the main insert and before any other insert
                                    ' on this connection. Putting another insert in between would
                                    ' give the child rows the wrong key.
                                    bl_id_chave = Get_Last_Insert_ID(CO_Table_Un_Compensador_Reativo, "")

                                    ' Holds the electrical attributes under the same id as the
                                    ' main row. A failure here raises an exception, and the
                                    ' rollback then also removes the main row.
                                    SQL = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_del("
                                    SQL += "`id`, "
                                    SQL += "`id_tipo_classe_tensao`, "
                                    SQL += "`id_tipo_capacidade_elo_fusivel`, "
                                    SQL += "`id_tipo_potencia_reativa`, "
                                    SQL += "`id_tipo_tensao`, "
                                    SQL += "`id_tipo_ligacao_compensador_reativo`, "
                                    SQL += "`id_tipo_fase_conexao`, "
                                    SQL += "`qt_fases`) VALUES("
                                    SQL += bl_id_chave & ","
                                    SQL += IIf(bl_id_tipo_classe_tensao > 0, bl_id_tipo_classe_tensao, "NULL") & ","
                                    SQL += IIf(bl_id_tipo_capacidade_elodo_fusivel > 0, bl_id_tipo_capacidade_elodo_fusivel, "NULL") & ","
                                    SQL += IIf(bl_id_tipo_potencia_reativa > 0, bl_id_tipo_potencia_reativa, "NULL") & ","
                                    SQL += IIf(bl_id_tipo_tensao_un_compensador_reativo > 0, bl_id_tipo_tensao_un_compensador_reativo, "NULL") & ","
                                    SQL += IIf(bl_id_tipo_ligacao_un_compensador_reativo > 0, bl_id_tipo_ligacao_un_compensador_reativo, "NULL") & ","
                                    SQL += IIf(bl_id_tipo_fase_conexao > 0, bl_id_tipo_fase_conexao, "NULL") & ","
                                    ' The phase count is always written, even when it is 0.
                                    SQL += bl_qt_fases & ");"

                                    Adodb_Connection.Execute(SQL)

                                    ' Holds the location links under the same id. id_subestacao
                                    ' and id_alimentador are always NULL.
                                    SQL = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_dlo("
                                    SQL += "`id`, "
                                    SQL += "`id_distribuidora`, "
                                    SQL += "`id_conjunto_eletrico`, "
                                    SQL += "`id_subestacao`, "
                                    SQL += "`id_alimentador`, "
                                    SQL += "`id_un_transformador`, "
                                    SQL += "`id_proprietario`, "
                                    SQL += "`id_regiao`, "
                                    SQL += "`id_ponto_notavel`, "
                                    SQL += "`posicao`) VALUES("
                                    SQL += bl_id_chave & ","
                                    ' The distributor and owner come from module-level values, so
                                    ' they are the same for every row in the run.
                                    SQL += IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                                    SQL += IIf(bl_id_conjunto_eletrico_difener > 0, bl_id_conjunto_eletrico_difener, "NULL") & ","
                                    SQL += "NULL,"
                                    SQL += "NULL,"
                                    SQL += IIf(bl_id_un_transformador > 0, bl_id_un_transformador, "NULL") & ","
                                    SQL += IIf(idbl_id_proprietario > 0, idbl_id_proprietario, "NULL") & ","
                                    SQL += IIf(bl_id_regiao > 0, bl_id_regiao, "NULL") & ","
                                    SQL += IIf(bl_id_ponto_notavel_regiao > 0, bl_id_ponto_notavel_regiao, "NULL") & ","
                                    ' Written from the source POSICAO, where a null value becomes
                                    ' 0.
                                    SQL += Set_Double_MySql(_BD_Posicao) & ");"

                                    Adodb_Connection.Execute(SQL)

                                    ' The recordset is advanced only after all three inserts
                                    ' succeed, and the progress display advances after that.
                                    .MoveNext()
                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                End While

                                ' Runs only after the loop has consumed every row, so the MySQL
                                ' tables show either the whole import or none of it.
                                Adodb_Connection.Execute("COMMIT")

                                Call Seta_Avisos(txt_avisos, "[OK] Importação da unidade compensador reativo finaliza.")

                                Retorno = True
                            End If
                            ' The recordset is closed only when it was open, whether or not it had
                            ' rows.
                            .Close()
                        End If
                    End With
                Else
                    ' The message includes the SQL text, which at this point is still the Oracle
                    ' query.
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar." & vbNewLine & "SQL: " & SQL)

                    Retorno = False
                End If
            Else
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")

                Retorno = False
            End If

            Return Retorno
        Catch ex As Exception
            ' The last error on the Oracle connection is reported first, then the last error on
            ' the MySQL connection, and otherwise the exception text. The SQL shown is whichever
            ' statement was built last, so for an insert failure it is the failing insert.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
            Else
                Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & SQL)
            End If

            ' Undoes every row inserted in this run, after which the function reports failure.
            Adodb_Connection.Execute("ROLLBACK")

            Return False
        Finally
            ' Finally runs after either Return as well. It releases the recordset reference and
            ' closes the Oracle connection, while the shared MySQL connection stays open.
            Rst_Oracle = Nothing

            Call Disconnect_Oracle()
        End Try
    End Function


#End Region


End Module
