' Copies every regulator unit from the Oracle table E2.IREGULADORA into three MySQL tables: the
' main unit table and its "_del" and "_dlo" companions. Importa_Un_Regulador connects to Oracle,
' reads all units in one query and walks the recordset inside a single MySQL transaction. Each
' row's fields are null-defaulted and mapped to lookup ids through the conversion helpers. The row
' is then written as one main insert followed by two companion inserts keyed by the id that main
' insert produced. The same MySQL connection (Adodb_Connection) carries the transaction and all
' the inserts, and progress and messages go to the controls passed in.
Imports Falcon_Sup
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand

Partial Module ModImportacao

    ''' <summary>
    ''' Returns True when the import completes, and also when the query opens no rows or the
    ''' recordset is not open, because Status starts True and only the connect and query failures
    ''' set it False. The progress and message controls are only passed on to Progress_Bars and
    ''' Seta_Avisos.
    ''' </summary>
    Public Function Importa_Un_Regulador(ByRef txt_avisos As TextBox,
                                        ByRef Barra_Progresso As ToolStripProgressBar,
                                        ByRef Percentural As ToolStripStatusLabel,
                                        ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' Starts True. Only a failed Oracle connection or a failed query sets it False; an
        ' exception returns False directly from the Catch block.
        Dim Status As Boolean = True

        Dim Idireguladora As Double = 0
        Dim Idregiao As Double = 0
        Dim Posicao As Integer = 0
        Dim Idpontosc As Double = 0
        Dim Idpontosc_fonte As Double = 0
        Dim Posicao_fonte As Integer = 0
        Dim Fases_un_regulador As String = ""
        Dim Tipo_regulador As Integer = 0
        Dim Ligado As String = ""
        Dim Ligacao_regulador As Integer = 0
        Dim Vl_tp_primario_un_regulador As Double = 0
        Dim Vl_tensao_referencia_un_regulador As Double = 0
        Dim Vl_tensao_minima_un_regulador As Double = 0
        Dim Vl_tensao_maxima_un_regulador As Double = 0
        Dim Vl_tp_secundario_un_regulador As Double = 0
        Dim Vl_tc_primario_un_regulador As Double = 0
        Dim Vl_tc_secundario_un_regulado As Double = 0
        Dim Vl_r_un_regulador As Double = 0
        Dim Vl_x_un_regulador As Double = 0
        Dim Tipo_temporizador_regulador As String = ""
        Dim Nr_degraus_elevar_un_regulador As Integer = 0
        Dim Nr_degraus_abaixar_un_regulador As Integer = 0
        Dim Perc_elevar_un_regulador As Double = 0
        Dim Perc_abaixar_un_regulador As Double = 0
        Dim Nr_retardo_un_regulador As Integer = 0
        Dim Nivel_tensao_un_regulador As Double = 0
        Dim Largura_faixa_un_regulador As Double = 0
        Dim Angulo_horizontal_un_religador As Integer = 0
        Dim Angulo_texto_un_regulador As Integer = 0
        Dim Ds_texto_un_regulador As String = ""
        Dim Usuario_un_regulador As String = ""
        ' A NULL source date leaves these at the Date default (Nothing), which the insert checks
        ' to choose between a date literal and a fallback.
        Dim Data_hora_un_regulador As Date = Nothing
        Dim Data_instalacao As Date = Nothing
        Dim Endereco As String = ""
        Dim Gid As Integer = 0
        Dim Fonte_simbolo As Integer = 0
        Dim Desenha_unifilar_regulador As String = ""
        Dim X_unifilar_regulador As Double = 0
        Dim Y_unifilar_regulador As Double = 0
        Dim Angulo_unifilar_regulador As Integer = 0
        Dim Arq_simbology_regulador As String = ""
        Dim Tipo_regra_simb_regulador As String = ""
        Dim X_simb As Double = 0
        Dim Y_simb As Double = 0
        Dim Nr_placa As String = ""
        Dim Id_un_regulador As Double = 0
        Dim Id_tipo_grupo_tensao As Double = 0
        Dim Id_tipo_unidade As Double = 0
        Dim Id_situacao_un_regulador As Double = 0
        Dim Id_tipo_operacao_regulador As Double = 0
        Dim Banco_regulador As Integer = 0
        Dim Id_tipo_potencia_aparente As Double = 0
        Dim Id_tipo_classe_tensao As Double = 0
        Dim Id_tipo_tensao As Double = 0
        Dim Id_tipo_corrente As Double = 0
        Dim Id_tipo_fase_conexao As Double = 0
        Dim Id_tipo_ligacao_regulador As Double = 0
        Dim Id_relacao_corrente_primario As Double = 0
        Dim Id_relacao_corrente_secundario As Double = 0
        Dim Id_relacao_potencia_primario As Double = 0
        Dim Id_relacao_potencia_secundario As Double = 0
        Dim Fx_bloqueio As Double = 0
        Dim Id_tipo_temporizador_regulador As Double = 0
        Dim Temporizacao As Double = 0
        Dim Insensibilidade As Double = 0
        Dim Qt_degraus As Integer = 0
        Dim FX_Regulacao As Double = 0
        Dim Cq_resistivo As Double = 0
        Dim Cq_reativo As Double = 0
        Dim Utiliza_limitador_tensao As Integer = 0
        Dim Vl_minima_tensao As Double = 0
        Dim Vl_maxima_tensao As Double = 0
        Dim Id_situacao As Integer = 0
        Dim Ds_situacao As String = ""
        Dim Id_estagio_validacao As Integer = 0
        Dim Ds_estagio_validacao As String = ""
        Dim Qt_fases As Integer = 0
        Dim Id_ponto_notavel As Double = 0
        Dim Id_ponto_notavel_fonte As Double = 0
        Dim Id_proprietario As Double = 0
        Dim Id_regiao_missao As Double = 0

        ' Holds the last statement built, either the Oracle select or the most recent insert, so
        ' the error messages in Catch show the statement that was being prepared when the failure
        ' happened.
        Dim SQL As String = ""

        ' Filled by Query_Consult_Oracle and dropped in Finally, whatever the outcome.
        Dim Rst_Oracle As ADODB.Recordset : Rst_Oracle = New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Importando unidade regulador")

            ' DISTINCT only drops rows that are identical in every selected column.
            SQL = "SELECT DISTINCT "
            SQL &= "  I.IDIREGULADORA"
            SQL &= ", I.IDREGIAO"
            SQL &= ", I.POSICAO"
            SQL &= ", I.IDPONTOSC"
            SQL &= ", I.IDPONTOSC_FONTE"
            SQL &= ", I.POSICAOFONTE"
            SQL &= ", I.FASES"
            SQL &= ", I.TIPO"
            SQL &= ", I.LIGADO"
            SQL &= ", I.LIGACAO"
            SQL &= ", I.TP_PRIMARIO"
            SQL &= ", I.TENSAO_REFERENCIA"
            SQL &= ", I.TENSAO_MIN"
            SQL &= ", I.TENSAO_MAX"
            SQL &= ", I.TP_SECUNDARIO"
            SQL &= ", I.TC_PRIMARIO"
            SQL &= ", I.TC_SECUNDARIO"
            SQL &= ", I.RESISTENCIA"
            SQL &= ", I.REATANCIA"
            SQL &= ", I.OPERACAO"
            SQL &= ", I.DEGRAUS_ELEVAR"
            SQL &= ", I.DEGRAUS_ABAIXAR"
            SQL &= ", I.PERC_ELEVAR"
            SQL &= ", I.PERC_ABAIXAR"
            SQL &= ", I.RETARDO"
            SQL &= ", I.NIVEL_TENSAO"
            SQL &= ", I.LARGURA_FAIXA"
            SQL &= ", I.ANGULO"
            SQL &= ", I.ANGULO_TEXTO"
            SQL &= ", I.TEXTO"
            SQL &= ", I.USUARIO"
            ' TO_CHAR returns these dates as text in the form 'YYYY-MM-DD HH24:MI:SS'. The text is
            ' converted to Date when it is assigned to Data_hora_un_regulador and Data_instalacao.
            SQL &= ", TO_CHAR(I.DATA_HORA,'YYYY-MM-DD HH24:MI:SS') DATA_HORA"
            SQL &= ", TO_CHAR(I.DATA_INSTALACAO,'YYYY-MM-DD HH24:MI:SS') DATA_INSTALACAO"
            SQL &= ", I.ENDERECO"
            SQL &= ", I.GID"
            SQL &= ", I.FONTE_SIMBOLO"
            SQL &= ", I.DESENHA_UNIFILAR"
            SQL &= ", I.X_UNIFILAR"
            SQL &= ", I.Y_UNIFILAR"
            SQL &= ", I.ANGULO_UNIFILAR"
            SQL &= ", I.ARQ_SIMBOLO"
            SQL &= ", I.TIPO_REGRA_SIMB"
            SQL &= ", (SELECT T.X FROM TABLE(SDO_UTIL.GETVERTICES(I.SIMBOLO)) T WHERE T.ID = 1) COORDENADAX"
            SQL &= ", (SELECT T.Y FROM TABLE(SDO_UTIL.GETVERTICES(I.SIMBOLO)) T WHERE T.ID = 1) COORDENADAY"
            ' The coordinates are taken from the first vertex of SIMBOLO, so each unit gives one
            ' row. A unit with no symbol geometry gets NULL coordinates.
            SQL &= " FROM E2.IREGULADORA I "
            ' Rows are read, and therefore inserted into MySQL, in ascending IDIREGULADORA order.
            SQL &= "ORDER BY I.IDIREGULADORA ASC"

            ' Connects using the module-level Oracle settings. If the connection fails, only the
            ' "Não foi possível conectar." message is written and False is returned.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                ' On failure the full select text is echoed to the message box.
                If Query_Consult_Oracle(SQL, Rst_Oracle, False, True) Then

                    With Rst_Oracle

                        ' A recordset that is not open skips the whole import and is not closed
                        ' here.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                ' The progress bar is sized from RecordCount, one row per unit.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                'inicia transação
                                Adodb_Connection.Execute("START TRANSACTION")

                                ' Runs between the START TRANSACTION above and the COMMIT below,
                                ' so the three inserts for every unit are committed together. Any
                                ' exception leaves the loop through Catch, which issues ROLLBACK
                                ' instead.
                                Do While Not .EOF

                                    ' Every field is read with the same pattern: DBNull becomes 0
                                    ' or "", otherwise the value is converted on assignment to the
                                    ' variable's type. IIf evaluates both branches, so .Value is
                                    ' read even when it is null; the null-safe choice comes only
                                    ' from the IsDBNull test.
                                    Idireguladora = IIf(IsDBNull(.Fields("IDIREGULADORA").Value), 0, .Fields("IDIREGULADORA").Value)
                                    Idregiao = IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)
                                    Posicao = IIf(IsDBNull(.Fields("POSICAO").Value), 0, .Fields("POSICAO").Value)
                                    ' Idpontosc and Idpontosc_fonte hold the point ids IDPONTOSC and
                                    ' IDPONTOSC_FONTE, not coordinates. The symbol position comes from
                                    ' COORDENADAX and COORDENADAY in X_simb and Y_simb.
                                    Idpontosc = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)
                                    Idpontosc_fonte = IIf(IsDBNull(.Fields("IDPONTOSC_FONTE").Value), 0, .Fields("IDPONTOSC_FONTE").Value)
                                    Posicao_fonte = IIf(IsDBNull(.Fields("POSICAOFONTE").Value), 0, .Fields("POSICAOFONTE").Value)
                                    Fases_un_regulador = IIf(IsDBNull(.Fields("FASES").Value), "", .Fields("FASES").Value)
                                    Tipo_regulador = IIf(IsDBNull(.Fields("TIPO").Value), 0, .Fields("TIPO").Value)
                                    Ligado = IIf(IsDBNull(.Fields("LIGADO").Value), "", .Fields("LIGADO").Value)
                                    Ligacao_regulador = IIf(IsDBNull(.Fields("LIGACAO").Value), 0, .Fields("LIGACAO").Value)
                                    Vl_tp_primario_un_regulador = IIf(IsDBNull(.Fields("TP_PRIMARIO").Value), 0, .Fields("TP_PRIMARIO").Value)
                                    Vl_tensao_referencia_un_regulador = IIf(IsDBNull(.Fields("TENSAO_REFERENCIA").Value), 0, .Fields("TENSAO_REFERENCIA").Value)
                                    Vl_tensao_minima_un_regulador = IIf(IsDBNull(.Fields("TENSAO_MIN").Value), 0, .Fields("TENSAO_MIN").Value)
                                    Vl_tensao_maxima_un_regulador = IIf(IsDBNull(.Fields("TENSAO_MAX").Value), 0, .Fields("TENSAO_MAX").Value)
                                    Vl_tp_secundario_un_regulador = IIf(IsDBNull(.Fields("TP_SECUNDARIO").Value), 0, .Fields("TP_SECUNDARIO").Value)
                                    Vl_tc_primario_un_regulador = IIf(IsDBNull(.Fields("TC_PRIMARIO").Value), 0, .Fields("TC_PRIMARIO").Value)
                                    Vl_tc_secundario_un_regulado = IIf(IsDBNull(.Fields("TC_SECUNDARIO").Value), 0, .Fields("TC_SECUNDARIO").Value)
                                    Vl_r_un_regulador = IIf(IsDBNull(.Fields("RESISTENCIA").Value), 0, .Fields("RESISTENCIA").Value)
                                    Vl_x_un_regulador = IIf(IsDBNull(.Fields("REATANCIA").Value), 0, .Fields("REATANCIA").Value)
                                    ' The OPERACAO column feeds the timer type, not the operation
                                    ' type; Id_tipo_operacao_regulador is fixed further down.
                                    Tipo_temporizador_regulador = IIf(IsDBNull(.Fields("OPERACAO").Value), "", .Fields("OPERACAO").Value)
                                    Nr_degraus_elevar_un_regulador = IIf(IsDBNull(.Fields("DEGRAUS_ELEVAR").Value), 0, .Fields("DEGRAUS_ELEVAR").Value)
                                    Nr_degraus_abaixar_un_regulador = IIf(IsDBNull(.Fields("DEGRAUS_ABAIXAR").Value), 0, .Fields("DEGRAUS_ABAIXAR").Value)
                                    Perc_elevar_un_regulador = IIf(IsDBNull(.Fields("PERC_ELEVAR").Value), 0, .Fields("PERC_ELEVAR").Value)
                                    Perc_abaixar_un_regulador = IIf(IsDBNull(.Fields("PERC_ABAIXAR").Value), 0, .Fields("PERC_ABAIXAR").Value)
                                    Nr_retardo_un_regulador = IIf(IsDBNull(.Fields("RETARDO").Value), 0, .Fields("RETARDO").Value)
                                    Nivel_tensao_un_regulador = IIf(IsDBNull(.Fields("NIVEL_TENSAO").Value), 0, .Fields("NIVEL_TENSAO").Value)
                                    Largura_faixa_un_regulador = IIf(IsDBNull(.Fields("LARGURA_FAIXA").Value), 0, .Fields("LARGURA_FAIXA").Value)
                                    Angulo_horizontal_un_religador = IIf(IsDBNull(.Fields("ANGULO").Value), 0, .Fields("ANGULO").Value)
                                    Angulo_texto_un_regulador = IIf(IsDBNull(.Fields("ANGULO_TEXTO").Value), 0, .Fields("ANGULO_TEXTO").Value)
                                    Ds_texto_un_regulador = IIf(IsDBNull(.Fields("TEXTO").Value), "", .Fields("TEXTO").Value)
                                    Usuario_un_regulador = IIf(IsDBNull(.Fields("USUARIO").Value), "", .Fields("USUARIO").Value)
                                    Data_hora_un_regulador = IIf(IsDBNull(.Fields("DATA_HORA").Value), Nothing, .Fields("DATA_HORA").Value)
                                    Data_instalacao = IIf(IsDBNull(.Fields("DATA_INSTALACAO").Value), Nothing, .Fields("DATA_INSTALACAO").Value)
                                    Endereco = IIf(IsDBNull(.Fields("ENDERECO").Value), "", .Fields("ENDERECO").Value)
                                    Gid = IIf(IsDBNull(.Fields("GID").Value), 0, .Fields("GID").Value)
                                    Fonte_simbolo = IIf(IsDBNull(.Fields("FONTE_SIMBOLO").Value), 0, .Fields("FONTE_SIMBOLO").Value)
                                    Desenha_unifilar_regulador = IIf(IsDBNull(.Fields("DESENHA_UNIFILAR").Value), "", .Fields("DESENHA_UNIFILAR").Value)
                                    X_unifilar_regulador = IIf(IsDBNull(.Fields("X_UNIFILAR").Value), 0, .Fields("X_UNIFILAR").Value)
                                    Y_unifilar_regulador = IIf(IsDBNull(.Fields("Y_UNIFILAR").Value), 0, .Fields("Y_UNIFILAR").Value)
                                    Angulo_unifilar_regulador = IIf(IsDBNull(.Fields("ANGULO_UNIFILAR").Value), 0, .Fields("ANGULO_UNIFILAR").Value)
                                    Arq_simbology_regulador = IIf(IsDBNull(.Fields("ARQ_SIMBOLO").Value), "", .Fields("ARQ_SIMBOLO").Value)
                                    Tipo_regra_simb_regulador = IIf(IsDBNull(.Fields("TIPO_REGRA_SIMB").Value), "", .Fields("TIPO_REGRA_SIMB").Value)
                                    ' Zero when the unit has no symbol vertex, so such units are
                                    ' written at f_nox = 0 and f_noy = 0.
                                    X_simb = IIf(IsDBNull(.Fields("COORDENADAX").Value), 0, .Fields("COORDENADAX").Value)
                                    Y_simb = IIf(IsDBNull(.Fields("COORDENADAY").Value), 0, .Fields("COORDENADAY").Value)
                                    ' A fixed value for every unit, not read from the source row.
                                    ' The same holds for Id_tipo_operacao_regulador,
                                    ' Banco_regulador, Id_tipo_potencia_aparente and
                                    ' Id_proprietario.
                                    Id_tipo_grupo_tensao = 2
                                    ' Only TIPO = 1 maps to 15; any other value, including a NULL
                                    ' read as 0, maps to 14. For example, TIPO 1 gives 15 and TIPO
                                    ' 2 gives 14.
                                    Id_tipo_unidade = IIf(Tipo_regulador = 1, 15, 14)
                                    ' Case-insensitive: "S" or "s" gives 1, and anything else,
                                    ' including an empty string from a NULL LIGADO, gives 2.
                                    Id_situacao_un_regulador = IIf(Ligado.ToUpper = "S", 1, 2)
                                    Id_tipo_operacao_regulador = 1
                                    Banco_regulador = 0
                                    Id_tipo_potencia_aparente = 1
                                    ' The lookup table name is a constant with a suffix appended,
                                    ' here "_un_regulador". The key is the primary
                                    ' voltage-transformer value. A result of 0 or less ends up as
                                    ' NULL in the "_del" insert.
                                    Id_tipo_classe_tensao = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Classe_Tensao & "_un_regulador", Vl_tp_primario_un_regulador, 1)
                                    Id_tipo_tensao = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Tensao & "_un_regulador", Vl_tensao_referencia_un_regulador, 1)
                                    Id_tipo_corrente = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Corrente & "_un_regulador", Vl_tc_primario_un_regulador, 1)
                                    ' The key here is the FASES text, not a number. Qt_fases on
                                    ' the next line is derived from this id, so this lookup must
                                    ' run first.
                                    Id_tipo_fase_conexao = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Fase_Conexao, Fases_un_regulador, 1)
                                    Qt_fases = Get_Qt_Fases(Id_tipo_fase_conexao)
                                    Id_tipo_ligacao_regulador = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Ligacao_Regulador, Ligacao_regulador, 1)
                                    ' The primary and secondary current ratios use the TC values
                                    ' and separate suffixed tables. The power ratios below use the
                                    ' TP values in the same way.
                                    Id_relacao_corrente_primario = Get_Sub_Tabelas_Conversao(CO_Table_Relacao_Corrente & "_primario_regulador", Vl_tc_primario_un_regulador, 1)
                                    Id_relacao_corrente_secundario = Get_Sub_Tabelas_Conversao(CO_Table_Relacao_Corrente & "_Secundario_Regulador", Vl_tc_secundario_un_regulado, 1)
                                    Id_relacao_potencia_primario = Get_Sub_Tabelas_Conversao(CO_Table_Relacao_Potencia & "_primario_regulador", Vl_tp_primario_un_regulador, 1)
                                    Id_relacao_potencia_secundario = Get_Sub_Tabelas_Conversao(CO_Table_Relacao_Potencia & "_Secundario_Regulador", Vl_tp_secundario_un_regulador, 1)
                                    Id_tipo_temporizador_regulador = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Temporizador_Regulador, Tipo_temporizador_regulador, 1)
                                    ' The remaining settings are copied straight across.
                                    ' Fx_bloqueio comes from LARGURA_FAIXA, Temporizacao from
                                    ' RETARDO, FX_Regulacao from NIVEL_TENSAO and the compensation
                                    ' values from RESISTENCIA and REATANCIA.
                                    Fx_bloqueio = Largura_faixa_un_regulador
                                    Temporizacao = Nr_retardo_un_regulador
                                    Insensibilidade = 0
                                    ' Only the raise-step count feeds Qt_degraus.
                                    Qt_degraus = Nr_degraus_elevar_un_regulador
                                    FX_Regulacao = Nivel_tensao_un_regulador
                                    Cq_resistivo = Vl_r_un_regulador
                                    Cq_reativo = Vl_x_un_regulador
                                    Utiliza_limitador_tensao = 0
                                    Vl_minima_tensao = Vl_tensao_minima_un_regulador
                                    Vl_maxima_tensao = Vl_tensao_maxima_un_regulador
                                    ' Reset for each row and not used by any of the three inserts
                                    ' below.
                                    Id_situacao = 0
                                    Ds_situacao = ""
                                    Id_estagio_validacao = 0
                                    Ds_estagio_validacao = ""
                                    ' Both source point ids, the load point and the source-side
                                    ' point, are translated into point ids in the target database.
                                    Id_ponto_notavel = Get_Ponto_Notavel(Idpontosc)
                                    Id_ponto_notavel_fonte = Get_Ponto_Notavel(Idpontosc_fonte)
                                    ' Id_regiao_missao depends on Id_ponto_notavel, not on the source
                                    ' IDREGIAO.
                                    Id_regiao_missao = Get_Ponto_Notavel_Regiao(Id_ponto_notavel)
                                    Id_proprietario = 1
                                    ' The main row. Its column list must stay in the same order as
                                    ' the values appended from here down to the closing
                                    ' parenthesis.
                                    SQL = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Regulador & "(" & _
                                                "`instalacao`, " & _
                                                "`descricao`, " & _
                                                "`id_tipo_grupo_tensao`, " & _
                                                "`id_tipo_unidade`, " & _
                                                "`id_situacao_un_regulador`, " & _
                                                "`id_tipo_operacao_regulador`, " & _
                                                "`dt_instalacao`, " & _
                                                "`banco_regulador`, " & _
                                                "`f_nox`, " & _
                                                "`f_noy`, " & _
                                                "`d_angulo`, " & _
                                                "`t_angulo`, " & _
                                                "`u_angulo`, " & _
                                                "`texto`, " & _
                                                "`id_antigo`, " & _
                                                "`arquivo_simbologia`, " & _
                                                "`dt_cadastro`, " & _
                                                "`padrao`, " & _
                                                "`ativo`, " & _
                                                "`id_usuario`, " & _
                                                "`ds_usuario`, " & _
                                                "`data_hora_usuario`) " & _
                                                "VALUES("
                                    ' The installation key joins the unit id and the region id.
                                    ' For example, IDIREGULADORA 123 with IDREGIAO 4 gives
                                    ' '123-4'. A NULL id becomes 0, so a missing region gives
                                    ' '123-0'.
                                    SQL &= "'" & Set_String_MySql(CStr(Idireguladora) & "-" & CStr(Idregiao), False) & "',"
                                    SQL &= "'" & Set_String_MySql(Endereco, False) & "',"
                                    ' Ids of 0 or less are written as the SQL word NULL rather
                                    ' than as a number. This rule is applied to every lookup id in
                                    ' the three inserts.
                                    SQL &= IIf(Id_tipo_grupo_tensao > 0, Id_tipo_grupo_tensao, "NULL") & ","
                                    SQL &= IIf(Id_tipo_unidade > 0, Id_tipo_unidade, "NULL") & ","
                                    SQL &= IIf(Id_situacao_un_regulador > 0, Id_situacao_un_regulador, "NULL") & ","
                                    SQL &= IIf(Id_tipo_operacao_regulador > 0, Id_tipo_operacao_regulador, "NULL") & ","
                                    ' Compares against the Date default, so a NULL DATA_INSTALACAO
                                    ' writes NULL to dt_instalacao.
                                    If Data_instalacao <> Nothing Then
                                        SQL &= "'" & Set_Date_MySql(Data_instalacao, True) & "',"
                                    Else
                                        SQL &= "NULL,"
                                    End If
                                    SQL &= CStr(Banco_regulador) & ","
                                    ' Coordinates go through Set_Double_MySql rather than CStr,
                                    ' unlike the integer angles below.
                                    SQL &= Set_Double_MySql(X_simb) & ","
                                    SQL &= Set_Double_MySql(Y_simb) & ","
                                    SQL &= CStr(Angulo_horizontal_un_religador) & ","
                                    SQL &= CStr(Angulo_texto_un_regulador) & ","
                                    SQL &= CStr(Angulo_unifilar_regulador) & ","
                                    SQL &= "'" & Set_String_MySql(Ds_texto_un_regulador, False) & "',"
                                    ' id_antigo receives the same '123-4' style key as instalacao,
                                    ' which links the target row back to its source unit.
                                    SQL &= "'" & Set_String_MySql(CStr(Idireguladora) & "-" & CStr(Idregiao), False) & "',"
                                    SQL &= "'" & Set_String_MySql(Arq_simbology_regulador, False) & "',"
                                    ' dt_cadastro takes the source DATA_HORA. When that is NULL,
                                    ' it falls back to the server time at insert.
                                    If Data_hora_un_regulador <> Nothing Then
                                        SQL &= "'" & Set_Date_MySql(Data_hora_un_regulador, True) & "',"
                                    Else
                                        SQL &= "CURRENT_TIMESTAMP(),"
                                    End If
                                    ' Fills padrao with 0 and ativo with 1 for every unit.
                                    SQL &= "0, 1"
                                    ' The text from Set_User_Table_Name follows "1" directly, with
                                    ' no comma added here, and must supply the values for
                                    ' id_usuario, ds_usuario and data_hora_usuario before the
                                    ' closing parenthesis.
                                    SQL &= Set_User_Table_Name(User_Table_Insert, "") & ");"
                                    'executa comando
                                    Adodb_Connection.Execute(SQL)
                                    'Carrega o último ID inserido.
                                    Id_un_regulador = Get_Last_Insert_ID(CO_Table_Un_Regulador, "")

                                    'insere a tabela delete
                                    SQL = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Regulador & "_del(" & _
                                                "`id`, " & _
                                                "`id_tipo_potencia_aparente`, " & _
                                                "`id_tipo_classe_tensao`, " & _
                                                "`id_tipo_tensao`, " & _
                                                "`id_tipo_corrente`, " & _
                                                "`id_tipo_fase_conexao`, " & _
                                                "`id_tipo_ligacao_regulador`, " & _
                                                "`id_relacao_corrente_primario`, " & _
                                                "`id_relacao_corrente_secundario`, " & _
                                                "`id_relacao_potencia_primario`, " & _
                                                "`id_relacao_potencia_secundario`, " & _
                                                "`id_tipo_temporizador_regulador`, " & _
                                                "`fx_bloqueio`, " & _
                                                "`temporizacao`, " & _
                                                "`insensibilidade`, " & _
                                                "`qt_degraus`, " & _
                                                "`fx_regulacao`, " & _
                                                "`vl_r`, " & _
                                                "`vl_xhl`, " & _
                                                "`utiliza_limitador_tensao`, " & _
                                                "`vl_minima_tensao`, " & _
                                                "`vl_maxima_tensao`, " & _
                                                "`cq_resistivo`, " & _
                                                "`cq_resistivo_polo`, " & _
                                                "`cq_reativo`, " & _
                                                "`cq_reativo_polo`, " & _
                                                "`qt_fases`) " & _
                                                "VALUES("
                                    ' This is the id returned by Get_Last_Insert_ID right after
                                    ' the main insert. It keys both the "_del" row and the "_dlo"
                                    ' row, so the main insert has to run and succeed before either
                                    ' of them is built.
                                    SQL &= CStr(Id_un_regulador) & ","
                                    ' Always 1 for this unit type, so this column is never NULL.
                                    SQL &= IIf(Id_tipo_potencia_aparente > 0, Id_tipo_potencia_aparente, "NULL") & ","
                                    SQL &= IIf(Id_tipo_classe_tensao > 0, Id_tipo_classe_tensao, "NULL") & ","
                                    SQL &= IIf(Id_tipo_tensao > 0, Id_tipo_tensao, "NULL") & ","
                                    SQL &= IIf(Id_tipo_corrente > 0, Id_tipo_corrente, "NULL") & ","
                                    SQL &= IIf(Id_tipo_fase_conexao > 0, Id_tipo_fase_conexao, "NULL") & ","
                                    SQL &= IIf(Id_tipo_ligacao_regulador > 0, Id_tipo_ligacao_regulador, "NULL") & ","
                                    SQL &= IIf(Id_relacao_corrente_primario > 0, Id_relacao_corrente_primario, "NULL") & ","
                                    SQL &= IIf(Id_relacao_corrente_secundario > 0, Id_relacao_corrente_secundario, "NULL") & ","
                                    SQL &= IIf(Id_relacao_potencia_primario > 0, Id_relacao_potencia_primario, "NULL") & ","
                                    SQL &= IIf(Id_relacao_potencia_secundario > 0, Id_relacao_potencia_secundario, "NULL") & ","
                                    SQL &= IIf(Id_tipo_temporizador_regulador > 0, Id_tipo_temporizador_regulador, "NULL") & ","
                                    ' Values written in the order fx_bloqueio, temporizacao,
                                    ' insensibilidade. Insensibilidade is always 0.
                                    SQL &= Set_Double_MySql(Fx_bloqueio) & ","
                                    SQL &= Set_Double_MySql(Temporizacao) & ","
                                    SQL &= Set_Double_MySql(Insensibilidade) & ","
                                    ' An integer step count, written with CStr.
                                    SQL &= CStr(Qt_degraus) & ","
                                    SQL &= Set_Double_MySql(FX_Regulacao) & ","
                                    '// vl_r e vl_xhl: a unidade legada não os traz.
                                    SQL &= "0,0,"
                                    ' Always 0; the minimum and maximum voltages that follow are
                                    ' written anyway.
                                    SQL &= CStr(Utiliza_limitador_tensao) & ","
                                    SQL &= Set_Double_MySql(Vl_minima_tensao) & ","
                                    SQL &= Set_Double_MySql(Vl_maxima_tensao) & ","
                                    '// cq_resistivo e cq_reativo, cada um seguido do seu polo (sem origem).
                                    SQL &= Set_Double_MySql(Cq_resistivo) & ",0,"
                                    SQL &= Set_Double_MySql(Cq_reativo) & ",0,"
                                    ' The phase count comes from Get_Qt_Fases on the
                                    ' phase-connection id, not from the FASES text directly.
                                    SQL &= CStr(Qt_fases) & ");"
                                    'executa comando
                                    Adodb_Connection.Execute(SQL)

                                    'insere a tabela dlo
                                    SQL = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Regulador & "_dlo(" & _
                                                "`id`, " & _
                                                "`id_distribuidora`, " & _
                                                "`id_conjunto_eletrico`, " & _
                                                "`id_subestacao`, " & _
                                                "`id_alimentador`, " & _
                                                "`id_proprietario`, " & _
                                                "`id_regiao`, " & _
                                                "`id_ponto_notavel_2`, " & _
                                                "`posicao_2`, " & _
                                                "`id_ponto_notavel_1`, " & _
                                                "`posicao_1`, " & _
                                                "`nr_placa`) " & _
                                                "VALUES("
                                    ' The "_dlo" row reuses the same new id, so every unit ends
                                    ' with exactly one row in each of the three tables.
                                    SQL &= CStr(Id_un_regulador) & ","
                                    ' idbl_id_distribuidora is not a local variable. It is the
                                    ' same value for every unit in the run, and 0 or less writes
                                    ' NULL.
                                    SQL &= IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                                    ' id_conjunto_eletrico, id_subestacao and id_alimentador are
                                    ' always NULL.
                                    SQL &= "NULL,"
                                    SQL &= "NULL,"
                                    SQL &= "NULL,"
                                    SQL &= IIf(Id_proprietario > 0, Id_proprietario, "NULL") & ","
                                    ' The region comes from Get_Ponto_Notavel_Regiao on the
                                    ' load-side point. A point that did not resolve to a positive
                                    ' id gives no region unless that helper returns one for it.
                                    SQL &= IIf(Id_regiao_missao > 0, Id_regiao_missao, "NULL") & ","
                                    ' Point 2 is the load side, from IDPONTOSC with POSICAO; point
                                    ' 1 is the source side, from IDPONTOSC_FONTE with
                                    ' POSICAOFONTE. For example, IDPONTOSC 500 at POSICAO 1 lands
                                    ' in id_ponto_notavel_2 and posicao_2.
                                    SQL &= IIf(Id_ponto_notavel > 0, Id_ponto_notavel, "NULL") & ","
                                    ' A position is written even when its point is NULL; a NULL
                                    ' source position is written as 0.
                                    SQL &= CStr(Posicao) & ","
                                    SQL &= IIf(Id_ponto_notavel_fonte > 0, Id_ponto_notavel_fonte, "NULL") & ","
                                    SQL &= CStr(Posicao_fonte) & ","
                                    ' Nr_placa is never assigned after its declaration, so this
                                    ' column gets whatever Set_String_MySql returns for an empty
                                    ' string.
                                    SQL &= "'" & Set_String_MySql(Nr_placa, False) & "');"
                                    Adodb_Connection.Execute(SQL)

                                    ' Advance the recordset only after all three inserts for the
                                    ' current unit have run.
                                    .MoveNext()

                                    ' The first Progress_Bars call passes the RecordCount total;
                                    ' each call here passes 1 after a unit is written.
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                                'fecha a transaçao no sql
                                Adodb_Connection.Execute("COMMIT")

                                ' Reached only after COMMIT, so the OK message is never shown for
                                ' a partial import.
                                Seta_Avisos(txt_avisos, "[OK] Importação da unidade regulador finaliza.")

                                Status = True

                            End If

                            ' Closed only on the open-state branch. Clearing the reference and
                            ' disconnecting happen in Finally.
                            .Close()

                        End If

                    End With

                Else

                    ' The message includes the select text, because SQL still holds the query at
                    ' this point.
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar." & vbCrLf & "SQL: " & SQL)

                    Status = False
                End If
            Else

                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")

                Status = False

            End If

            ' Finally still runs after this Return, so Oracle is disconnected on every path.
            Return Status

        Catch ex As Exception

            ' The Oracle connection's error list is checked first, then the MySQL connection's,
            ' then the .NET exception. Only the last entry in the chosen list is reported.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
            Else
                ' SQL here is the text of the statement being built or run when the exception was
                ' raised. It may be an insert for a particular unit, which identifies the failing
                ' row through its '123-4' style key.
                Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL)
            End If

            'se houver erro, aborta transação
            Adodb_Connection.Execute("ROLLBACK")

            ' Returned after ROLLBACK has discarded every insert made since START TRANSACTION, so
            ' no unit from this run is kept.
            Return False

        Finally

            'limpa objetos
            Rst_Oracle = Nothing

            'desconecta oracle
            Disconnect_Oracle()

        End Try

    End Function

End Module
