' Copies low-voltage network segments from the Oracle table E2.REDESEC into the Falcon MySQL
' database, and reports progress and messages through the WinForms controls passed in.
' Importa_Segmento_Baixa_Tensao reads each source row with a positive length. It resolves the
' row's source codes to Falcon ids through the module's lookup helpers. It then writes three rows
' per segment: the main segment row, a _dlo row with topology and ownership ids, and a _pat row of
' fixed values, the last two keyed by the id generated for the main row. All MySQL writes of one
' run share a single transaction, which is committed after the last row and rolled back on any
' exception; the Oracle connection is closed on every exit path.
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports Falcon_Dic
Imports Falcon_Sup

Partial Public Module ModImportacao
    '===================================================================================
    ' Função que faz a importação dos segmentos de baixa tensão
    '===================================================================================
    Public Function Importa_Segmento_Baixa_Tensao(ByRef txt_avisos As TextBox _
                                       , ByRef Barra_Progresso As ToolStripProgressBar _
                                       , ByRef Percentural As ToolStripStatusLabel _
                                       , ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' OK starts True and is set to False only on the failure branches, so if the recordset
        ' comes back not open the function returns True without having imported anything.
        Dim OK As Boolean = True
        Dim dbl_cd_source As Double = 0
        Dim dbl_id_ponto_notavel_source As Double = 0
        Dim dbl_posicao_ponto_notavel_source As Double = 0
        Dim dbl_id_ponto_notavel_source_fonte As Double = 0
        Dim dbl_posicao_ponto_notavel_source_fonte As Double = 0
        Dim dbl_nivel As Double = 0
        Dim dbl_nivel_poste As Double = 0
        Dim dbl_num_barra As Double = 0
        Dim dbl_tipo_condutor As Double = 0
        Dim dbl_cd_trafo As Double = 0
        Dim dbl_cd_regiao As Double = 0
        Dim str_proprietario As String = ""
        Dim str_fases As String = ""
        Dim str_fases_padrao_falcon As String = ""
        Dim str_fase_1 As String = String.Empty
        Dim str_fase_2 As String = String.Empty
        Dim str_fase_3 As String = String.Empty
        Dim str_jumper As String = ""
        Dim str_natureza As String = ""
        Dim str_encabecamento As String = ""
        Dim dbl_comprimento As Double = 0
        Dim dbl_comprimento_extra As Double = 0
        ' Despite the str_ prefix these hold Date values; Nothing for a Date is its minimum value,
        ' and the inserts compare against Nothing to tell that the source column was null.
        Dim str_data_imp As Date = Nothing
        Dim str_data_hora As Date = Nothing
        Dim str_texto As String = ""
        Dim str_tipo_condutor As String = ""
        Dim str_espacador As String = ""
        Dim str_energizada As String = ""
        Dim dbl_coordx As Double = 0
        Dim dbl_coordy As Double = 0
        Dim dbl_coordx_fonte As Double = 0
        Dim dbl_coordy_fonte As Double = 0
        Dim dbl_id_objeto_pai As Double = 0
        Dim dbl_id_ponto_notavel_1 As Double = 0
        Dim dbl_id_ponto_notavel_2 As Double = 0
        ' Reassigned for each row from the transformer unit lookup before any insert reads it, so
        ' this initial value is replaced before it is ever written.
        Dim dbl_id_conjunto As Double = idbl_id_conjunto_eletrico 'Evita erro na importação para o conjunto  id = 1
        Dim dbl_id_subestacao As Double = 0
        Dim dbl_id_alimentador As Double = 0
        Dim dbl_id_proprietario As Double = 0
        Dim dbl_id_regiao As Double = 0
        Dim dbl_id_un_transformador As Double = 0
        Dim dbl_id_tipo_natureza As Double = 0
        Dim dbl_id_tipo_jumper As Double = 0
        Dim dbl_id_tipo_trecho As Double = 0
        Dim dbl_id_segmento_condutor As Double = 0
        Dim dbl_id_fases_polos As Double = 0
        Dim dbl_id_fases_condutor As Double = 0
        Dim dbl_qt_condutores_fase As Double = 0
        Dim int_qt_fases As Integer = 0
        Dim int_qt_fios As Integer = 0
        Dim dbl_id_instalacao As Double = 0
        Dim str_scripts As String = ""
        ' The single ADODB recordset for the Oracle query; it is closed only when it was opened,
        ' and the reference is dropped in Finally.
        Dim rst As New ADODB.Recordset

        Try
            ' Each call to Seta_Avisos adds a message to the notice box, so the user sees where
            ' the run stopped if a later step fails.
            Seta_Avisos(txt_avisos, "Importando segmento baixa tensão")
            '==================================================================================================
            'Consultar os segmentos de baixa tensão
            '==================================================================================================
            '1. ID da fonte
            '2. Fases
            '3. ID do TRAFO
            '4. Proprietário
            '5. ID da região
            '6. Natureza do Trecho
            '7. Jumper
            '8. Comprimento
            '9. Comprimento extra
            '10. Encabeçamento
            '11. Espacador
            '12. Tipo do trecho
            '==================================================================================================
            str_scripts = "SELECT DISTINCT"
            ' The order of this select list does not matter to the loop, which reads every column
            ' by name through Fields.
            str_scripts += "  IDREDESEC"
            str_scripts += ", IDPONTOSC"
            str_scripts += ", POSICAO"
            str_scripts += ", IDPONTOSC_FONTE"
            str_scripts += ", POSICAO_FONTE"
            str_scripts += ", NIVEL"
            str_scripts += ", NIVEL_POSTE"
            str_scripts += ", NUM_BARRA"
            str_scripts += ", IDTIPOCONDUTOR"
            str_scripts += ", IDITRANSFOR"
            str_scripts += ", IDREGIAO"
            str_scripts += ", IDPROPRIETARIO"
            str_scripts += ", FASES"
            str_scripts += ", JUMPER"
            str_scripts += ", NATUREZA"
            str_scripts += ", ENCABECAMENTO"
            str_scripts += ", COMPRIMENTO_EXTRA"
            str_scripts += ", COMPRIMENTO"
            ' Both dates come back as fixed year-month-day hour:minute:second text, which Visual
            ' Basic converts to Date when the value is assigned to str_data_imp or str_data_hora.
            str_scripts += ", TO_CHAR(DATA_IMPLANTACAO,'YYYY-MM-DD HH24:MI:SS') DATA_IMPLANTACAO"
            str_scripts += ", TO_CHAR(DATA_HORA,'YYYY-MM-DD HH24:MI:SS') DATA_HORA"
            str_scripts += ", TEXTO"
            str_scripts += ", TIPO_CONDUTOR"
            str_scripts += ", ESPACADOR"
            str_scripts += ", ENERGIZADA"
            str_scripts += ", COORDX"
            str_scripts += ", COORDY"
            str_scripts += ", COORDX_FONTE"
            str_scripts += ", COORDY_FONTE"
            str_scripts += " FROM E2.REDESEC"
            ' Rows whose COMPRIMENTO is zero, negative or null are never imported, because NULL >
            ' 0 is not true in SQL.
            str_scripts += " WHERE COMPRIMENTO >0"
            ' Sorting by IDREDESEC makes the inserts, and so the generated Falcon ids, follow the
            ' ascending order of the source ids.
            str_scripts += " ORDER BY IDREDESEC ASC"
            '=====================================================================================
            'Conecta com o origem
            '=====================================================================================
            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) = True Then
                '=====================================================================================
                'Abre o select dos segmentos de baixa tensão
                '=====================================================================================
                If Clas_Oracle.Query_Consult_Oracle(str_scripts, rst, False, True) = True Then
                    With rst
                        ' Only an open recordset is processed; the emptiness check below relies on
                        ' RecordCount to decide whether to start the transaction.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                ' Called with 0 and the record count before the loop and with 1
                                ' and 0 after each row, so the bar is set up once and then stepped
                                ' per segment.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                '=====================================================================================
                                'Transação começa
                                '=====================================================================================
                                Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")
                                '=====================================================================================
                                'Executa importação
                                '=====================================================================================
                                While Not .EOF

                                    ' Each field is read through IIf, which evaluates both
                                    ' branches; null numeric columns become 0 and null text
                                    ' columns become an empty string, so the lookups below never
                                    ' receive DBNull.
                                    dbl_cd_source = IIf(IsDBNull(.Fields("IDREDESEC").Value) = True, 0, .Fields("IDREDESEC").Value)
                                    dbl_id_ponto_notavel_source = IIf(IsDBNull(.Fields("IDPONTOSC").Value) = True, 0, .Fields("IDPONTOSC").Value)
                                    dbl_posicao_ponto_notavel_source = IIf(IsDBNull(.Fields("POSICAO").Value) = True, 0, .Fields("POSICAO").Value)
                                    dbl_id_ponto_notavel_source_fonte = IIf(IsDBNull(.Fields("IDPONTOSC_FONTE").Value) = True, 0, .Fields("IDPONTOSC_FONTE").Value)
                                    dbl_posicao_ponto_notavel_source_fonte = IIf(IsDBNull(.Fields("POSICAO_FONTE").Value) = True, 0, .Fields("POSICAO_FONTE").Value)
                                    dbl_nivel = IIf(IsDBNull(.Fields("NIVEL").Value) = True, 0, .Fields("NIVEL").Value)
                                    dbl_nivel_poste = IIf(IsDBNull(.Fields("NIVEL_POSTE").Value) = True, 0, .Fields("NIVEL_POSTE").Value)
                                    dbl_num_barra = IIf(IsDBNull(.Fields("NUM_BARRA").Value) = True, 0, .Fields("NUM_BARRA").Value)
                                    dbl_tipo_condutor = IIf(IsDBNull(.Fields("IDTIPOCONDUTOR").Value) = True, 0, .Fields("IDTIPOCONDUTOR").Value)
                                    dbl_cd_trafo = IIf(IsDBNull(.Fields("IDITRANSFOR").Value) = True, 0, .Fields("IDITRANSFOR").Value)
                                    dbl_cd_regiao = IIf(IsDBNull(.Fields("IDREGIAO").Value) = True, 0, .Fields("IDREGIAO").Value)
                                    str_proprietario = IIf(IsDBNull(.Fields("IDPROPRIETARIO").Value) = True, "", .Fields("IDPROPRIETARIO").Value)
                                    str_fases = IIf(IsDBNull(.Fields("FASES").Value) = True, "", .Fields("FASES").Value)
                                    ' This copy is taken from the raw FASES value before
                                    ' Ajusta_Fases_Padrao overwrites str_fases; Replace is case
                                    ' sensitive, so only upper-case N and spaces are removed, e.g.
                                    ' "AB N" becomes "AB".
                                    str_fases_padrao_falcon = str_fases.Replace("N", "").Replace(" ", "")
                                    ' From here on str_fases holds the adjusted form, which is
                                    ' used for both the conductor key and the phase-connection
                                    ' lookup.
                                    str_fases = Ajusta_Fases_Padrao(str_fases)
                                    str_jumper = IIf(IsDBNull(.Fields("JUMPER").Value) = True, "", .Fields("JUMPER").Value)
                                    str_natureza = IIf(IsDBNull(.Fields("NATUREZA").Value) = True, "", .Fields("NATUREZA").Value)
                                    str_encabecamento = IIf(IsDBNull(.Fields("ENCABECAMENTO").Value) = True, "", .Fields("ENCABECAMENTO").Value)
                                    dbl_comprimento = IIf(IsDBNull(.Fields("COMPRIMENTO").Value) = True, 0, .Fields("COMPRIMENTO").Value)
                                    dbl_comprimento_extra = IIf(IsDBNull(.Fields("COMPRIMENTO_EXTRA").Value) = True, 0, .Fields("COMPRIMENTO_EXTRA").Value)
                                    ' A null date becomes Nothing, that is Date.MinValue; a
                                    ' non-null value is the text produced by TO_CHAR, converted to
                                    ' Date on assignment.
                                    str_data_imp = IIf(IsDBNull(.Fields("DATA_IMPLANTACAO").Value) = True, Nothing, .Fields("DATA_IMPLANTACAO").Value)
                                    str_data_hora = IIf(IsDBNull(.Fields("DATA_HORA").Value) = True, Nothing, .Fields("DATA_HORA").Value)
                                    str_texto = IIf(IsDBNull(.Fields("TEXTO").Value) = True, "", .Fields("TEXTO").Value)
                                    str_tipo_condutor = IIf(IsDBNull(.Fields("TIPO_CONDUTOR").Value) = True, "", .Fields("TIPO_CONDUTOR").Value)
                                    ' A missing spacer flag defaults to N and a missing energized
                                    ' flag defaults to S, which the main insert turns into 0 and
                                    ' 1.
                                    str_espacador = IIf(IsDBNull(.Fields("ESPACADOR").Value) = True, "N", .Fields("ESPACADOR").Value)
                                    str_energizada = IIf(IsDBNull(.Fields("ENERGIZADA").Value) = True, "S", .Fields("ENERGIZADA").Value)
                                    dbl_coordx = IIf(IsDBNull(.Fields("COORDX").Value) = True, 0, .Fields("COORDX").Value)
                                    dbl_coordy = IIf(IsDBNull(.Fields("COORDY").Value) = True, 0, .Fields("COORDY").Value)
                                    dbl_coordx_fonte = IIf(IsDBNull(.Fields("COORDX_FONTE").Value) = True, 0, .Fields("COORDX_FONTE").Value)
                                    dbl_coordy_fonte = IIf(IsDBNull(.Fields("COORDY_FONTE").Value) = True, 0, .Fields("COORDY_FONTE").Value)
                                    'Início da modelagem
                                    dbl_id_ponto_notavel_1 = Get_Ponto_Notavel(dbl_id_ponto_notavel_source)
                                    ' Point 1 comes from IDPONTOSC and point 2 from the
                                    ' source-side IDPONTOSC_FONTE; both source ids are mapped to
                                    ' Falcon notable point ids.
                                    dbl_id_ponto_notavel_2 = Get_Ponto_Notavel(dbl_id_ponto_notavel_source_fonte)
                                    dbl_id_proprietario = Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Proprietario, str_proprietario, 0)
                                    ' The region written to _dlo comes from mapped point 1, not
                                    ' from IDREGIAO; IDREGIAO only serves as part of the
                                    ' transformer key.
                                    dbl_id_regiao = Get_Ponto_Notavel_Regiao(dbl_id_ponto_notavel_1)
                                    ' The transformer unit is found by a composite text key:
                                    ' IDITRANSFOR 123 and IDREGIAO 4 give "123-4", and null values
                                    ' on both give "0-0".
                                    dbl_id_un_transformador = Get_Un_Transformador_Seldavio(dbl_cd_trafo & "-" & dbl_cd_regiao)
                                    ' Conjunto, substation and feeder are all taken from the
                                    ' resolved transformer unit id rather than from any source
                                    ' column.
                                    dbl_id_conjunto = Get_Id_Conjunto_Eletrico_Un_Transformador(dbl_id_un_transformador)
                                    dbl_id_subestacao = Get_Id_Subestacao_Un_Transformador(dbl_id_un_transformador)
                                    dbl_id_alimentador = Get_id_alimentador_Un_Transformador(dbl_id_un_transformador)
                                    dbl_id_tipo_natureza = Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Natureza_Segmento, str_natureza, 0)
                                    dbl_id_tipo_jumper = Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Jumper_Segmento, str_jumper, 0)
                                    dbl_id_tipo_trecho = Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Trecho_Segmento, str_encabecamento, 0)
                                    ' The conductor key is the conductor type text followed by the
                                    ' trimmed adjusted phases, so a type "X" with phases "ABC"
                                    ' gives the key "XABC".
                                    dbl_id_segmento_condutor = Get_Segmento_Condutor(str_tipo_condutor & str_fases.Trim) 'CODIGO + CODIGO_DAS_FASES
                                    dbl_id_fases_polos = Get_Sub_Tabelas_Conversao(Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Fase_Conexao, str_fases, 0)
                                    ' Phase count and wire count are both derived from the
                                    ' phase-connection id looked up just above, so they depend on
                                    ' the adjusted phase text.
                                    int_qt_fases = Get_Qt_Fases(dbl_id_fases_polos)
                                    int_qt_fios = Get_Qt_Fios(dbl_id_fases_polos)
                                    dbl_qt_condutores_fase = int_qt_fios
                                    ' Installation type is looked up with the source notable point
                                    ' id, while the region above uses the mapped Falcon id.
                                    dbl_id_instalacao = Get_Ponto_Notavel_Tipo_Instalacao(dbl_id_ponto_notavel_source)
                                    '===================================================================================================================================================
                                    'Ajusta as fases
                                    '========================================================================================================================
                                    Select Case str_fases_padrao_falcon.Trim.Length
                                        ' Splits the cleaned phase text into one letter per column
                                        ' x1 to x3: "ABC" gives A, B and C; "AC" gives A and C
                                        ' with x3 empty; an empty text or one longer than three
                                        ' characters leaves all three empty.
                                        Case 1
                                            str_fase_1 = str_fases_padrao_falcon
                                            str_fase_2 = ""
                                            str_fase_3 = ""
                                        Case 2
                                            ' With exactly two letters, Left and Right take the
                                            ' first and the second letter.
                                            str_fase_1 = Left(str_fases_padrao_falcon, 1)
                                            str_fase_2 = Right(str_fases_padrao_falcon, 1)
                                            str_fase_3 = ""
                                        Case 3
                                            str_fase_1 = Left(str_fases_padrao_falcon, 1)
                                            str_fase_2 = Mid(str_fases_padrao_falcon, 2, 1)
                                            str_fase_3 = Right(str_fases_padrao_falcon, 1)
                                        Case Else
                                            str_fase_1 = ""
                                            str_fase_2 = ""
                                            str_fase_3 = ""
                                    End Select

                                    'Monta SQL de inserção
                                    str_scripts = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & ".`" & Falcon_Dic.Clas_Objetos.CO_Table_Segmento_Baixa_Tensao & "`("
                                    str_scripts += "`id_tipo_natureza_segmento`, "
                                    str_scripts += "`id_tipo_jumper_segmento`, "
                                    str_scripts += "`id_tipo_trecho_segmento`, "
                                    str_scripts += "`id_segmento_condutor`, "
                                    str_scripts += "`id_tipo_fase_conexao`, "
                                    str_scripts += "`id_tipo_fases_polos`, "
                                    str_scripts += "`id_tipo_instalacao`,"
                                    str_scripts += "`qt_fios`, "
                                    str_scripts += "`qt_fases`, "
                                    str_scripts += "`dt_instalacao`, "
                                    str_scripts += "`vl_comprimento`, "
                                    str_scripts += "`vl_comprimento_extra`,"
                                    str_scripts += "`s_nox`, "
                                    str_scripts += "`s_noy`, "
                                    str_scripts += "`f_nox`, "
                                    str_scripts += "`f_noy`, "
                                    str_scripts += "`nivel`, "
                                    str_scripts += "`nivel_poste`, "
                                    str_scripts += "`nr_barra`, "
                                    str_scripts += "`espacador`, "
                                    str_scripts += "`energizada`, "
                                    str_scripts += "`texto`, "
                                    str_scripts += "`x1`,"
                                    str_scripts += "`x2`,"
                                    str_scripts += "`x3`, "
                                    str_scripts += "`id_antigo`,"
                                    str_scripts += "`id_antigo_tipo_condutor`, "
                                    str_scripts += "`id_antigo_un_transformador`, "
                                    str_scripts += "`dt_cadastro`, "
                                    str_scripts += "`padrao`, "
                                    str_scripts += "`ativo`, "
                                    str_scripts += "`id_usuario`, "
                                    str_scripts += "`ds_usuario`, "
                                    str_scripts += "`data_hora_usuario`) VALUES("
                                    ' Lookup results of 0 or less, including the 0 that missing
                                    ' source values produce, are written as SQL NULL instead of a
                                    ' zero id.
                                    str_scripts += IIf(dbl_id_tipo_natureza > 0, dbl_id_tipo_natureza, "NULL") & ","
                                    str_scripts += IIf(dbl_id_tipo_jumper > 0, dbl_id_tipo_jumper, "NULL") & ","
                                    str_scripts += IIf(dbl_id_tipo_trecho > 0, dbl_id_tipo_trecho, "NULL") & ","
                                    str_scripts += IIf(dbl_id_segmento_condutor > 0, dbl_id_segmento_condutor, "NULL") & ","
                                    str_scripts += IIf(dbl_id_fases_polos > 0, dbl_id_fases_polos, "NULL") & ","
                                    str_scripts += IIf(int_qt_fases > 0, int_qt_fases, "NULL") & ","
                                    str_scripts += IIf(dbl_id_instalacao > 0, dbl_id_instalacao, "NULL") & ","
                                    ' The counts are written as plain numbers here, so a count of
                                    ' 0 is stored as 0, not as NULL.
                                    str_scripts += int_qt_fios & ","
                                    str_scripts += int_qt_fases & ","

                                    ' Nothing here is Date.MinValue, so only rows whose
                                    ' DATA_IMPLANTACAO was null in the source get NULL.
                                    If str_data_imp <> Nothing Then
                                        str_scripts += "'" & Clas_Main.Set_Date_MySql(str_data_imp, True) & "',"
                                    Else
                                        str_scripts += "NULL,"
                                    End If
                                    ' Lengths and coordinates are formatted by Set_Double_MySql
                                    ' before concatenation; s_nox and s_noy take the segment
                                    ' coordinates and f_nox and f_noy take the source-side ones.
                                    str_scripts += Clas_Main.Set_Double_MySql(dbl_comprimento) & ","
                                    str_scripts += Clas_Main.Set_Double_MySql(dbl_comprimento_extra) & ","
                                    str_scripts += Clas_Main.Set_Double_MySql(dbl_coordx) & ","
                                    str_scripts += Clas_Main.Set_Double_MySql(dbl_coordy) & ","
                                    str_scripts += Clas_Main.Set_Double_MySql(dbl_coordx_fonte) & ","
                                    str_scripts += Clas_Main.Set_Double_MySql(dbl_coordy_fonte) & ","
                                    str_scripts += dbl_nivel & ","
                                    str_scripts += dbl_nivel_poste & ","
                                    str_scripts += dbl_num_barra & ","
                                    ' Only an exact upper-case S counts as true; any other value,
                                    ' such as a lower-case s, is stored as 0.
                                    str_scripts += IIf(str_espacador = "S", 1, 0) & ","
                                    str_scripts += IIf(str_energizada = "S", 1, 0) & ","
                                    ' Every text value goes through Set_String_MySql and is
                                    ' wrapped in single quotes, because the whole statement is
                                    ' built as plain text.
                                    str_scripts += "'" & Clas_Main.Set_String_MySql(str_texto, False) & "'"
                                    str_scripts += ",'" & Clas_Main.Set_String_MySql(str_fase_1, False) & "'"
                                    str_scripts += ",'" & Clas_Main.Set_String_MySql(str_fase_2, False) & "'"
                                    str_scripts += ",'" & Clas_Main.Set_String_MySql(str_fase_3, False) & "',"
                                    ' The source IDREDESEC is stored as id_antigo, so each Falcon
                                    ' row can be traced back to its Oracle row.
                                    str_scripts += dbl_cd_source & ","
                                    str_scripts += "'" & Clas_Main.Set_String_MySql(str_tipo_condutor, False) & "',"
                                    ' This must match the key used for
                                    ' Get_Un_Transformador_Seldavio above.
                                    str_scripts += "'" & Clas_Main.Set_String_MySql(dbl_cd_trafo & "-" & dbl_cd_regiao, False) & "',"

                                    ' dt_cadastro takes the source DATA_HORA when present and the
                                    ' MySQL server's current time otherwise.
                                    If str_data_hora <> Nothing Then
                                        str_scripts += "'" & Clas_Main.Set_Date_MySql(str_data_hora, True) & "',"
                                    Else
                                        str_scripts += "CURRENT_TIMESTAMP(),"
                                    End If

                                    ' These two literals fill padrao with 0 and ativo with 1 for
                                    ' every imported row; the text from Set_User_Table_Name
                                    ' follows directly and must fill the user columns that remain
                                    ' before the closing parenthesis.
                                    str_scripts += "0, 1"

                                    'Texto para rastreio de dados
                                    str_scripts += Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    'Executo o SQL de inclusão
                                    Clas_MySQL.Adodb_Connection.Execute(str_scripts)

                                    ' Must run right after the main insert and before the _dlo and
                                    ' _pat inserts, because both reuse this id as their own id and
                                    ' so link the three rows one to one.
                                    dbl_id_objeto_pai = Get_Last_Insert_ID(Falcon_Dic.Clas_Objetos.CO_Table_Segmento_Baixa_Tensao, "")

                                    '====================================================================================================================================
                                    'Cria a modelagem dlo
                                    '======================================================================================================================================
                                    str_scripts = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & ".`" & Falcon_Dic.Clas_Objetos.CO_Table_Segmento_Baixa_Tensao & "_dlo`("
                                    ' The _dlo row takes the main row's id as its own; if no
                                    ' positive id came back, the id is written as NULL.
                                    str_scripts += "`id`, "
                                    str_scripts += "`id_ponto_notavel_1`, "
                                    str_scripts += "`posicao_1`, "
                                    str_scripts += "`id_ponto_notavel_2`, "
                                    str_scripts += "`posicao_2`, "
                                    str_scripts += "`id_distribuidora`, "
                                    str_scripts += "`id_conjunto_eletrico`, "
                                    str_scripts += "`id_subestacao`, "
                                    str_scripts += "`id_alimentador`, "
                                    str_scripts += "`id_proprietario`, "
                                    str_scripts += "`id_regiao`, "
                                    str_scripts += "`id_un_transformador`) VALUES("
                                    str_scripts += IIf(dbl_id_objeto_pai > 0, dbl_id_objeto_pai, "NULL") & ","
                                    str_scripts += IIf(dbl_id_ponto_notavel_1 > 0, dbl_id_ponto_notavel_1, "NULL") & ","
                                    ' Each position travels with its point: posicao_1 is POSICAO
                                    ' for point 1 and posicao_2 is POSICAO_FONTE for point 2.
                                    str_scripts += Clas_Main.Set_Double_MySql(dbl_posicao_ponto_notavel_source) & ","
                                    str_scripts += IIf(dbl_id_ponto_notavel_2 > 0, dbl_id_ponto_notavel_2, "NULL") & ","
                                    str_scripts += Clas_Main.Set_Double_MySql(dbl_posicao_ponto_notavel_source_fonte) & ","
                                    ' idbl_id_distribuidora is module state, so every row of the
                                    ' run gets the same distributor id.
                                    str_scripts += IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                                    str_scripts += IIf(dbl_id_conjunto > 0, dbl_id_conjunto, "NULL") & ","
                                    str_scripts += IIf(dbl_id_subestacao > 0, dbl_id_subestacao, "NULL") & ","
                                    str_scripts += IIf(dbl_id_alimentador > 0, dbl_id_alimentador, "NULL") & ","
                                    str_scripts += IIf(dbl_id_proprietario > 0, dbl_id_proprietario, "NULL") & ","
                                    str_scripts += IIf(dbl_id_regiao > 0, dbl_id_regiao, "NULL") & ","
                                    str_scripts += IIf(dbl_id_un_transformador > 0, dbl_id_un_transformador, "NULL") & ");"

                                    'Executo o SQL de inclusão
                                    Clas_MySQL.Adodb_Connection.Execute(str_scripts)
                                    '==================================================================================================================
                                    'Complementos da característica elétrica do SEGMENTO_BAIXA_TENSAO
                                    '==================================================================================================================
                                    'Retorno das informações colocadas de macro
                                    '==================================================================================================================
                                    str_scripts = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & ".`" & Falcon_Dic.Clas_Objetos.CO_Table_Segmento_Baixa_Tensao & "_pat` ("
                                    ' Apart from id, the _pat row is identical for every segment:
                                    ' fixed literal codes, NULL descriptions and 1900-01-01 dates,
                                    ' matched to the columns by position.
                                    str_scripts += "`id`, "
                                    str_scripts += "`odi`, "
                                    str_scripts += "`ti`, "
                                    str_scripts += "`ds_ti`, "
                                    str_scripts += "`cm_fase`, "
                                    str_scripts += "`ds_cm_fase`, "
                                    str_scripts += "`tuc_fase`, "
                                    str_scripts += "`ds_tuc_fase`, "
                                    str_scripts += "`a1_fase`, "
                                    str_scripts += "`ds_a1_fase`, "
                                    str_scripts += "`a2_fase`, "
                                    str_scripts += "`ds_a2_fase`, "
                                    str_scripts += "`a3_fase`, "
                                    str_scripts += "`ds_a3_fase`, "
                                    str_scripts += "`a4_fase`, "
                                    str_scripts += "`ds_a4_fase`, "
                                    str_scripts += "`a5_fase`, "
                                    str_scripts += "`ds_a5_fase`, "
                                    str_scripts += "`a6_fase`, "
                                    str_scripts += "`ds_a6_fase`, "
                                    str_scripts += "`cm_neutro`, "
                                    str_scripts += "`ds_cm_neutro`, "
                                    str_scripts += "`tuc_neutro`, "
                                    str_scripts += "`ds_tuc_neutro`, "
                                    str_scripts += "`a1_neutro`, "
                                    str_scripts += "`ds_a1_neutro`, "
                                    str_scripts += "`a2_neutro`, "
                                    str_scripts += "`ds_a2_neutro`, "
                                    str_scripts += "`a3_neutro`, "
                                    str_scripts += "`ds_a3_neutro`, "
                                    str_scripts += "`a4_neutro`, "
                                    str_scripts += "`ds_a4_neutro`, "
                                    str_scripts += "`a5_neutro`, "
                                    str_scripts += "`ds_a5_neutro`, "
                                    str_scripts += "`a6_neutro`, "
                                    str_scripts += "`ds_a6_neutro`, "
                                    str_scripts += "`uar`, "
                                    str_scripts += "`ds_uar`, "
                                    str_scripts += "`sc`, "
                                    str_scripts += "`ds_sc`, "
                                    str_scripts += "`dt_imobilizacao`, "
                                    str_scripts += "`dt_desativacao`) "
                                    str_scripts += "VALUES ("
                                    ' The parent id is concatenated directly here, with no NULL
                                    ' guard like the one used in the _dlo insert.
                                    str_scripts += dbl_id_objeto_pai & ",'7001','00',NULL,'999',NULL,'000',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'999',NULL,'000',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'',NULL,'',NULL,'1900-01-01','1900-01-01');"
                                    'Executo o SQL de inclusão dessas informações
                                    Clas_MySQL.Adodb_Connection.Execute(str_scripts)
                                    '==========================================================================================================================================

                                    .MoveNext()
                                    ' Progress moves one step only after all three inserts for the
                                    ' row have succeeded.
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While
                                '================================================================================
                                'Executando commit
                                Clas_MySQL.Adodb_Connection.Execute("COMMIT")
                                '================================================================================
                                Seta_Avisos(txt_avisos, "[OK] Importação dos segmentos de baixa tensão finaliza.")
                                ' Reached only after COMMIT, so True here means every segment was
                                ' written.
                                OK = True
                            Else
                                Seta_Avisos(txt_avisos, "Não foi possível encontrar nenhum segmento de baixa tensão.")
                                ' An empty query result is reported as a failure, and no
                                ' transaction is ever started for it.
                                OK = False
                            End If
                            ' The recordset is closed only on this branch, where it was open;
                            ' Finally drops the reference on every path.
                            .Close()
                        End If
                    End With
                Else
                    ' The query failed before any MySQL write, so there is nothing to roll back on
                    ' this path.
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    OK = False
                End If
            Else
                ' Connection failure also skips all MySQL work, but Finally still calls
                ' Disconnect_Oracle.
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                OK = False
            End If

            ' Returning inside Try still runs Finally, so the Oracle connection is closed on
            ' success as well.
            Return OK
        Catch ex As Exception
            ' Oracle errors are checked first, so if that connection holds any error, its last
            ' description is shown even when the exception came from MySQL; str_scripts holds the
            ' last statement built, either the Oracle query or a MySQL insert.
            If Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_Oracle.Adodb_Connection_Oracle.Errors.Item(Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_scripts)
            Else
                ' MySQL provider errors are reported next, with the statement text, before falling
                ' back to the .NET exception message.
                If Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors.Item(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_scripts)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & str_scripts)
                End If
            End If
            'Desfaz transações
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")
            ' The ROLLBACK above discards every row written in this run, not just the failing one,
            ' because all inserts share the transaction started before the loop.
            Return False
        Finally
            ' Runs after both Return statements; the recordset reference is dropped and
            ' Disconnect_Oracle is called whether the import succeeded or not.
            rst = Nothing
            'finaliza a comunicação com o banco de dados de origem
            Clas_Oracle.Disconnect_Oracle()
        End Try

    End Function


End Module
