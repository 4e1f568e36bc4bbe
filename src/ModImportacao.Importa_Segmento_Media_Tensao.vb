' Copies medium-voltage network segments from the Oracle table E2.REDEPRIM into three target
' tables: the segment table, its "_dlo" companion and its "_pat" companion. The target statements
' use MySQL syntax over Adodb_Connection. One function reads every source row with a positive
' length and maps its coded text fields to target ids through lookup helpers. It then writes the
' three rows for that segment, all sharing the id generated by the first insert. The whole loop
' runs in one transaction that is committed at the end or rolled back on any exception, and the
' Oracle connection is always closed in the Finally block.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head

Partial Public Module ModImportacao
#Region "Importações"

#Region "Modulo 3"

    ''' <summary>
    ''' Returns True only when rows were found and every insert succeeded. Returns False when the
    ''' connection, the query or any statement fails, or when the source has no rows. Progress is
    ''' written to txt_avisos and the status-bar controls passed in by reference.
    ''' </summary>
    Public Function Importa_Segmento_Media_Tensao(ByRef txt_avisos As System.Windows.Forms.TextBox, ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar, ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel, ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel) As Boolean

        ' Starts as True and only the explicit failure branches change it, so a recordset that
        ' comes back not open leaves it True.
        Dim bln_resultado As Boolean = True


        ' Per-row buffers reassigned from the current record on every pass of the loop; DBNull
        ' becomes 0 or "" unless noted otherwise.
        Dim dbl_IDREDEPRIM As Double = 0
        Dim str_NATUREZA As String = ""
        Dim str_JUMPER As String = ""
        Dim str_ENCABECAMENTO As String = ""
        Dim str_FASES As String = ""
        ' Phase letters with neutral and blanks removed, kept from the raw FASES value before
        ' normalisation; it feeds the x1..x3 columns.
        Dim str_FASES_CONDUTORES As String = ""

        ' One phase letter each, filled by the Select Case on the length of str_FASES_CONDUTORES;
        ' empty when that phase is absent.
        Dim _str_1_FASE As String = String.Empty
        Dim _str_2_FASE As String = String.Empty
        Dim _str_3_FASE As String = String.Empty

        Dim str_IDPROPRIETARIO As String = ""
        Dim dbl_IDTIPOCONDUTOR As Double = 0
        Dim str_TIPO_CONDUTOR As String = ""
        Dim dbl_NIVEL As Double = 0
        Dim dbl_NIVEL_POSTE As Double = 0
        Dim str_TEXTO As String = ""
        Dim dbl_KMREDE As Double = 0
        Dim dbl_COMPRIMENTO As Double = 0
        Dim dbl_COMPRIMENTO_EXTRA As Double = 0
        Dim dbl_NUM_BARRA As Double = 0
        ' Defaults to "S" so that a null ENERGIZADA counts as energised.
        Dim str_ENERGIZADA As String = "S"
        ' Declaring a Date as Nothing gives Date.MinValue, and the later "<> Nothing" tests
        ' compare against that value to detect a missing source date.
        Dim dt_DATA_IMPLANTACAO As Date = Nothing
        Dim dt_DATA_ATUALIZACAO As Date = Nothing

        ' Raw source point, coordinate and network ids; they are resolved to target ids in the
        ' classification block.
        Dim _IDPONTOSC As Double = 0
        Dim _POSICAO As Double = 0
        Dim _IDPONTOSC_FONTE As Double = 0
        Dim _POSICAO_FONTE As Double = 0
        Dim _COORDX As Double = 0
        Dim _COORDY As Double = 0
        Dim _COORDX_FONTE As Double = 0
        Dim _COORDY_FONTE As Double = 0
        Dim _IDCONJUNTO As Double = 0
        Dim _IDSUBESTACAO As String = ""
        Dim _IDBARRAMENTO As Double = 0
        Dim _IDALIMENTADOR As Double = 0
        Dim _IDSECCIONADOR As Double = 0
        Dim _IDREGIAO_SECCIONADOR As Double = 0
        Dim _TIPOSECCIONADOR As String = ""

        'CLASSIFICAÇÃO
        Dim _id_tipo_natureza_segmento As Double = 0
        ' Target lookup ids; any value that is not positive is written as SQL NULL.
        Dim _id_tipo_jumper_segmento As Double = 0
        Dim _id_tipo_trecho_segmento As Double = 0
        Dim _id_segmento_condutor As Double = 0
        Dim _id_tipo_fase_conexao As Double = 0
        Dim _id_tipo_fases_polos As Double = 0
        Dim _id_tipo_instalacao As Double = 0

        'REFERENCIAS COM OUTRAS TABELAS
        Dim _id_proprietario As Double = 0
        Dim _id_segmento_passivos As Double = 0
        Dim _id_ponto_notavel_1 As Double = 0
        Dim _id_ponto_notavel_2 As Double = 0
        Dim _id_ponto_notavel_regiao As Double = 0
        ' Starts from the module-wide conjunto id, but every row overwrites it with the lookup
        ' result before the insert.
        Dim _id_conjunto_eletrico As Double = idbl_id_conjunto_eletrico
        Dim _id_subestacao As Double = 0
        Dim _id_alimentador As Double = 0
        Dim _id_un_seccionador As Double = 0

        ' Counts derived from the phase-connection id; written as plain numbers, so 0 is stored
        ' rather than NULL.
        Dim _id_qt_fios As Integer = 0
        Dim _id_qt_fases As Integer = 0


        ' Holds the statement being built or run, so the error handler can print the SQL that
        ' failed.
        Dim str_sql As String = ""
        Dim rst_consult As New ADODB.Recordset

        Try
            ' Announce the step before connecting so the user sees which import is running if the
            ' connection fails.
            Seta_Avisos(txt_avisos, "Importando segmento de média tensão")

            ' DISTINCT collapses source rows that repeat across all selected columns, so each
            ' distinct combination yields one segment.
            str_sql = "SELECT DISTINCT "

            str_sql &= "  IDREDEPRIM"
            str_sql &= ", NATUREZA"
            str_sql &= ", JUMPER"
            str_sql &= ", ENCABECAMENTO"
            str_sql &= ", FASES"
            str_sql &= ", IDPROPRIETARIO"
            str_sql &= ", IDTIPOCONDUTOR"
            str_sql &= ", TIPO_CONDUTOR"
            str_sql &= ", NIVEL"
            str_sql &= ", NIVEL_POSTE"
            str_sql &= ", TEXTO"
            str_sql &= ", KMREDE"
            str_sql &= ", COMPRIMENTO"
            str_sql &= ", COMPRIMENTO_EXTRA"
            str_sql &= ", NUM_BARRA"
            str_sql &= ", ENERGIZADA"
            ' Dates come back as text in year-month-day hour:minute:second form and are converted
            ' implicitly when assigned to the Date buffers.
            str_sql &= ", TO_CHAR(DATA_IMPLANTACAO,'YYYY-MM-DD HH24:MI:SS') DATA_IMPLANTACAO"
            str_sql &= ", TO_CHAR(DATA_HORA,'YYYY-MM-DD HH24:MI:SS') DATA_HORA"

            str_sql &= ", IDPONTOSC"
            str_sql &= ", POSICAO"
            str_sql &= ", IDPONTOSC_FONTE"
            str_sql &= ", POSICAO_FONTE"
            str_sql &= ", COORDX"
            str_sql &= ", COORDY"
            str_sql &= ", COORDX_FONTE"
            str_sql &= ", COORDY_FONTE"
            str_sql &= ", IDCONJUNTO"
            str_sql &= ", IDSUBESTACAO"
            str_sql &= ", IDBARRAMENTO"
            str_sql &= ", IDALIMENTADOR"
            str_sql &= ", IDSECCIONADOR"
            str_sql &= ", IDREGIAO_SECCIONADOR"
            str_sql &= ", TIPOSECCIONADOR"

            str_sql &= " FROM E2.REDEPRIM"
            ' Only segments with a positive length are imported; zero, negative and null lengths
            ' are skipped by the query itself.
            str_sql &= " WHERE COMPRIMENTO >0 "

            ' Ordering by the source id makes the target ids follow the source order within one
            ' run.
            str_sql &= " ORDER BY IDREDEPRIM ASC"

            ' Opens the Oracle source; the Finally block disconnects on every path, including the
            ' early returns.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                If Query_Consult_Oracle(str_sql, rst_consult, False, True) Then

                    With rst_consult
                        ' Rows are processed only when the recordset is open; otherwise nothing is
                        ' read and no transaction is started.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                ' Progress is initialised with the total row count; each processed
                                ' row later advances it by one.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' Groups all inserts for all rows into one transaction on the
                                ' target connection, so a failure on any row undoes the whole
                                ' import through the ROLLBACK in the Catch.
                                Adodb_Connection.Execute("START TRANSACTION")

                                Do While .EOF = False
                                    ' IIf evaluates both branches, which is harmless here because
                                    ' reading a null field value does not throw.
                                    dbl_IDREDEPRIM = IIf(IsDBNull(.Fields("IDREDEPRIM").Value), 0, .Fields("IDREDEPRIM").Value)
                                    str_NATUREZA = IIf(IsDBNull(.Fields("NATUREZA").Value), "", .Fields("NATUREZA").Value)
                                    str_JUMPER = IIf(IsDBNull(.Fields("JUMPER").Value), "", .Fields("JUMPER").Value)
                                    str_ENCABECAMENTO = IIf(IsDBNull(.Fields("ENCABECAMENTO").Value), "", .Fields("ENCABECAMENTO").Value)
                                    str_FASES = IIf(IsDBNull(.Fields("FASES").Value), "", .Fields("FASES").Value)

                                    ' Removes the neutral and spaces from the raw phases, for
                                    ' example "AB N" gives "AB", so only phase conductors remain.
                                    str_FASES_CONDUTORES = str_FASES.Replace("N", "").Replace(" ", "")

                                    ' Normalises the phase code after the conductor string has
                                    ' been taken; the normalised value is the key for the
                                    ' phase-connection lookup and the conductor lookup.
                                    str_FASES = Ajusta_Fases_Padrao(str_FASES)


                                    str_IDPROPRIETARIO = IIf(IsDBNull(.Fields("IDPROPRIETARIO").Value), "", .Fields("IDPROPRIETARIO").Value)

                                    dbl_IDTIPOCONDUTOR = IIf(IsDBNull(.Fields("IDTIPOCONDUTOR").Value), 0, .Fields("IDTIPOCONDUTOR").Value)
                                    str_TIPO_CONDUTOR = IIf(IsDBNull(.Fields("TIPO_CONDUTOR").Value), "", .Fields("TIPO_CONDUTOR").Value)
                                    dbl_NIVEL = IIf(IsDBNull(.Fields("NIVEL").Value), 0, .Fields("NIVEL").Value)
                                    dbl_NIVEL_POSTE = IIf(IsDBNull(.Fields("NIVEL_POSTE").Value), 0, .Fields("NIVEL_POSTE").Value)
                                    str_TEXTO = IIf(IsDBNull(.Fields("TEXTO").Value), "", .Fields("TEXTO").Value)
                                    dbl_KMREDE = IIf(IsDBNull(.Fields("KMREDE").Value), 0, .Fields("KMREDE").Value)
                                    dbl_COMPRIMENTO = IIf(IsDBNull(.Fields("COMPRIMENTO").Value), 0, .Fields("COMPRIMENTO").Value)
                                    dbl_COMPRIMENTO_EXTRA = IIf(IsDBNull(.Fields("COMPRIMENTO_EXTRA").Value), 0, .Fields("COMPRIMENTO_EXTRA").Value)
                                    dbl_NUM_BARRA = IIf(IsDBNull(.Fields("NUM_BARRA").Value), 0, .Fields("NUM_BARRA").Value)
                                    ' A null ENERGIZADA falls back to "S", matching the declared
                                    ' default.
                                    str_ENERGIZADA = IIf(IsDBNull(.Fields("ENERGIZADA").Value), "S", .Fields("ENERGIZADA").Value)
                                    ' A null date yields Nothing, which a Date stores as MinValue
                                    ' and the insert later writes as NULL or as the fallback.
                                    dt_DATA_IMPLANTACAO = IIf(IsDBNull(.Fields("DATA_IMPLANTACAO").Value), Nothing, .Fields("DATA_IMPLANTACAO").Value)
                                    dt_DATA_ATUALIZACAO = IIf(IsDBNull(.Fields("DATA_HORA").Value), Nothing, .Fields("DATA_HORA").Value)

                                    _IDPONTOSC = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)
                                    _POSICAO = IIf(IsDBNull(.Fields("POSICAO").Value), 0, .Fields("POSICAO").Value)
                                    _IDPONTOSC_FONTE = IIf(IsDBNull(.Fields("IDPONTOSC_FONTE").Value), 0, .Fields("IDPONTOSC_FONTE").Value)
                                    _POSICAO_FONTE = IIf(IsDBNull(.Fields("POSICAO_FONTE").Value), 0, .Fields("POSICAO_FONTE").Value)
                                    _COORDX = IIf(IsDBNull(.Fields("COORDX").Value), 0, .Fields("COORDX").Value)
                                    _COORDY = IIf(IsDBNull(.Fields("COORDY").Value), 0, .Fields("COORDY").Value)
                                    _COORDX_FONTE = IIf(IsDBNull(.Fields("COORDX_FONTE").Value), 0, .Fields("COORDX_FONTE").Value)
                                    _COORDY_FONTE = IIf(IsDBNull(.Fields("COORDY_FONTE").Value), 0, .Fields("COORDY_FONTE").Value)
                                    _IDCONJUNTO = IIf(IsDBNull(.Fields("IDCONJUNTO").Value), 0, .Fields("IDCONJUNTO").Value)
                                    _IDSUBESTACAO = IIf(IsDBNull(.Fields("IDSUBESTACAO").Value), "", .Fields("IDSUBESTACAO").Value)
                                    _IDBARRAMENTO = IIf(IsDBNull(.Fields("IDBARRAMENTO").Value), 0, .Fields("IDBARRAMENTO").Value)
                                    _IDALIMENTADOR = IIf(IsDBNull(.Fields("IDALIMENTADOR").Value), 0, .Fields("IDALIMENTADOR").Value)
                                    _IDSECCIONADOR = IIf(IsDBNull(.Fields("IDSECCIONADOR").Value), 0, .Fields("IDSECCIONADOR").Value)
                                    _IDREGIAO_SECCIONADOR = IIf(IsDBNull(.Fields("IDREGIAO_SECCIONADOR").Value), 0, .Fields("IDREGIAO_SECCIONADOR").Value)
                                    _TIPOSECCIONADOR = IIf(IsDBNull(.Fields("TIPOSECCIONADOR").Value), "", .Fields("TIPOSECCIONADOR").Value)


                                    '#########################################################################################################################'
                                    'CLASSIFICAÇÃO'
                                    _id_tipo_natureza_segmento = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Natureza_Segmento, str_NATUREZA, 0)
                                    ' Each lookup gets the source code and a default of 0; a
                                    ' result that is not positive later turns into NULL in the
                                    ' insert.
                                    _id_tipo_jumper_segmento = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Jumper_Segmento, str_JUMPER, 0)
                                    _id_tipo_trecho_segmento = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Trecho_Segmento, str_ENCABECAMENTO, 0)
                                    _id_tipo_fase_conexao = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Fase_Conexao, str_FASES, 0)

                                    _id_proprietario = Get_Sub_Tabelas_Conversao(CO_Table_Proprietario, str_IDPROPRIETARIO, 0)
                                    ' The conductor key joins the conductor type id and the
                                    ' trimmed phases as text, for example 12 and "ABC" give
                                    ' "12ABC".
                                    _id_segmento_condutor = Get_Segmento_Condutor(dbl_IDTIPOCONDUTOR & str_FASES.Trim)
                                    ' Point 1 is the segment's own point and point 2 its
                                    ' source-side point; both map to target notable-point ids.
                                    _id_ponto_notavel_1 = Get_Ponto_Notavel(_IDPONTOSC)
                                    _id_ponto_notavel_2 = Get_Ponto_Notavel(_IDPONTOSC_FONTE)
                                    ' The region depends on point 1 being resolved first; an
                                    ' unresolved point 1 is passed as 0.
                                    _id_ponto_notavel_regiao = Get_Ponto_Notavel_Regiao(_id_ponto_notavel_1)
                                    _id_conjunto_eletrico = Get_Conjunto_Eletrico_Seldavio(_IDCONJUNTO)
                                    _id_subestacao = Get_Subestacao_Seldavio(_IDSUBESTACAO)
                                    ' The feeder is resolved from the raw feeder, bus and
                                    ' substation ids together rather than from the already
                                    ' converted substation id.
                                    _id_alimentador = Get_Alimentador_Seldavio(_IDALIMENTADOR, _IDBARRAMENTO, _IDSUBESTACAO)
                                    ' Always 0, so the _dlo row stores NULL for the sectionaliser;
                                    ' the source sectionaliser is kept only as composed text in
                                    ' id_antigo_un_seccionador.
                                    _id_un_seccionador = 0

                                    'INSTALACAO'
                                    _id_tipo_instalacao = Get_Ponto_Notavel_Tipo_Instalacao(_id_ponto_notavel_1)

                                    ' Both counts come from the phase-connection id, so an
                                    ' unresolved phase code affects both counts.
                                    _id_qt_fases = Get_Qt_Fases(_id_tipo_fase_conexao)
                                    _id_qt_fios = Get_Qt_Fios(_id_tipo_fase_conexao)
                                    ' id_tipo_fases_polos is filled with the wire count rather
                                    ' than with a separate lookup.
                                    _id_tipo_fases_polos = _id_qt_fios


                                    ' Splits the conductor phases into single letters, for example
                                    ' "ABC" gives A, B and C and "AB" gives A, B and "". Empty
                                    ' strings and strings longer than three letters clear all
                                    ' three.
                                    Select Case str_FASES_CONDUTORES.Trim.Length
                                        Case 1
                                            _str_1_FASE = str_FASES_CONDUTORES
                                            _str_2_FASE = ""
                                            _str_3_FASE = ""

                                        Case 2
                                            _str_1_FASE = Left(str_FASES_CONDUTORES, 1)
                                            _str_2_FASE = Right(str_FASES_CONDUTORES, 1)
                                            _str_3_FASE = ""

                                        Case 3
                                            _str_1_FASE = Left(str_FASES_CONDUTORES, 1)
                                            _str_2_FASE = Mid(str_FASES_CONDUTORES, 2, 1)
                                            _str_3_FASE = Right(str_FASES_CONDUTORES, 1)

                                        Case Else
                                            _str_1_FASE = ""
                                            _str_2_FASE = ""
                                            _str_3_FASE = ""
                                    End Select
                                    '#########################################################################################################################'

                                    str_sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Media_Tensao & "("

                                    str_sql &= "`id_tipo_natureza_segmento`, "
                                    str_sql &= "`id_tipo_jumper_segmento`, "
                                    str_sql &= "`id_tipo_trecho_segmento`, "
                                    str_sql &= "`id_segmento_condutor`, "
                                    str_sql &= "`id_tipo_fase_conexao`, "
                                    str_sql &= "`id_tipo_fases_polos`,"

                                    str_sql &= "`id_tipo_instalacao`, "
                                    str_sql &= "`qt_fios`, "
                                    str_sql &= "`qt_fases`, "

                                    str_sql &= "`dt_instalacao`, "
                                    str_sql &= "`vl_comprimento`, "
                                    str_sql &= "`vl_comprimento_extra`, "
                                    str_sql &= "`km_rede`, "

                                    str_sql &= "`s_nox`, "
                                    str_sql &= "`s_noy`, "
                                    str_sql &= "`f_nox`, "
                                    str_sql &= "`f_noy`, "

                                    str_sql &= "`nivel`, "
                                    str_sql &= "`nivel_poste`, "
                                    str_sql &= "`nr_barra`, "
                                    str_sql &= "`espacador`, "
                                    str_sql &= "`energizada`, "
                                    str_sql &= "`texto`, "
                                    str_sql &= "`arquivo_simbologia`, "

                                    str_sql &= "`x1`,"
                                    str_sql &= "`x2`,"
                                    str_sql &= "`x3`, "

                                    str_sql &= "`id_antigo`, "
                                    str_sql &= "`id_antigo_tipo_condutor`, "
                                    str_sql &= "`id_antigo_un_seccionador`, "
                                    str_sql &= "`dt_cadastro`, "
                                    str_sql &= "`padrao`, "
                                    str_sql &= "`ativo`, "
                                    str_sql &= "`id_usuario`, "
                                    str_sql &= "`ds_usuario`, "
                                    str_sql &= "`data_hora_usuario`) "

                                    str_sql &= "VALUES("

                                    ' IIf yields either the number or the text NULL, and
                                    ' concatenation turns both into SQL text.
                                    str_sql &= IIf(_id_tipo_natureza_segmento > 0, _id_tipo_natureza_segmento, "NULL") & ","
                                    str_sql &= IIf(_id_tipo_jumper_segmento > 0, _id_tipo_jumper_segmento, "NULL") & ","
                                    str_sql &= IIf(_id_tipo_trecho_segmento > 0, _id_tipo_trecho_segmento, "NULL") & ","
                                    str_sql &= IIf(_id_segmento_condutor > 0, _id_segmento_condutor, "NULL") & ","
                                    str_sql &= IIf(_id_tipo_fase_conexao > 0, _id_tipo_fase_conexao, "NULL") & ","
                                    str_sql &= IIf(_id_tipo_fases_polos > 0, _id_tipo_fases_polos, "NULL") & ","

                                    str_sql &= IIf(_id_tipo_instalacao > 0.0, _id_tipo_instalacao, "NULL") & ","
                                    ' The counts are written unconditionally, so a missing
                                    ' phase-connection id stores the counts' values rather than
                                    ' NULL.
                                    str_sql &= _id_qt_fios & ","
                                    str_sql &= _id_qt_fases & ","

                                    ' A missing implantation date writes NULL instead of the
                                    ' MinValue date.
                                    If dt_DATA_IMPLANTACAO <> Nothing Then
                                        str_sql &= "'" & Set_Date_MySql(dt_DATA_IMPLANTACAO, True) & "',"
                                    Else
                                        str_sql &= "NULL,"
                                    End If

                                    ' Lengths and coordinates go through Set_Double_MySql, while
                                    ' the level and bus number below are concatenated directly.
                                    str_sql &= Set_Double_MySql(dbl_COMPRIMENTO) & ","
                                    str_sql &= Set_Double_MySql(dbl_COMPRIMENTO_EXTRA) & ","
                                    str_sql &= Set_Double_MySql(dbl_KMREDE) & ","

                                    ' The "s_" columns take the segment's own coordinates and the
                                    ' "f_" columns the source-side coordinates.
                                    str_sql &= Set_Double_MySql(_COORDX) & ","
                                    str_sql &= Set_Double_MySql(_COORDY) & ","
                                    str_sql &= Set_Double_MySql(_COORDX_FONTE) & ","
                                    str_sql &= Set_Double_MySql(_COORDY_FONTE) & ","

                                    str_sql &= dbl_NIVEL & ","
                                    str_sql &= dbl_NIVEL_POSTE & ","

                                    ' The next two values are constants, with spacer set to 0 and
                                    ' the energised flag mapped to 1 only for an exact "S".
                                    str_sql &= dbl_NUM_BARRA & ","

                                    'ESPACADOR
                                    str_sql &= "0,"
                                    'ENERGIZADA'
                                    str_sql &= IIf(str_ENERGIZADA = "S", 1, 0) & ","
                                    ' The free text goes through Set_String_MySql before being
                                    ' quoted, and the symbology file is written as an empty
                                    ' string.
                                    str_sql &= "'" & Set_String_MySql(str_TEXTO, False) & "',"
                                    'ARQUIVO_SIMBOLOGIA'
                                    str_sql &= "''"

                                    ' The three phase letters are quoted directly; an absent phase
                                    ' becomes an empty string, not NULL.
                                    str_sql &= ",'" & _str_1_FASE & "','" & _str_2_FASE & "','" & _str_3_FASE & "',"

                                    'ID_ANTIGO'
                                    str_sql &= dbl_IDREDEPRIM & ","
                                    'TIPO_CONDUTOR'
                                    str_sql &= "'" & Set_String_MySql(str_TIPO_CONDUTOR, False) & "',"
                                    'UNSEC'
                                    str_sql &= "'" & Set_String_MySql(_IDSECCIONADOR & "-" & _IDREGIAO_SECCIONADOR & "-" & _TIPOSECCIONADOR, False) & "',"

                                    'DT_CADASTRO'
                                    If dt_DATA_ATUALIZACAO <> Nothing Then
                                        ' The source update time becomes the registration date;
                                        ' without it the server's current timestamp is used.
                                        str_sql &= "'" & Set_Date_MySql(dt_DATA_ATUALIZACAO, True) & "',"
                                    Else
                                        str_sql &= "CURRENT_TIMESTAMP(),"
                                    End If

                                    ' padrao is written as 0 and ativo as 1, then
                                    ' Set_User_Table_Name must supply the values for the three
                                    ' user columns that close the column list.
                                    str_sql &= "0, 1"
                                    str_sql &= Set_User_Table_Name(User_Table_Insert, "") & ");"


                                    ' Executed inside the open transaction; any failure jumps to
                                    ' the Catch and rolls back every earlier row as well.
                                    Adodb_Connection.Execute(str_sql)

                                    ' Must be read right after the segment insert and before any
                                    ' other insert on this connection, because the _dlo and _pat
                                    ' rows reuse this id as their key.
                                    _id_segmento_passivos = Get_Last_Insert_ID(CO_Table_Segmento_Media_Tensao, "")
                                    ' The _dlo row shares the segment id and holds the location
                                    ' and network references.
                                    str_sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Media_Tensao & ("_dlo") & "(`id`,`id_proprietario`, `id_regiao`, `id_ponto_notavel_1`, `posicao_1`, `id_ponto_notavel_2`, `posicao_2`, `id_distribuidora`, `id_conjunto_eletrico`, `id_subestacao`, `id_alimentador`, `id_un_seccionador`) VALUES("

                                    str_sql &= IIf(_id_segmento_passivos > 0, _id_segmento_passivos, "NULL") & ","
                                    str_sql &= IIf(_id_proprietario > 0, _id_proprietario, "NULL") & ","
                                    str_sql &= IIf(_id_ponto_notavel_regiao > 0, _id_ponto_notavel_regiao, "NULL") & ","

                                    str_sql &= IIf(_id_ponto_notavel_1 > 0, _id_ponto_notavel_1, "NULL") & ","
                                    str_sql &= Set_Double_MySql(_POSICAO) & ","
                                    str_sql &= IIf(_id_ponto_notavel_2 > 0, _id_ponto_notavel_2, "NULL") & ","
                                    str_sql &= Set_Double_MySql(_POSICAO_FONTE) & ","
                                    ' The distributor comes from the module-wide id, so every
                                    ' imported segment gets the same one.
                                    str_sql &= IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                                    str_sql &= IIf(_id_conjunto_eletrico > 0, _id_conjunto_eletrico, "NULL") & ","
                                    str_sql &= IIf(_id_subestacao > 0, _id_subestacao, "NULL") & ","
                                    str_sql &= IIf(_id_alimentador > 0, _id_alimentador, "NULL") & ","
                                    str_sql &= IIf(_id_un_seccionador > 0, _id_un_seccionador, "NULL") & ");"

                                    Adodb_Connection.Execute(str_sql)

                                    ' The _pat row also shares the segment id and is filled with
                                    ' fixed default codes for every segment.
                                    str_sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Media_Tensao & "_pat" _
                                    & " ( `id`, `odi`, `ti`, `ds_ti`, `cm_fase`, `ds_cm_fase`, `tuc_fase`, `ds_tuc_fase`, `a1_fase`, `ds_a1_fase`, `a2_fase`, `ds_a2_fase`, `a3_fase`, `ds_a3_fase`, `a4_fase`, `ds_a4_fase`, `a5_fase`, `ds_a5_fase`, `a6_fase`, `ds_a6_fase`, `cm_neutro`, `ds_cm_neutro`, `tuc_neutro`, `ds_tuc_neutro`, `a1_neutro`, `ds_a1_neutro`, `a2_neutro`, `ds_a2_neutro`, `a3_neutro`, `ds_a3_neutro`, `a4_neutro`, `ds_a4_neutro`, `a5_neutro`, `ds_a5_neutro`, `a6_neutro`, `ds_a6_neutro`, `uar`, `ds_uar`, `sc`, `ds_sc`, `dt_imobilizacao`, `dt_desativacao`) VALUES ("

                                    ' The segment id is concatenated without a NULL check, unlike
                                    ' the _dlo insert, and both date columns get the same fixed
                                    ' placeholder date.
                                    str_sql &= _id_segmento_passivos & ",'7001','00',NULL,'999',NULL,'000',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'999',NULL,'000',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'',NULL,'',NULL,'1900-01-01','1900-01-01');"

                                    Adodb_Connection.Execute(str_sql)

                                    ' Advance before updating progress, so the loop ends when the
                                    ' last row has been written.
                                    .MoveNext()

                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop

                                ' Reached only after every row succeeded, which makes all inserted
                                ' segments visible at once.
                                Adodb_Connection.Execute("COMMIT")

                                Seta_Avisos(txt_avisos, "[OK] Importação dos segmentos de média tensão finaliza.")
                                bln_resultado = True

                            Else
                                'SE O BANCO TIVER VAZIO A PROCESSO CANCELADO'

                                Seta_Avisos(txt_avisos, "Não foi possível encontrar nenhum segmento de média tensão.")
                                ' An empty source result counts as a failure of this step, even
                                ' though nothing was written and no transaction was opened.
                                bln_resultado = False

                            End If
                            ' Closed only when it was open; the reference is released in Finally
                            ' either way.
                            .Close()
                        End If
                    End With

                Else

                    ' Query failure leaves the Oracle connection to be closed by the Finally
                    ' block.
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    bln_resultado = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                bln_resultado = False
            End If
            ' The Finally block still runs after this Return, disconnecting Oracle.
            Return bln_resultado

        Catch ex As Exception

            ' Oracle errors are checked first, then target errors, then the exception message; the
            ' last error in the collection is shown together with the failing SQL.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & str_sql)

            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & str_sql)

            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & str_sql)
            End If

            ' Undoes everything inserted since START TRANSACTION; it is also sent when the failure
            ' happened before the transaction was started.
            Adodb_Connection.Execute("ROLLBACK")

            Return False

        Finally

            ' Runs after both Return paths, dropping the recordset reference and closing the
            ' Oracle connection whatever the outcome.
            rst_consult = Nothing
            Disconnect_Oracle()

        End Try

    End Function


#End Region

#End Region

End Module
