' Copies every transformer equipment record from the Oracle table E2.EQ_TRANSFORMADOR into the
' Falcon MySQL schema, writing four rows for each source record: a main equipment row, then
' `_del`, `_dlo` and `_pat` detail rows. Every source record is read, its nulls are replaced with
' defaults, and its codes are translated through the conversion lookups. The main row is inserted
' first because its new id keys the three detail rows. All rows of the import share one MySQL
' transaction, committed after the last record and rolled back on any exception. Progress and
' outcome messages go to the supplied text box and status strip.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Cad.ModConversao
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sys.Mod_Rotinas_Sistema
Imports Falcon_Sys.Forms
Imports ADODB
Imports System.Windows.Forms
Imports Falcon_Sup
Imports Falcon_Rel

Partial Public Module ModImportacao
    ''' <summary>
    ''' Returns True when the import finishes or when there is nothing to import, and False when the
    ''' Oracle connection or query fails or any exception is raised. The controls are only passed on
    ''' to Seta_Avisos and Progress_Bars for messages and progress display.
    ''' </summary>
    Public Function Importa_Eq_Transformador(ByRef txt_avisos As TextBox, _
                                   ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar, _
                                   ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel, _
                                   ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel) As Boolean

        ' Starts as True, so the function still returns True when the recordset is not open or has
        ' no rows, even though nothing is imported then.
        Dim boo_retorno As Boolean = True

        ' Source-side values, overwritten on each pass of the loop. A database null becomes 0, an
        ' empty string or the default Date, and those defaults are later turned into SQL NULL by
        ' the "> 0" and "<> Nothing" tests.
        Dim dbl_id_antigo As Double = 0
        Dim str_fabricante As String = ""
        Dim dbl_faixa As Double = 0
        Dim dbl_trafo As Double = 0
        Dim dbl_regiao As Double = 0
        Dim dbl_tap As Double = 0
        Dim dbl_tap_nivel As Double = 0
        Dim str_proprietario As String = ""
        Dim dbl_ligacao_tre As Double = 0
        Dim dbl_pot As Double = 0
        Dim int_fases As Integer = 0
        Dim str_serie As String = ""
        Dim str_modelo As String = ""
        Dim str_local As String = ""
        ' A Date set to Nothing holds the default date value, which is what the "<> Nothing"
        ' checks before the `_dlo` insert compare against.
        Dim date_dt_instalacao As Date = Nothing
        Dim date_dt_fabricacao As Date = Nothing
        Dim dbl_massa As Double = 0
        Dim dbl_tap_1 As Double = 0
        Dim dbl_tap_2 As Double = 0
        Dim dbl_z As Double = 0
        Dim dbl_id_material_almox As Double = 0
        Dim dbl_id_tipo_bem As Double = 0
        Dim dbl_id_codigo_02 As Double = 0
        Dim dbl_id_codigo_03 As Double = 0
        Dim dbl_id_codigo_04 As Double = 0
        Dim dbl_id_codigo_05 As Double = 0
        Dim dbl_id_codigo_06 As Double = 0
        Dim str_ativo As String = ""
        Dim str_enrolamento_bt As String = ""
        Dim str_enrolamento_at As String = ""
        Dim dt_imobilizacao As Date = Nothing
        Dim dbl_pw_ferro As Double = 0
        Dim dbl_pw_cobre As Double = 0
        Dim dbl_id_eq_transformador As Double = 0
        Dim dbl_id As Double = 0

        ' Target-side ids, resolved or fixed for each row before the inserts are built. Any id
        ' left at 0 is written as NULL.
        Dim dbl_id_tipo_eq_trafo As Double = 0
        Dim dbl_id_tipo_ligacao_tre As Double = 0
        Dim dbl_id_tipo_ligacao_interna_tre As Double = 0
        Dim dblenrolamento_primario As Double = 0
        Dim dbl_id_tipo_potencia_aparente As Double = 0
        Dim dbl_id_tipo_trafo As Double = 0
        Dim dbl_id_situacao_eq_transformador As Double = 0
        Dim dbl_id_posicao_eq_transformador As Double = 0
        Dim dbl_id_tipo_classe_tensao As Double = 0
        Dim dbl_id_perda_trafo As Double = 0
        Dim dbl_id_tensao_primaria As Double = 0
        Dim dbl_id_tipo_tensao_primaria As Double = 0
        Dim dbl_id_tensao_secundaria As Double = 0
        Dim dbl_id_tensao_terciaria As Double = 0
        Dim dbl_id_fase_conexao_primaria As Double = 0
        Dim dbl_id_fase_conexao_secundaria As Double = 0
        Dim dbl_id_fase_conexao_terciaria As Double = 0
        Dim dbl_id_perdas_trafo As Double = 0
        Dim dbl_id_proprietario As Double = 0
        Dim dbl_id_regiao As Double = 0
        Dim dbl_id_fabricante As Double = 0
        ' Fixed protection type written to id_tipo_protecao of every `_del` row, because nothing
        ' in the loop changes it.
        Dim dbl_id_protecao As Double = 2
        Dim dbl_id_material_almox_ALMOX As Double = 0
        Dim dbl_tipo_fases_polos As Double = 0
        Dim dbl_tipo_comutacao As Double = 0
        Dim dbl_id_tipo_instalacao As Double = 0
        ' Fixed at 2, and nothing in the loop changes it, so every main row gets 2 in
        ' id_tipo_instalacao_eq_transformador.
        Dim dbl_id_tipo_instalacao_eq_trafo As Double = 2

        ' Reused for the Oracle query and for every insert, so when an exception is caught it
        ' holds the statement that was being built or run.
        Dim str_SQL As String = ""
        Dim Rst_Select As New Recordset


        Try
            Seta_Avisos(txt_avisos, "Importando equipamento transformador")

            ' The select uses only fixed text, with no outside values joined into it. DISTINCT
            ' drops fully identical source rows, so duplicates are not imported twice.
            str_SQL = "SELECT DISTINCT"
            str_SQL &= "  IDEQTRANSFORMADOR"
            str_SQL &= ", IDFABRICANTE"
            str_SQL &= ", IDFAIXA"
            str_SQL &= ", IDITRANSFOR"
            str_SQL &= ", IDREGIAO"
            str_SQL &= ", IDTAP"
            str_SQL &= ", TAP_NIVEL"
            str_SQL &= ", IDPROPRIETARIO"
            str_SQL &= ", IDLIGACAOEQUIPTO"
            str_SQL &= ", POTENCIA"
            str_SQL &= ", QTDE_FASES"
            str_SQL &= ", SERIE"
            str_SQL &= ", MODELO"
            str_SQL &= ", LOCALEQUIPTO"
            ' Dates come back as text in one fixed format. That text is converted implicitly to
            ' Date when it is assigned to the Date variables in the loop.
            str_SQL &= ", TO_CHAR(DATA_INSTALACAO,'YYYY-MM-DD HH24:MI:SS') DATA_INSTALACAO"
            str_SQL &= ", TO_CHAR(DATA_FABRICACAO,'YYYY-MM-DD HH24:MI:SS') DATA_FABRICACAO"
            str_SQL &= ", MASSA"
            str_SQL &= ", TAP_PRIMARIO"
            str_SQL &= ", TAP_SECUNDARIO"
            str_SQL &= ", IMPEDANCIA"
            str_SQL &= ", IDMATERIAL"
            str_SQL &= ", IDTIPOBEM"
            str_SQL &= ", IDCODIGO_02"
            str_SQL &= ", IDCODIGO_03"
            str_SQL &= ", IDCODIGO_04"
            str_SQL &= ", IDCODIGO_05"
            str_SQL &= ", IDCODIGO_06"
            str_SQL &= ", ATIVO"
            str_SQL &= ", ENROLAMENTO_BT"
            str_SQL &= ", ENROLAMENTO_AT"
            str_SQL &= ", TO_CHAR(DATA_IMOBILIZACAO,'YYYY-MM-DD HH24:MI:SS') DATA_IMOBILIZACAO"
            str_SQL &= ", PERDAS_FE_W"
            str_SQL &= ", PERDAS_CU_W"
            str_SQL &= " FROM E2.EQ_TRANSFORMADOR"
            ' Ordering by the source id means the main rows are inserted, and get their new ids,
            ' in ascending order of the source id.
            str_SQL &= " ORDER BY IDEQTRANSFORMADOR ASC"

            ' Uses the Oracle settings shared by the program. If the connection fails, the
            ' function reports it and returns False without touching MySQL.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                ' Fills Rst_Select with the source rows. If the query fails, the function reports
                ' it and returns False.
                If Query_Consult_Oracle(str_SQL, Rst_Select, False, True) Then
                    With Rst_Select
                        ' The loop and the Close call only run when the recordset is actually
                        ' open.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' With zero rows, no transaction is started, no message is shown, and
                            ' the function returns True.
                            If .RecordCount > 0 Then

                                ' Sets up the progress display with the total record count. Each
                                ' processed row then advances it through the call at the end of
                                ' the loop.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' Opens one transaction around all four inserts of every row. One
                                ' failing statement therefore lets the catch block roll back
                                ' everything imported so far, and nothing is kept until COMMIT.
                                Adodb_Connection.Execute("START TRANSACTION")

                                ' For each source record, the loop reads the fields, resolves the
                                ' lookups, runs four inserts in a fixed order, and then moves on.
                                While Not .EOF
                                    ' IIf evaluates both branches and returns Object. The value is
                                    ' then converted implicitly to the variable's type; for
                                    ' example, a null IDEQTRANSFORMADOR gives 0, and a value of 57
                                    ' gives 57.0.
                                    dbl_id_antigo = IIf(IsDBNull(.Fields("IDEQTRANSFORMADOR").Value), 0, .Fields("IDEQTRANSFORMADOR").Value)
                                    ' The manufacturer and owner codes are kept as strings,
                                    ' because they are resolved later by Get_Fabricante and a
                                    ' string-keyed conversion lookup.
                                    str_fabricante = IIf(IsDBNull(.Fields("IDFABRICANTE").Value), "", .Fields("IDFABRICANTE").Value)
                                    dbl_faixa = IIf(IsDBNull(.Fields("IDFAIXA").Value), 0, .Fields("IDFAIXA").Value)
                                    dbl_trafo = IIf(IsDBNull(.Fields("IDITRANSFOR").Value), 0, .Fields("IDITRANSFOR").Value)
                                    dbl_regiao = IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)
                                    dbl_tap = IIf(IsDBNull(.Fields("IDTAP").Value), 0, .Fields("IDTAP").Value)
                                    dbl_tap_nivel = IIf(IsDBNull(.Fields("TAP_NIVEL").Value), 0, .Fields("TAP_NIVEL").Value)
                                    str_proprietario = IIf(IsDBNull(.Fields("IDPROPRIETARIO").Value), "", .Fields("IDPROPRIETARIO").Value)
                                    dbl_ligacao_tre = IIf(IsDBNull(.Fields("IDLIGACAOEQUIPTO").Value), 0, .Fields("IDLIGACAOEQUIPTO").Value)
                                    dbl_pot = IIf(IsDBNull(.Fields("POTENCIA").Value), 0, .Fields("POTENCIA").Value)
                                    ' The phase count drives three things: qt_fases, the winding
                                    ' value derived below, and the loss lookup in
                                    ' Get_Perdas_Trafo.
                                    int_fases = IIf(IsDBNull(.Fields("QTDE_FASES").Value), 0, .Fields("QTDE_FASES").Value)
                                    str_serie = IIf(IsDBNull(.Fields("SERIE").Value), "", .Fields("SERIE").Value)
                                    str_modelo = IIf(IsDBNull(.Fields("MODELO").Value), "", .Fields("MODELO").Value)
                                    str_local = IIf(IsDBNull(.Fields("LOCALEQUIPTO").Value), "", .Fields("LOCALEQUIPTO").Value)
                                    ' A null date yields Nothing, which is the default Date. The
                                    ' formatted text otherwise converts to a Date, and both cases
                                    ' are told apart before the `_dlo` insert.
                                    date_dt_instalacao = IIf(IsDBNull(.Fields("DATA_INSTALACAO").Value), Nothing, .Fields("DATA_INSTALACAO").Value)
                                    date_dt_fabricacao = IIf(IsDBNull(.Fields("DATA_FABRICACAO").Value), Nothing, .Fields("DATA_FABRICACAO").Value)
                                    dbl_massa = IIf(IsDBNull(.Fields("MASSA").Value), 0, .Fields("MASSA").Value)
                                    dbl_tap_1 = IIf(IsDBNull(.Fields("TAP_PRIMARIO").Value), 0, .Fields("TAP_PRIMARIO").Value)
                                    dbl_tap_2 = IIf(IsDBNull(.Fields("TAP_SECUNDARIO").Value), 0, .Fields("TAP_SECUNDARIO").Value)
                                    dbl_z = IIf(IsDBNull(.Fields("IMPEDANCIA").Value), 0, .Fields("IMPEDANCIA").Value)
                                    dbl_id_material_almox = IIf(IsDBNull(.Fields("IDMATERIAL").Value), 0, .Fields("IDMATERIAL").Value)
                                    dbl_id_tipo_bem = IIf(IsDBNull(.Fields("IDTIPOBEM").Value), 0, .Fields("IDTIPOBEM").Value)
                                    dbl_id_codigo_02 = IIf(IsDBNull(.Fields("IDCODIGO_02").Value), 0, .Fields("IDCODIGO_02").Value)
                                    dbl_id_codigo_03 = IIf(IsDBNull(.Fields("IDCODIGO_03").Value), 0, .Fields("IDCODIGO_03").Value)
                                    dbl_id_codigo_04 = IIf(IsDBNull(.Fields("IDCODIGO_04").Value), 0, .Fields("IDCODIGO_04").Value)
                                    dbl_id_codigo_05 = IIf(IsDBNull(.Fields("IDCODIGO_05").Value), 0, .Fields("IDCODIGO_05").Value)
                                    dbl_id_codigo_06 = IIf(IsDBNull(.Fields("IDCODIGO_06").Value), 0, .Fields("IDCODIGO_06").Value)
                                    ' Only the exact text "S" marks a row active. ATIVO becomes 1
                                    ' in the main row's ativo column, and any other value,
                                    ' including null, becomes 0.
                                    str_ativo = IIf(IsDBNull(.Fields("ATIVO").Value), "", .Fields("ATIVO").Value)
                                    str_enrolamento_bt = IIf(IsDBNull(.Fields("ENROLAMENTO_BT").Value), "", .Fields("ENROLAMENTO_BT").Value)
                                    str_enrolamento_at = IIf(IsDBNull(.Fields("ENROLAMENTO_AT").Value), "", .Fields("ENROLAMENTO_AT").Value)
                                    dt_imobilizacao = IIf(IsDBNull(.Fields("DATA_IMOBILIZACAO").Value), Nothing, .Fields("DATA_IMOBILIZACAO").Value)
                                    dbl_pw_ferro = IIf(IsDBNull(.Fields("PERDAS_FE_W").Value), 0, .Fields("PERDAS_FE_W").Value)
                                    dbl_pw_cobre = IIf(IsDBNull(.Fields("PERDAS_CU_W").Value), 0, .Fields("PERDAS_CU_W").Value)

                                    ' The source material id is replaced by its converted id
                                    ' before it is written to id_material_almox of the `_dlo` row.
                                    ' A result of 0 is written as NULL.
                                    dbl_id_material_almox = Get_Conversao_Material_Almox(dbl_id_material_almox)

                                    ' Reset on every row and not changed afterwards, so
                                    ' id_un_transformador is written as NULL for each main row.
                                    dbl_id = 0

                                    ' The same source connection code IDLIGACAOEQUIPTO is looked
                                    ' up in two different conversion tables. It yields both the
                                    ' connection type and the internal connection type.
                                    dbl_id_tipo_ligacao_tre = Get_Sub_Tabelas_Conversao(Clas_Objetos.CO_Table_Tipo_Ligacao_Transformador, dbl_ligacao_tre, 0)

                                    dbl_id_tipo_ligacao_interna_tre = Get_Sub_Tabelas_Conversao(Clas_Objetos.CO_Table_Tipo_Ligacao_Interna_Transformador, dbl_ligacao_tre, 0)

                                    ' These are constants for every row. In the main insert, 2
                                    ' goes to id_tipo_ligacao_nucleo and 4 goes to
                                    ' id_tipo_ligacao_ventilacao.
                                    dbl_id_tipo_potencia_aparente = 2
                                    dbl_id_tipo_trafo = 4

                                    ' The LOCALEQUIPTO text alone decides both the situation and
                                    ' the position of the equipment, through two separate
                                    ' conversion tables.
                                    dbl_id_situacao_eq_transformador = Get_Sub_Tabelas_Conversao(Clas_Objetos.CO_Table_Situacao_Eq_Transformador, str_local, 1)
                                    dbl_id_posicao_eq_transformador = Get_Sub_Tabelas_Conversao(Clas_Objetos.CO_Table_Posicao_Eq_Transformador, str_local, 1)

                                    ' The table name here is a literal rather than a Clas_Objetos
                                    ' constant. The id it returns feeds both the `_del`
                                    ' id_tipo_potencia_aparente column and the Get_Perdas_Trafo
                                    ' lookup.
                                    dbl_id_perda_trafo = Get_Sub_Tabelas_Conversao("potencia_perdas_trafo", dbl_pot, 0)

                                    ' The table name is built from the voltage-type table constant
                                    ' plus a suffix, so the primary and secondary taps are each
                                    ' converted through their own table.
                                    dbl_id_tensao_primaria = Get_Sub_Tabelas_Conversao(Clas_Objetos.CO_Table_Tipo_Tensao & "_primaria", dbl_tap_1, 0)
                                    dbl_id_tensao_secundaria = Get_Sub_Tabelas_Conversao(Clas_Objetos.CO_Table_Tipo_Tensao & "_secundaria", dbl_tap_2, 0)

                                    ' No tertiary voltage is imported, so the 0 here makes
                                    ' id_tipo_tensao_terciaria NULL.
                                    dbl_id_tensao_terciaria = 0

                                    ' This is a chained lookup. The converted primary voltage id
                                    ' gives a voltage value, that value gives the voltage class,
                                    ' and the class goes to id_tipo_classe_tensao in `_del`.
                                    dbl_id_tipo_tensao_primaria = Get_Valor_Tipo_Tensao(dbl_id_tensao_primaria)
                                    dbl_id_tipo_classe_tensao = Get_Tipo_Classe_Tensao_Pelo_Valor(dbl_id_tipo_tensao_primaria)

                                    dbl_id_fase_conexao_primaria = 0
                                    dbl_id_fase_conexao_secundaria = 0
                                    dbl_id_fase_conexao_terciaria = 0


                                    ' The loss record is selected from the range code, the
                                    ' converted power-loss id and the phase count together.
                                    dbl_id_perdas_trafo = Get_Perdas_Trafo(dbl_faixa, dbl_id_perda_trafo, int_fases)

                                    ' The owner code is translated through the owner conversion
                                    ' table. The result goes to id_proprietario in `_dlo`, with 0
                                    ' written as NULL.
                                    dbl_id_proprietario = Get_Sub_Tabelas_Conversao(Clas_Objetos.CO_Table_Proprietario, str_proprietario, 1)

                                    dbl_id_fabricante = Get_Fabricante(str_fabricante)
                                    ' The source field IDCODIGO_05 is passed through unchanged as
                                    ' id_tipo_fases_polos.
                                    dbl_tipo_fases_polos = dbl_id_codigo_05


                                    ' The phase count maps to a fixed value: 1 gives 2, 2 gives 3,
                                    ' and 3 gives 4. Any other count, including a null read as 0,
                                    ' gives 0, which is written as NULL. The result goes into
                                    ' id_tipo_transformador of the main row.
                                    dblenrolamento_primario = IIf(int_fases = 1, 2, IIf(int_fases = 2, 3, IIf(int_fases = 3, 4, 0)))

                                    ' The values are appended in the same order as the column
                                    ' list, and each nullable id is written only when it is
                                    ' greater than 0. The VALUES clause is closed by the text
                                    ' appended after the user fields.
                                    str_SQL = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Transformador & _
                                              "(`descricao`, `id_un_transformador`, `id_tipo_eq_transformador`, `id_tipo_ligacao_transformador`, `id_tipo_ligacao_interna_transformador`, `id_tipo_transformador`, `id_tipo_ligacao_nucleo`, `id_tipo_ligacao_ventilacao`, `id_tipo_tap`, `id_situacao_eq_transformador`, `id_posicao_eq_transformador`,`id_tipo_instalacao`, `id_tipo_instalacao_eq_transformador`, `id_tipo_tap_nivel`, `id_antigo`, `id_antigo_un_transformador`, `padrao`,`ativo`,`dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES("
                                    'DESCRICAO
                                    str_SQL += "'',"

                                    'ID_UN_TRANSFORMADOR
                                    str_SQL &= IIf(dbl_id > 0, dbl_id, "NULL") & ","

                                    'ID_TIPO_EQ_TRANSFORMADOR
                                    str_SQL &= IIf(dbl_id_tipo_eq_trafo > 0, dbl_id_tipo_eq_trafo, "NULL") & ","

                                    'ID_TIPO_LIGACAO_TRANSFORMADOR
                                    str_SQL &= IIf(dbl_id_tipo_ligacao_tre > 0, dbl_id_tipo_ligacao_tre, "NULL") & ","

                                    'ID_TIPO_LIGACAO_INTERNA_TRANSFORMADOR
                                    str_SQL &= IIf(dbl_id_tipo_ligacao_interna_tre > 0, dbl_id_tipo_ligacao_interna_tre, "NULL") & ","

                                    'ID_TIPO_TRANSFORMADOR
                                    str_SQL &= IIf(dblenrolamento_primario > 0, dblenrolamento_primario, "NULL") & ","

                                    'ID_TIPO_LIGACAO_NUCLEO
                                    str_SQL &= IIf(dbl_id_tipo_potencia_aparente > 0, dbl_id_tipo_potencia_aparente, "NULL") & ","

                                    'ID_TIPO_LIGACAO_VENTILACAO
                                    str_SQL &= IIf(dbl_id_tipo_trafo > 0, dbl_id_tipo_trafo, "NULL") & ","

                                    'ID_TIPO_TAP
                                    str_SQL &= IIf(dbl_tap > 0, dbl_tap, "NULL") & ","

                                    'ID_SITUACAO_EQ_TRANSFORMADOR
                                    str_SQL &= IIf(dbl_id_situacao_eq_transformador > 0, dbl_id_situacao_eq_transformador, "NULL") & ","

                                    'ID_POSICAO_EQ_TRANSFORMADOR
                                    str_SQL &= IIf(dbl_id_posicao_eq_transformador > 0, dbl_id_posicao_eq_transformador, "NULL") & ","

                                    'ID_TIPO_INSTALACAO
                                    str_SQL &= IIf(dbl_id_tipo_instalacao > 0, dbl_id_tipo_instalacao, "NULL") & ","

                                    'ID_TIPO_INSTALACAO_EQ_TRANSFOR
                                    str_SQL &= IIf(dbl_id_tipo_instalacao_eq_trafo > 0, dbl_id_tipo_instalacao_eq_trafo, "NULL") & ","

                                    'ID_TIPO_TAP_NIVEL
                                    str_SQL &= IIf(dbl_tap_nivel > 0, dbl_tap_nivel, "NULL") & ","

                                    'ID_ANTIGO
                                    str_SQL &= dbl_id_antigo & ","

                                    'ID_ANTIGO_UN_TRANSFORMADOR
                                    If dbl_trafo > 0 Then
                                        ' The old unit key is the transformer code and region
                                        ' joined by a hyphen, and it is only written when the
                                        ' transformer code is above 0. For example, IDITRANSFOR 15
                                        ' and IDREGIAO 3 give '15-3'.
                                        str_SQL &= "'" & Set_String_MySql(dbl_trafo & "-" & dbl_regiao, False) & "',"
                                    Else
                                        str_SQL &= "NULL,"
                                    End If

                                    'PADRAO
                                    str_SQL &= "0," & IIf(str_ativo = "S", 1, 0) & ",CURRENT_TIMESTAMP()"
                                    ' The column list names id_usuario, ds_usuario and
                                    ' data_hora_usuario after dt_cadastro. The text appended here
                                    ' must therefore supply those three values, and the ");" that
                                    ' follows closes the statement.
                                    str_SQL &= Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    ' The main row must exist before the detail rows, because
                                    ' those rows use its generated id as their key.
                                    Adodb_Connection.Execute(str_SQL)

                                    ' This reads the id generated by the insert just above, so no
                                    ' other insert may run on this connection in between. The id
                                    ' becomes the `id` of the `_del`, `_dlo` and `_pat` rows.
                                    dbl_id_eq_transformador = Get_Last_Insert_ID(Clas_Objetos.CO_Table_Eq_Transformador, "")

                                    ' The values follow the column list in order. In this
                                    ' statement, the power-loss lookup id fills
                                    ' id_tipo_potencia_aparente, and the separate loss record
                                    ' fills id_perdas_trafo.
                                    str_SQL = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Transformador & "_del(`id`, `id_tipo_classe_tensao`, `id_tipo_potencia_aparente`, `id_tipo_tensao_primaria`, `id_tipo_tensao_secundaria`, `id_tipo_tensao_terciaria`, `id_tipo_fase_conexao_primaria`, `id_tipo_fase_conexao_secundaria`, `id_tipo_fase_conexao_terciaria`, `id_tipo_protecao`, `qt_fases`, `id_tipo_fases_polos`, `id_tipo_comutacao`, `id_perdas_trafo`, `pw_ferro`, `pw_cobre`, `vl_r`, `vl_xhl`, `vl_xht`, `vl_xlt`, `vl_impedancia`, `enrolamento_primario`, `enrolamento_secundario`) VALUES("
                                    str_SQL &= dbl_id_eq_transformador & ","
                                    str_SQL &= IIf(dbl_id_tipo_classe_tensao > 0, dbl_id_tipo_classe_tensao, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_perda_trafo > 0, dbl_id_perda_trafo, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_tensao_primaria > 0, dbl_id_tensao_primaria, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_tensao_secundaria > 0, dbl_id_tensao_secundaria, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_tensao_terciaria > 0, dbl_id_tensao_terciaria, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_fase_conexao_primaria > 0, dbl_id_fase_conexao_primaria, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_fase_conexao_secundaria > 0, dbl_id_fase_conexao_secundaria, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_fase_conexao_terciaria > 0, dbl_id_fase_conexao_terciaria, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_protecao > 0, dbl_id_protecao, "NULL") & ","
                                    str_SQL &= IIf(int_fases > 0, int_fases, "NULL") & ","
                                    str_SQL &= IIf(dbl_tipo_fases_polos > 0, dbl_tipo_fases_polos, "NULL") & ","
                                    str_SQL &= IIf(dbl_tipo_comutacao > 0, dbl_tipo_comutacao, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_perdas_trafo > 0, dbl_id_perdas_trafo, "NULL") & ","
                                    ' The loss wattages and the impedance go through
                                    ' Set_Double_MySql rather than plain concatenation. They are
                                    ' written even when they are 0.
                                    str_SQL &= Set_Double_MySql(dbl_pw_ferro) & ","
                                    str_SQL &= Set_Double_MySql(dbl_pw_cobre) & ","
                                    ' The values for vl_r, vl_xhl, vl_xht and vl_xlt are always 0
                                    ' for imported rows.
                                    str_SQL &= "0,0,0,0,"
                                    str_SQL &= Set_Double_MySql(dbl_z) & ","
                                    ' The high-voltage winding text goes to enrolamento_primario
                                    ' and the low-voltage text goes to enrolamento_secundario.
                                    ' Each is escaped as a quoted MySQL string.
                                    str_SQL &= "'" & Set_String_MySql(str_enrolamento_at, False) & "',"
                                    str_SQL &= "'" & Set_String_MySql(str_enrolamento_bt, False) & "')"

                                    Adodb_Connection.Execute(str_SQL)

                                    ' This statement holds the location, ownership, manufacture
                                    ' and date details for the same new id.
                                    str_SQL = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Transformador & "_dlo(`id`,`id_distribuidora`,`id_conjunto_eletrico`,`id_subestacao`,`id_alimentador`,`id_proprietario`,`id_regiao`,`id_fabricante`,`modelo`,`nr_serie`, `massa`, `dt_fabricacao`,`dt_compra`,`dt_instalacao`,`dt_movimentacao`,`dt_inspencao`,`dt_manutencao`,`codbnc`, `id_material_almox`) VALUES("
                                    str_SQL &= dbl_id_eq_transformador & ","
                                    ' The distributor id is not set in this function, so every row
                                    ' gets whatever value that shared variable holds when the
                                    ' import runs.
                                    str_SQL &= IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","

                                    'ID_CONJUNTO_ELETRICO
                                    str_SQL &= "NULL,"

                                    'ID_SUBESTACAO
                                    str_SQL &= "NULL,"

                                    'ID_ALIMENTADOR
                                    str_SQL &= "NULL,"

                                    ' The owner and manufacturer ids are resolved inside the loop,
                                    ' but the region id is never assigned here.
                                    str_SQL &= IIf(dbl_id_proprietario > 0, dbl_id_proprietario, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_regiao > 0, dbl_id_regiao, "NULL") & ","
                                    str_SQL &= IIf(dbl_id_fabricante > 0, dbl_id_fabricante, "NULL") & ","
                                    str_SQL &= "'" & Set_String_MySql(str_modelo, False) & "',"
                                    str_SQL &= "'" & Set_String_MySql(str_serie, False) & "',"
                                    str_SQL &= Set_Double_MySql(dbl_massa) & ","
                                    ' A null source date stayed at the default Date, so comparing
                                    ' against Nothing writes NULL for it. For example, a null
                                    ' DATA_FABRICACAO gives "NULL," instead of a quoted date.
                                    If date_dt_fabricacao <> Nothing Then
                                        str_SQL &= "'" & Set_Date_MySql(date_dt_fabricacao, True) & "',"
                                    Else
                                        str_SQL &= "NULL,"
                                    End If
                                    'DT_COMPRA
                                    str_SQL &= "NULL,"

                                    ' The installation date follows the same null rule as the
                                    ' manufacture date above.
                                    If date_dt_instalacao <> Nothing Then
                                        str_SQL &= "'" & Set_Date_MySql(date_dt_instalacao, True) & "',"
                                    Else
                                        str_SQL &= "NULL,"
                                    End If
                                    'DT_MOVIMENTACAO
                                    str_SQL &= "NULL,"

                                    'DT_INSPENCAO
                                    str_SQL &= "NULL,"

                                    'DT_MANUTENCAO
                                    str_SQL &= "NULL,"

                                    'codbnc
                                    str_SQL &= "NULL,"

                                    'ID_MATERIAL_ALMOX
                                    str_SQL &= IIf(dbl_id_material_almox > 0, dbl_id_material_almox, "NULL") & ");"

                                    ' This is the third of the four inserts for the current row.
                                    ' It runs inside the same open transaction.
                                    Adodb_Connection.Execute(str_SQL)

                                    'VAI NA TABELA EQ_TRANSFORMADOR_PAT NO BD FALCON
                                    ' => odi = "7001" , ti = "00", cm = "999", tuc = "000"
                                    ' a1, a2, a3, a4, a5, a6, uar, sc, dt_imobilizacao, dt_desativacao 

                                    str_SQL = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Transformador & "_pat" & _
                                                " ( `id`, `odi`, `ti`, `ds_ti`, `cm`, `ds_cm`, `tuc`, `ds_tuc`, `a1`, `ds_a1`, `a2`, `ds_a2`, `a3`, `ds_a3`, `a4`, `ds_a4`, `a5`, `ds_a5`, `a6`, `ds_a6`, `uar`, `ds_uar`, `sc`, `ds_sc`, `dt_imobilizacao`, `dt_desativacao`) VALUES ("
                                    ' Apart from the new id, every value is the same literal for
                                    ' all rows: the codes from the comment above, NULL
                                    ' descriptions, two empty strings for uar and sc, and
                                    ' '1900-01-01' for both dates.
                                    str_SQL &= dbl_id_eq_transformador & "," _
                                                            & "'7001','00'," _
                                                            & "NULL,'999'," _
                                                            & "NULL,'000'," _
                                                            & "NULL,'00'," _
                                                            & "NULL,'00'," _
                                                            & "NULL,'00'," _
                                                            & "NULL,'00'," _
                                                            & "NULL,'00'," _
                                                            & "NULL,'00'," _
                                                            & "NULL,'',NULL,'',NULL,'1900-01-01','1900-01-01');"


                                    ' After this fourth insert, all rows for the current source
                                    ' record are written.
                                    Adodb_Connection.Execute(str_SQL)
                                    ' The cursor advances only after all four inserts succeed. A
                                    ' failure jumps to the catch block while the cursor is still
                                    ' on the failing record.
                                    .MoveNext()

                                    ' Advances the progress display by one processed record.
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                End While

                                ' Makes every inserted row permanent at once. It is reached only
                                ' when no statement in the loop raised an exception.
                                Adodb_Connection.Execute("COMMIT")

                                Seta_Avisos(txt_avisos, "Importação do equipamento transformador finaliza.")
                                ' Set only after a successful commit, so True means every source
                                ' row was written.
                                boo_retorno = True

                            End If
                            ' The recordset is closed only on the normal path. The Finally block
                            ' then drops the reference whatever path was taken.
                            .Close()
                        End If
                    End With
                Else
                    ' The query failed after a successful connection, so no transaction was
                    ' started.
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    boo_retorno = False
                End If
            Else
                ' The Oracle connection failed, so the query is never sent.
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                boo_retorno = False
            End If

            ' This value is returned after the Finally block has run.
            Return boo_retorno

        Catch ex As Exception
            ' Oracle provider errors are reported first, then MySQL provider errors, and only then
            ' the .NET message. Each report is followed by the last SQL text, so the failing
            ' statement can be seen.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & str_SQL)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & str_SQL)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & str_SQL)
            End If

            ' Undoes every insert made since START TRANSACTION, so a partial import leaves no rows
            ' behind.
            Adodb_Connection.Execute("ROLLBACK")

            ' Any caught exception makes the whole import count as failed.
            Return False
        Finally
            ' Runs on every path, including both returns, so the recordset reference and the
            ' Oracle connection are released whatever the outcome.
            Rst_Select = Nothing
            ' The MySQL connection is left open, and only the Oracle source connection is closed
            ' here.
            Disconnect_Oracle()
        End Try

    End Function


End Module
