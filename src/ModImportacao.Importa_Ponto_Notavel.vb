' Copies each distinct row of the Oracle table E2.PONTOSC into the Falcon MySQL notable-point
' table, and adds one companion "_pat" row per point. Rows come from a single ordered query, and
' null values get defaults. Source codes are mapped to destination ids through the lookup helpers.
' Two INSERT statements are built as literal SQL text and run on Adodb_Connection inside one
' transaction, which is committed after the last row and rolled back on any exception. Progress
' and messages go to the caller's status bar and text box, and the Finally block closes the Oracle
' connection on every exit.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand

Partial Public Module ModImportacao
#Region "Propriedade/Domínios/Variáveis"
#End Region

#Region "Importação"

#Region "Ponto Notável"

    ''' <summary>
    ''' Returns True only after every row is inserted and committed, or when the recordset comes
    ''' back closed. Returns False on a failed connection, a failed query, an empty result or any
    ''' exception; in each of these cases a message is written to txt_avisos.
    ''' </summary>
    Public Function Importa_Ponto_Notavel(
                             ByRef txt_avisos As TextBox,
                             ByRef Barra_Progresso As ToolStripProgressBar,
                             ByRef Percentural As ToolStripStatusLabel,
                             ByRef Informativo As ToolStripStatusLabel
                             ) As Boolean
        ' Starts as True and is never changed when the recordset is not open, so that path also
        ' reports success.
        Dim bool_resultado As Boolean = True
        ' Variável tabela de origem
        Dim str_tipo_ponto_notavel As String
        Dim str_id_caracteristica_poste As String
        Dim str_id_proprietario As String
        Dim str_perimetro As String
        Dim dbl_id_regiao As Double
        Dim dbl_id_bairro As Double
        Dim dbl_id_rua As Double
        Dim dbl_numero As Double
        ' These Date variables hold Date.MinValue when the source value is null, because IIf
        ' yields Nothing and Nothing becomes the default Date; the insert uses that value to mean
        ' "no date".
        Dim dbl_data_fabricacao As Date
        Dim dbl_data_implantacao As Date
        Dim dbl_data_hora As Date
        Dim dbl_coordenadaX As Double
        Dim dbl_coordenadaY As Double
        Dim dbl_id_pontosc As Double
        Dim int_angulo As Integer
        Dim int_angulo_texto As Integer
        Dim str_texto As String
        Dim str_arquivo As String
        ' Variável tabela de destino
        Dim dbl_pn_nox As Double
        Dim dbl_pn_noy As Double
        Dim dbl_id_tipo_instalacao As Double
        Dim dbl_id_tipo_pn As Double
        Dim dbl_id_situacao_pn As Double
        Dim dbl_id_proprietario As Double
        Dim dbl_id_regiao_n As Double
        Dim dbl_id_uf_n As Double
        Dim dbl_id_cidade_n As Double
        Dim dbl_id_distrito_n As Double
        Dim dbl_id_bairro_n As Double
        Dim dbl_id_logradouro_n As Double
        Dim dbl_id_tabela_acte As Double
        ' Declared outside the Try so that the Catch block can append the statement that was being
        ' built or run when the error happened.
        Dim str_sql As String = ""

        Dim rst_origem As New ADODB.Recordset

        Try

            Call Seta_Avisos(txt_avisos, "Importando ponto notável")

            ' DISTINCT compares whole rows, so one IDPONTOSC can still appear twice if any other
            ' column differs. The NVL columns can never be null, which makes their IsDBNull
            ' fallbacks below unreachable. ORDER BY inserts the points in ascending source id.
            str_sql = "SELECT DISTINCT "
            str_sql += "  P.TPONNOT"
            str_sql += ", P.IDCARACPOSTE"
            str_sql += ", P.IDPROPRIETARIO"
            str_sql += ", P.PERIMETRO"
            str_sql += ", NVL(P.IDREGIAO,0) IDREGIAO"
            str_sql += ", NVL(P.IDBAIRRO,0) IDBAIRRO"
            str_sql += ", NVL(P.IDRUA,0) IDRUA"
            str_sql += ", NVL(P.NUMERO,0) NUMERO"
            ' Dates arrive as text in this fixed format and are converted to Date when assigned to
            ' the Date variables in the loop.
            str_sql += ", TO_CHAR(P.DATA_FABRICACAO,'YYYY-MM-DD HH24:MI:SS') DATA_FABRICACAO"
            str_sql += ", TO_CHAR(P.DATA_IMPLANTACAO,'YYYY-MM-DD HH24:MI:SS') DATA_IMPLANTACAO"
            str_sql += ", TO_CHAR(P.DATA_HORA,'YYYY-MM-DD HH24:MI:SS') DATA_HORA"
            str_sql += ", NVL(P.COORDENADAX,0) COORDENADAX"
            str_sql += ", NVL(P.COORDENADAY,0) COORDENADAY"
            str_sql += ", P.IDPONTOSC"
            str_sql += ", P.ANGULO"
            str_sql += ", P.ANGULO_TEXTO"
            str_sql += ", P.TEXTO"
            str_sql += ", P.ARQ_SIMBOLO"
            str_sql += " FROM E2.PONTOSC P"
            str_sql += " ORDER BY P.IDPONTOSC ASC"

            If Connect_Oracle(Oracle_Driver,
                              Oracle_Tnsnames,
                              Oracle_User_Name,
                              Oracle_Password) Then
                If Query_Consult_Oracle(str_sql, rst_origem, False, True) Then


                    With rst_origem
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, CDbl(.RecordCount))

                                ' The transaction opens only once rows are known to exist, so both
                                ' inserts for every point form one unit with the COMMIT or
                                ' ROLLBACK below.
                                Adodb_Connection.Execute("START TRANSACTION")

                                Do While Not .EOF
                                    ' Pega valores
                                    str_tipo_ponto_notavel = IIf(IsDBNull(.Fields("TPONNOT").Value), "", .Fields("TPONNOT").Value)
                                    str_id_caracteristica_poste = IIf(IsDBNull(.Fields("IDCARACPOSTE").Value), "", .Fields("IDCARACPOSTE").Value)
                                    str_id_proprietario = IIf(IsDBNull(.Fields("IDPROPRIETARIO").Value), "", .Fields("IDPROPRIETARIO").Value)
                                    ' A null perimeter becomes "U" before it is passed to
                                    ' Get_Regiao, so the region lookup always gets a code.
                                    str_perimetro = IIf(IsDBNull(.Fields("PERIMETRO").Value), "U", .Fields("PERIMETRO").Value)
                                    dbl_id_regiao = IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)
                                    dbl_id_bairro = IIf(IsDBNull(.Fields("IDBAIRRO").Value), 0, .Fields("IDBAIRRO").Value)
                                    dbl_id_rua = IIf(IsDBNull(.Fields("IDRUA").Value), 0, .Fields("IDRUA").Value)
                                    dbl_numero = IIf(IsDBNull(.Fields("NUMERO").Value), 0, .Fields("NUMERO").Value)
                                    dbl_data_fabricacao = IIf(IsDBNull(.Fields("DATA_FABRICACAO").Value), Nothing, .Fields("DATA_FABRICACAO").Value)
                                    dbl_data_implantacao = IIf(IsDBNull(.Fields("DATA_IMPLANTACAO").Value), Nothing, .Fields("DATA_IMPLANTACAO").Value)
                                    dbl_data_hora = IIf(IsDBNull(.Fields("DATA_HORA").Value), Nothing, .Fields("DATA_HORA").Value)
                                    dbl_coordenadaX = IIf(IsDBNull(.Fields("COORDENADAX").Value), 0, .Fields("COORDENADAX").Value)
                                    dbl_coordenadaY = IIf(IsDBNull(.Fields("COORDENADAY").Value), 0, .Fields("COORDENADAY").Value)
                                    dbl_id_pontosc = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)
                                    int_angulo = IIf(IsDBNull(.Fields("ANGULO").Value), 0, .Fields("ANGULO").Value)
                                    int_angulo_texto = IIf(IsDBNull(.Fields("ANGULO_TEXTO").Value), 0, .Fields("ANGULO_TEXTO").Value)
                                    str_texto = IIf(IsDBNull(.Fields("TEXTO").Value), "", .Fields("TEXTO").Value)
                                    str_arquivo = IIf(IsDBNull(.Fields("ARQ_SIMBOLO").Value), "", .Fields("ARQ_SIMBOLO").Value)

                                    ' Pega próximos dados
                                    dbl_pn_nox = Get_Caracteristica_Seldavio(str_id_caracteristica_poste, 0)
                                    dbl_pn_noy = 1
                                    dbl_id_regiao_n = Get_Regiao(str_perimetro)
                                    ' Region 3 gives installation type 9, and every other region,
                                    ' including an unresolved 0, gives 8; it goes to
                                    ' id_tipo_instalacao, and the fixed 1 in dbl_pn_noy is the
                                    ' situation.
                                    dbl_id_situacao_pn = IIf(dbl_id_regiao_n = 3, 9, 8)
                                    ' The type and owner codes are text keys into the conversion
                                    ' tables, and the result is the destination id. An owner id of
                                    ' 0 or below becomes NULL in the insert.
                                    dbl_id_tipo_pn = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Ponto_Notavel, str_tipo_ponto_notavel, 1)
                                    dbl_id_proprietario = Get_Sub_Tabelas_Conversao(CO_Table_Proprietario, str_id_proprietario, 1)
                                    ' The state id is resolved first because the city, district,
                                    ' neighbourhood and street lookups all take it as an argument.
                                    ' All of these lookups are keyed by the source region,
                                    ' neighbourhood and street ids, not by the converted region
                                    ' id.
                                    dbl_id_uf_n = Get_Uf(dbl_id_regiao, idbl_id_uf)
                                    dbl_id_cidade_n = Get_Cidade(dbl_id_regiao, dbl_id_uf_n, 0)
                                    dbl_id_distrito_n = Get_Distrito(dbl_id_regiao, dbl_id_uf_n, 0)
                                    dbl_id_bairro_n = Get_Bairro(dbl_id_bairro, dbl_id_regiao, dbl_id_regiao, dbl_id_uf_n, 0)
                                    dbl_id_logradouro_n = Get_Logradouro(dbl_id_rua, dbl_id_bairro, dbl_id_regiao, dbl_id_regiao, dbl_id_uf_n, 0)

                                    ' Importa
                                    str_sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel & "(`id`, `id_tipo_ponto_notavel`, `id_caracteristica`, `id_situacao_ponto_notavel`, `id_distribuidora`, `id_conjunto_eletrico`, `id_proprietario`, `id_regiao`, `nr_serie`, `id_antigo`, `id_tipo_instalacao`, `id_uf`, `id_cidade` ,`id_distrito`, `id_bairro`, `id_logradouro`, `dt_fabricacao`, `dt_instalacao`, `dt_movimentacao`, `r_nox`, `r_noy`, `d_nox`, `d_noy`, `d_angulo`, `t_angulo`, `texto`, `arquivo_simbologia`, `dt_cadastro`, `padrao`, `ativo`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES"

                                    str_sql += "("
                                    ' Values must follow the column list above one for one. The
                                    ' source id fills both `id` and `id_antigo`, so the
                                    ' destination keeps the source numbering.
                                    str_sql += CStr(dbl_id_pontosc) & ","
                                    str_sql += CStr(dbl_id_tipo_pn) & ","
                                    ' The > 0 test writes the id itself or the literal NULL. For
                                    ' example, a characteristic of 12 writes 12, and 0 writes
                                    ' NULL. Every IIf in this block follows the same rule.
                                    str_sql += IIf(dbl_pn_nox > 0, dbl_pn_nox, "NULL") & ","
                                    str_sql += IIf(dbl_pn_noy > 0, dbl_pn_noy, "NULL") & ","
                                    str_sql += IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                                    str_sql += IIf(idbl_id_conjunto_eletrico > 0, idbl_id_conjunto_eletrico, "NULL") & ","
                                    str_sql += IIf(dbl_id_proprietario > 0, dbl_id_proprietario, "NULL") & ","
                                    str_sql += IIf(dbl_id_regiao_n > 0, dbl_id_regiao_n, "NULL") & ","
                                    ' NUMERO feeds nr_serie. Because NVL turns a null NUMERO into
                                    ' 0, a missing number ends up as NULL here.
                                    str_sql += IIf(dbl_numero > 0, dbl_numero, "NULL") & ","
                                    str_sql += CStr(dbl_id_pontosc) & ","
                                    str_sql += IIf(dbl_id_situacao_pn > 0, dbl_id_situacao_pn, "NULL") & ","
                                    ' Unlike the ids above, these lookup results are written as
                                    ' they are, so a 0 from a lookup is stored as 0, not NULL.
                                    str_sql += CStr(dbl_id_uf_n) & ","
                                    str_sql += CStr(dbl_id_cidade_n) & ","
                                    str_sql += CStr(dbl_id_distrito_n) & ","
                                    str_sql += CStr(dbl_id_bairro_n) & ","
                                    str_sql += CStr(dbl_id_logradouro_n) & ","

                                    ' Each date becomes a quoted MySQL date literal, or NULL when
                                    ' it was null in the source (Date.MinValue).
                                    If dbl_data_fabricacao <> Date.MinValue Then
                                        str_sql += "'" & Set_Date_MySql(dbl_data_fabricacao, True) & "',"
                                    Else : str_sql += "NULL,"
                                    End If
                                    If dbl_data_implantacao <> Date.MinValue Then
                                        str_sql += "'" & Set_Date_MySql(dbl_data_implantacao, True) & "',"
                                    Else : str_sql += "NULL,"
                                    End If
                                    If dbl_data_hora <> Date.MinValue Then
                                        str_sql += "'" & Set_Date_MySql(dbl_data_hora, True) & "',"
                                    Else : str_sql += "NULL,"
                                    End If

                                    ' The same X and Y pair fills both the r_nox/r_noy and the
                                    ' d_nox/d_noy columns.
                                    str_sql += Set_Double_MySql(dbl_coordenadaX) & ","
                                    str_sql += Set_Double_MySql(dbl_coordenadaY) & ","
                                    str_sql += Set_Double_MySql(dbl_coordenadaX) & ","
                                    str_sql += Set_Double_MySql(dbl_coordenadaY) & ","
                                    str_sql += CStr(int_angulo) & ","
                                    str_sql += CStr(int_angulo_texto) & ","
                                    ' Set_String_MySql prepares the text, and the surrounding
                                    ' single quotes are added here.
                                    str_sql += "'" & Set_String_MySql(str_texto, False) & "',"
                                    str_sql += "'" & Set_String_MySql(str_arquivo, False) & "',"
                                    ' dt_cadastro reuses DATA_HORA when present. Otherwise it
                                    ' falls back to the MySQL server's current time, unlike
                                    ' dt_movimentacao, which stays NULL in that case.
                                    If dbl_data_hora <> Date.MinValue Then
                                        str_sql += "'" & Set_Date_MySql(dbl_data_hora, True) & "',"
                                    Else : str_sql += "CURRENT_TIMESTAMP(),"
                                    End If
                                    ' padrao is 0 and ativo is 1. The user-audit values that fill
                                    ' the last three columns come from Set_User_Table_Name.
                                    str_sql += "0,1"
                                    str_sql += Set_User_Table_Name(User_Table_Insert, "")
                                    str_sql += ");"
                                    Adodb_Connection.Execute(str_sql)

                                    ' The point was written with its source id, which keys the
                                    ' _pat record (an explicit id generates no LAST_INSERT_ID).
                                    dbl_id_tabela_acte = dbl_id_pontosc

                                    ' Every point gets exactly one companion row in the "_pat"
                                    ' table, keyed by the same id as the point.
                                    str_sql = "INSERT INTO " & Integracao.BD_Falcon & "."
                                    str_sql += CO_Table_Ponto_Notavel + "_pat "
                                    str_sql += "( `id`, `odi`, `ti`, `ds_ti`, `cm`, `ds_cm`, `tuc`, `ds_tuc`, `a1`, `ds_a1`, `a2`, `ds_a2`, `a3`, `ds_a3`, `a4`, `ds_a4`, `a5`, `ds_a5`, `a6`, `ds_a6`, `uar`, `ds_uar`, `sc`, `ds_sc`, `dt_imobilizacao`, `dt_desativacao`) VALUES "
                                    str_sql += "("
                                    ' Only the id varies. Every other column takes the same fixed
                                    ' codes, NULL descriptions and 1900-01-01 dates for every
                                    ' point.
                                    str_sql += CStr(dbl_id_tabela_acte) & ",'7001','00',NULL,'999',NULL,'000',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'',NULL,'',NULL,'1900-01-01','1900-01-01');"
                                    Adodb_Connection.Execute(str_sql)

                                    ' The cursor moves before the progress bar is advanced by one
                                    ' step, so the bar's count matches the rows already written.
                                    .MoveNext()
                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop
                                ' The commit is reached only when no insert threw an exception, so
                                ' either all points and their _pat rows are kept, or none are.
                                Adodb_Connection.Execute("COMMIT")
                                Call Seta_Avisos(txt_avisos, "[OK] Importação do ponto notável finaliza.")
                                bool_resultado = True
                            Else
                                Call Seta_Avisos(txt_avisos, "Não foi possível encontrar nenhum ponto notável.")
                                bool_resultado = False
                            End If
                            ' The recordset is closed only when it was opened; in every case it is
                            ' released in Finally.
                            .Close()
                        End If
                    End With
                Else
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    bool_resultado = False
                End If
            Else
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                bool_resultado = False
            End If

            Return bool_resultado
        Catch ex As Exception
            ' The Oracle provider's error list is checked first, then the MySQL one, then the .NET
            ' message. Each message shows the last provider error and the SQL text held at that
            ' moment.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_sql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_sql)
            Else : Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & str_sql)
            End If
            ' The rollback discards every row inserted since START TRANSACTION, whichever
            ' statement failed.
            Call Adodb_Connection.Execute("ROLLBACK")
            Return False
        Finally
            ' Finally runs after each Return, so the Oracle connection is closed on both success
            ' and failure.
            rst_origem = Nothing
            Call Disconnect_Oracle()
        End Try
    End Function


#End Region


#End Region

End Module
