' Two import routines copy rows from the Oracle schema E2 into MySQL tables of the Falcon
' database, one for structure costs and one for structure materials. Each opens the Oracle
' connection and reads a query into an ADODB recordset. For every row it looks up related ids and
' texts on the MySQL side, builds an INSERT by string concatenation and runs it on
' Adodb_Connection, advancing the progress bar one step. COMMIT follows the loop, and any
' exception reports the latest ADO error with the failing SQL, then issues ROLLBACK.
' Disconnect_Oracle runs in Finally on every exit path.
Imports Falcon_Sup
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_Main

Partial Public Module ModImportacao

    ''' <summary>
    ''' Returns False when the Oracle connection or query fails, or when an exception is caught.
    ''' Otherwise it returns True, including when the recordset is not open or has no rows; in those
    ''' cases nothing is inserted and no COMMIT is sent.
    ''' </summary>
    Public Function Importa_Pn_Estruturas_Cus(ByRef txt_avisos As TextBox,
                                              ByRef Barra_Progresso As ToolStripProgressBar,
                                              ByRef Percentural As ToolStripStatusLabel,
                                              ByRef Informativo As ToolStripStatusLabel) As Boolean

        Dim Rst As New ADODB.Recordset
        Dim Ok As Boolean = True
        Dim IdEstrutura As String = String.Empty
        Dim IdCustoCompra As Double = 0
        Dim QtdeHoras As Double = 0
        Dim ValorHora As Double = 0
        Dim ValorTotal As Double = 0
        ' Id of the pn_estruturas row matched by sigla. It stays 0 when no row matches, because 0
        ' is passed as the lookup default.
        Dim Id_Estrutura_Custo As Double = 0
        Dim Id_Tipo_Custos As Double = 0
        Dim Valor_Tipo_Custo As Double = 0
        Dim Descricao As String = String.Empty
        Dim sql As String = String.Empty

        Try

            Call Seta_Avisos(txt_avisos, "Importando pn_estruturas_cus")

            ' DISTINCT only drops rows that are identical in all five columns. Two rows for the
            ' same structure and cost type that differ in hours or values still produce two
            ' inserts.
            sql = "SELECT DISTINCT   IDESTRUTURA, IDCUSTOCOMPRA, QTDE_HORAS, VALOR_HORA, VALOR_TOTAL " &
                  "FROM E2.ESTRUTURAS_CUSTOS"

            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                If Query_Consult_Oracle(sql, Rst, False, True) Then

                    With Rst
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' This guard keeps Progress_Bars from being given a zero total. It
                            ' also means an empty result skips the COMMIT but still returns True.
                            If .RecordCount > 0 Then

                                ' Called here with the record count as the total. Inside the loop
                                ' it is called with 1 after each row, so the bar advances one step
                                ' per inserted row.
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF

                                    ' Null source fields become "" or 0 before use. IIf returns
                                    ' Object, which is converted implicitly into the typed local
                                    ' variables.
                                    IdEstrutura = IIf(IsDBNull(Rst.Fields("IDESTRUTURA").Value), "", Rst.Fields("IDESTRUTURA").Value)
                                    IdCustoCompra = IIf(IsDBNull(Rst.Fields("IDCUSTOCOMPRA").Value), 0, Rst.Fields("IDCUSTOCOMPRA").Value)
                                    QtdeHoras = IIf(IsDBNull(Rst.Fields("QTDE_HORAS").Value), 0, Rst.Fields("QTDE_HORAS").Value)
                                    ValorHora = IIf(IsDBNull(Rst.Fields("VALOR_HORA").Value), 0, Rst.Fields("VALOR_HORA").Value)
                                    ValorTotal = IIf(IsDBNull(Rst.Fields("VALOR_TOTAL").Value), 0, Rst.Fields("VALOR_TOTAL").Value)

                                    ' The Oracle structure code is matched against sigla after
                                    ' escaping with Set_String_MySql. An unmatched code leaves 0,
                                    ' and that 0 is written into id_pn_estruturas as is, not as
                                    ' NULL.
                                    Id_Estrutura_Custo = GetValorCampoTabela("id",
                                                                             Integracao.BD_Falcon & "." & CO_Table_Pn_Estruturas,
                                                                             "sigla = '" & Set_String_MySql(IdEstrutura, True) & "'",
                                                                             0, False)

                                    ' IDCUSTOCOMPRA is used directly as the tipo_custos id,
                                    ' without a conversion table, unlike the material import
                                    ' below.
                                    Id_Tipo_Custos = IdCustoCompra
                                    ' Value and description are copied from tipo_custos into the
                                    ' new row. With an id of 0 the filter becomes "`id` = 0", and
                                    ' the defaults are used.
                                    Valor_Tipo_Custo = GetValorCampoTabela("valor", Integracao.BD_Falcon & ".`tipo_custos`",
                                                                           "`id` = " & Id_Tipo_Custos, 0, False)
                                    Descricao = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`tipo_custos`",
                                                                    "`id` = " & Id_Tipo_Custos, 0, False)

                                    ' Column order must match the order of the VALUES list. A cost
                                    ' type id of 0 is written as NULL: IdCustoCompra 7 yields "7",
                                    ' and 0 yields "NULL". The row is always marked padrao 0,
                                    ' ativo 1, with dt_cadastro set to the current time.
                                    sql = "INSERT INTO " & Integracao.BD_Falcon & ".`pn_estruturas_cus`( " &
                                          "`id_pn_estruturas`, " &
                                          "`id_tipo_custos`,`vl_tipo_custos`,`ds_tipo_custos`, " &
                                          "`qt_horas`,`vl_horas`,`vl_total`, " &
                                          "`padrao`,`ativo`,`dt_cadastro`, " &
                                          "`id_usuario`, " &
                                          "`ds_usuario`, " &
                                          "`data_hora_usuario`) " &
                                          "VALUES(" & Id_Estrutura_Custo & ",  " &
                                                      IIf(Id_Tipo_Custos > 0, Id_Tipo_Custos, "NULL") & ",  " &
                                                      Set_Double_MySql(Valor_Tipo_Custo) & ",  " &
                                                      Set_String_MySql_Id(Id_Tipo_Custos, Descricao, True) & ",  " &
                                                      Set_Double_MySql(QtdeHoras) & ",  " &
                                                      Set_Double_MySql(ValorHora) & ",  " &
                                                      Set_Double_MySql(ValorTotal) & ", " &
                                          "0, 1, CURRENT_TIMESTAMP()"
                                    ' The text from Set_User_Table_Name goes after
                                    ' CURRENT_TIMESTAMP() and before the closing parenthesis, so
                                    ' it has to supply the values for the three user columns
                                    ' listed last.
                                    sql = sql + Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    ' Each row is executed on its own. The first failing INSERT
                                    ' jumps to Catch, and sql still holds that statement for the
                                    ' message.
                                    Adodb_Connection.Execute(sql)

                                    Call Rst.MoveNext()
                                    Call Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                                ' Reached only after every row has been inserted without an
                                ' exception.
                                Adodb_Connection.Execute("COMMIT")
                                Call Seta_Avisos(txt_avisos, "[OK] Importação pn_estruturas_cus finalizada.")

                                Ok = True

                            End If
                            Call .Close()
                        End If
                    End With

                Else
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Ok = False
                End If
            Else
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Ok = False
            End If

            Return Ok

        Catch ex As Exception
            ' Oracle errors are checked before MySQL errors. Only the last entry of the matching
            ' Errors collection is shown, followed by the text in sql, which is either the query
            ' or the last INSERT built.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " &
                                             Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf &
                                             "SQL: " & sql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " &
                                             Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & vbCrLf &
                                             "SQL: " & sql)
            Else
                Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf &
                                             "SQL: " & sql)
            End If
            ' ROLLBACK is sent to the MySQL connection even when the failure came from the Oracle
            ' side.
            Adodb_Connection.Execute("ROLLBACK")
            Return False

        Finally
            ' Runs after both Return statements and after Catch, so the Oracle connection is
            ' closed on every path.
            Rst = Nothing
            Call Disconnect_Oracle()
        End Try

    End Function

    ''' <summary>
    ''' Follows the same flow and return rules as Importa_Pn_Estruturas_Cus. The differences are
    ''' that lookups pass through conversion tables and that the registration date can come from the
    ''' source.
    ''' </summary>
    Public Function Importa_Pn_Estrutura_Material(ByRef txt_avisos As TextBox,
                                                     ByRef Barra_Progresso As ToolStripProgressBar,
                                                     ByRef Percentural As ToolStripStatusLabel,
                                                     ByRef Informativo As ToolStripStatusLabel) As Boolean

        Dim Rst As New ADODB.Recordset
        Dim ok As Boolean = True

        Dim IdMaterial As Double = 0
        Dim IdUnidade As String = String.Empty
        Dim IdGrupoMaterial As Double = 0
        Dim Nome As String = String.Empty
        Dim ClassifPat As String = String.Empty
        Dim DataHora As Date

        Dim Id_Pn_Unidade_Material As Double = 0
        Dim Sg_Pn_Unidade_Material As String = String.Empty
        Dim Ds_Pn_Unidade_Material As String = String.Empty

        Dim Id_Pn_Grupo_Material As Double = 0
        Dim Sg_Pn_Grupo_Material As String = String.Empty
        Dim Ds_Pn_Grupo_Material As String = String.Empty

        Dim Id_Material_Almox As Double = 0
        Dim Ds_Material_Almox As String = String.Empty

        Dim SQL As String = String.Empty

        Try

            Call Seta_Avisos(txt_avisos, "Importando pn_estrutura_material")

            ' Only materials used by at least one structure with ATIVO = 'S' are selected, in
            ' ascending id order. DATA_HORA is sent as text in 'YYYY-MM-DD HH24:MI:SS' form so it
            ' can be converted to a Date on the client.
            SQL = "SELECT   MATERIAIS.IDMATERIAL, MATERIAIS.IDUNIDADE, MATERIAIS.IDGRUPOMATERIAL, MATERIAIS.NOME, " &
                  "MATERIAIS.CLASSIF_PAT, " &
                  "TO_CHAR(MATERIAIS.DATA_HORA,'YYYY-MM-DD HH24:MI:SS') DATA_HORA " &
                  "FROM E2.MATERIAIS WHERE " &
                  "EXISTS(SELECT * FROM E2.ESTRUTURAS_MATERIAIS WHERE ESTRUTURAS_MATERIAIS.IDMATERIAL = MATERIAIS.IDMATERIAL " &
                  "AND EXISTS(SELECT * FROM E2.ESTRUTURAS WHERE ESTRUTURAS.IDESTRUTURA = ESTRUTURAS_MATERIAIS.IDESTRUTURA " &
                  "AND ESTRUTURAS.ATIVO = 'S'))" &
                  "ORDER BY MATERIAIS.IDMATERIAL ASC "

            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                If Query_Consult_Oracle(SQL, Rst, False, True) Then

                    With Rst
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF

                                    IdMaterial = IIf(IsDBNull(Rst.Fields("IDMATERIAL").Value), 0, Rst.Fields("IDMATERIAL").Value)
                                    IdUnidade = IIf(IsDBNull(Rst.Fields("IDUNIDADE").Value), "", Rst.Fields("IDUNIDADE").Value)
                                    IdGrupoMaterial = IIf(IsDBNull(Rst.Fields("IDGRUPOMATERIAL").Value), 0, Rst.Fields("IDGRUPOMATERIAL").Value)
                                    Nome = IIf(IsDBNull(Rst.Fields("NOME").Value), "", Rst.Fields("NOME").Value)
                                    ClassifPat = IIf(IsDBNull(Rst.Fields("CLASSIF_PAT").Value), "", Rst.Fields("CLASSIF_PAT").Value)
                                    ' A null DATA_HORA yields Nothing, which for Date is the
                                    ' default value. The check further down relies on this to
                                    ' choose CURRENT_TIMESTAMP().
                                    DataHora = IIf(IsDBNull(Rst.Fields("DATA_HORA").Value), Nothing, Rst.Fields("DATA_HORA").Value)

                                    ' The Oracle unit code is mapped to the Falcon unit id through
                                    ' the conversion table, with 0 as the default. The sigla and
                                    ' descricao lookups that follow then fall back to "" when the
                                    ' id is 0.
                                    Id_Pn_Unidade_material = ModConversao.Get_Sub_Tabelas_Conversao(CO_Table_Pn_Unidade_Material, IdUnidade, 0)
                                    Sg_Pn_Unidade_Material = GetValorCampoTabela("sigla", Integracao.BD_Falcon & "." & CO_Table_Pn_Unidade_Material,
                                                                                 "id = " & Id_Pn_Unidade_Material, "", False)

                                    Ds_Pn_Unidade_Material = GetValorCampoTabela("descricao", Integracao.BD_Falcon & "." & CO_Table_Pn_Unidade_Material,
                                                                                 "id = " & Id_Pn_Unidade_Material, "", False)

                                    ' The group id is mapped the same way as the unit, and its
                                    ' sigla and descricao are looked up by the converted id.
                                    Id_Pn_Grupo_Material = ModConversao.Get_Sub_Tabelas_Conversao(CO_Table_Pn_Grupo_Material, IdGrupoMaterial, 0)

                                    Sg_Pn_Grupo_Material = GetValorCampoTabela("sigla", Integracao.BD_Falcon & "." & CO_Table_Pn_Grupo_Material,
                                                                               "id = " & Id_Pn_Grupo_Material, "", False)

                                    Ds_Pn_Grupo_Material = GetValorCampoTabela("descricao", Integracao.BD_Falcon & "." & CO_Table_Pn_Grupo_Material,
                                                                               "id = " & Id_Pn_Grupo_Material, "", False)

                                    ' The Oracle material id is mapped to a material in the
                                    ' BD_Almox database, and its description is read from that
                                    ' database rather than from BD_Falcon.
                                    Id_Material_Almox = ModConversao.Get_Conversao_Material_Almox(IdMaterial)
                                    Ds_Material_Almox = GetValorCampoTabela("descricao", Integracao.BD_Almox & ".material",
                                                                            "id = " & Id_Material_Almox, "", False)

                                    ' The sigla column is always inserted as an empty string, and
                                    ' descricao takes the source NOME. A foreign id of 0 or less
                                    ' becomes NULL. The extra column receives CLASSIF_PAT in upper
                                    ' case, and id_antigo receives the Oracle IDMATERIAL
                                    ' unchanged.
                                    SQL = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material & "( " &
                                          "`sigla`,`descricao`, " &
                                          "`id_pn_unidade_material`,`sg_pn_unidade_material`,`ds_pn_unidade_material`, " &
                                          "`id_pn_grupo_material`,`sg_pn_grupo_material`,`ds_pn_grupo_material`, " &
                                          "`id_material_almox`,`ds_material_almox`,`extra`, " &
                                          "`id_antigo`, " &
                                          "`padrao`,`ativo`,`dt_cadastro`, " &
                                          "`id_usuario`, " &
                                          "`ds_usuario`, " &
                                          "`data_hora_usuario`) " &
                                          "VALUES('', '" &
                                                    Set_String_MySql(Nome, True) & "',  " &
                                                    IIf(Id_Pn_Unidade_material > 0, Id_Pn_Unidade_material, "NULL") & ",  " &
                                                    Set_String_MySql_Id(Id_Pn_Unidade_material, Sg_Pn_Unidade_Material, True) & ",  " &
                                                    Set_String_MySql_Id(Id_Pn_Unidade_material, Ds_Pn_Unidade_Material, True) & ",  " &
                                                    IIf(Id_Pn_Grupo_material > 0, Id_Pn_Grupo_material, "NULL") & ",  " &
                                                    Set_String_MySql_Id(Id_Pn_Grupo_material, Sg_Pn_Grupo_material, True) & ",  " &
                                                    Set_String_MySql_Id(Id_Pn_Grupo_material, Ds_Pn_Grupo_material, True) & ",  " &
                                                    IIf(Id_Material_Almox > 0, Id_Material_Almox, "NULL") & ",  " &
                                                    Set_String_MySql_Id(Id_Material_Almox, Ds_Material_Almox, True) & ", '" &
                                                    Set_String_MySql(ClassifPat.ToUpper, True) & "'" & ",  " &
                                                    IdMaterial & ", 0, 1, "
                                    ' A source date is written into dt_cadastro when present. A
                                    ' null DATA_HORA falls back to the time of the insert.
                                    If DataHora <> Nothing Then
                                        SQL = SQL & "'" & Set_Date_MySql(DataHora, True) & "'"
                                    Else
                                        SQL = SQL & "CURRENT_TIMESTAMP()"
                                    End If
                                    ' The user columns are appended in the same way as in the cost
                                    ' import, after the date value and before the closing
                                    ' parenthesis.
                                    SQL = SQL & Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    Adodb_Connection.Execute(SQL)

                                    Call Rst.MoveNext()
                                    Call Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                                ' COMMIT is reached only when every material row was inserted
                                ' without an exception.
                                Adodb_Connection.Execute("COMMIT")
                                Call Seta_Avisos(txt_avisos, "[OK] Importação pn_estrutura_material finalizada.")

                                ok = True

                            End If
                            Call .Close()
                        End If
                    End With

                Else
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    ok = False
                End If
            Else
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                ok = False
            End If

            Return ok

        Catch ex As Exception
            ' Error reporting matches the cost import: the Oracle error is checked first, then the
            ' MySQL error, then the exception message, each followed by the SQL text built last.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " &
                                             Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf &
                                             "SQL: " & SQL)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " &
                                             Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & vbCrLf &
                                             "SQL: " & SQL)
            Else
                Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf &
                                             "SQL: " & SQL)
            End If
            ' Sent to the MySQL connection regardless of which side raised the exception.
            Adodb_Connection.Execute("ROLLBACK")
            Return False

        Finally
            ' The recordset reference is cleared and the Oracle connection is closed here,
            ' whichever path the function took.
            Rst = Nothing
            Call Disconnect_Oracle()
        End Try

    End Function

End Module
