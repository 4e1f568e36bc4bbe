' Copies cities, districts and neighbourhoods from the Oracle tables E2.REGIAO and E2.BAIRROS into
' the MySQL CEP tables through ADODB. Each import either updates a matching row with the Oracle
' ids in `id_antigo` or inserts a new row. Both functions take the same path: clear the old
' `id_antigo` markers, query Oracle, open a MySQL transaction, resolve each row's UF and target
' ids, write the row, then commit. On an exception they roll back, and they always disconnect
' Oracle. The neighbourhood import passes Oracle region ids to Get_Cidade and Get_Distrito, and
' only the city import writes those region ids into `cidade` and `distrito`, so cities must be
' imported first.
Imports System.Windows.Forms
Imports ADODB
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand

Partial Public Module ModImportacao

    ''' <summary>
    ''' Company UF acronym, read once when the module is first used. Both imports fall back to it
    ''' when an Oracle row has no UF.
    ''' </summary>
    Private ReadOnly istr_UF As String = CStr(GetValorCampoTabela("uf", Integracao.BD_Falcon & ".`empresa`", "", "", True))
    ''' <summary>
    ''' Relies on istr_UF being declared above it, because module fields are initialized in textual
    ''' order. If the order were swapped, the WHERE clause would be built before istr_UF is set.
    ''' </summary>
    Private ReadOnly idbl_id_uf As Double = CDbl(GetValorCampoTabela("id", Integracao.BD_Cep_Nss & ".`uf`", "`sigla` = '" & istr_UF & "'", 0, True))
    ''' <summary>
    ''' Default distributor, owner and electrical set: the rows flagged `padrao` = 1, read once like
    ''' the fields above.
    ''' </summary>
    Private ReadOnly idbl_id_distribuidora As Double = CDbl(GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Distribuidora, "`padrao` = 1", 0, False))
    Private ReadOnly idbl_id_proprietario As Double = CDbl(GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Proprietario, "`padrao` = 1", 0, False))
    Private ReadOnly idbl_id_conjunto_eletrico As Double = CDbl(GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Conjunto_Eletrico, "`padrao` = 1", 0, False))

    ''' <summary>
    ''' Returns False when Oracle cannot be connected or queried, or when any exception is raised.
    ''' An empty result set only writes a notice and still returns True.
    ''' </summary>
    Public Function Importa_Logradouro_Cidade(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        Dim _rt As Boolean = True
        Dim _cidades_id_old As Double = 0
        Dim _cidades_nome As String = ""
        Dim _cidades_ibge As Double = 0
        Dim _cidades_uf As String = ""
        Dim _cidades_id As Double = 0

        Dim _uf_sigla As String = ""
        Dim _uf_id As Double = 0

        Dim _cidades_id_old_encontrado As Double = 0

        ' Comma-separated list of IDREGIAO values to skip. A blank list leaves the query
        ' unfiltered.
        Dim _id_regiao_nao_utilizar As String = Nao_Importar_IDREGIAO()

        Dim strSql As String = ""
        Dim rst_consulta As New Recordset

        Try
            Seta_Avisos(txt_avisos, "Inicializado as cidades / distrito.")

            'exclui os dados.
            strSql = "UPDATE " & Integracao.BD_Cep_Nss & ".`cidade` SET `id_antigo` = NULL, `zona` = NULL "
            ' The markers are cleared outside the transaction opened below. A later ROLLBACK does
            ' not restore them, and cities missing from this run stay unmapped.
            Adodb_Connection.Execute(strSql)
            strSql = "UPDATE " & Integracao.BD_Cep_Nss & ".`distrito` SET `id_antigo` = NULL "
            Adodb_Connection.Execute(strSql)

            strSql = "SELECT DISTINCT"
            strSql += "  IDREGIAO"
            strSql += ", NOME"
            strSql += ", MUNICIPIO_IBGE"
            strSql += ", UF"
            strSql += " FROM E2.REGIAO"
            strSql += " WHERE IDREGIAO > 0"
            ' A list such as "5, 9" becomes " AND IDREGIAO NOT IN(5, 9) " before the ORDER BY is
            ' appended.
            If _id_regiao_nao_utilizar.Trim <> "" Then strSql = strSql & " AND IDREGIAO NOT IN(" & _id_regiao_nao_utilizar & ") "
            strSql += " ORDER BY IDREGIAO ASC"

            ' The Finally block disconnects Oracle on every path, including the early returns
            ' below.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                If Query_Consult_Oracle(strSql, rst_consulta, False, True) Then
                    With rst_consulta
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                ' Sized once with the total row count. Each loop pass then
                                ' advances it by one.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' Every city and district write of this run shares one MySQL
                                ' transaction. It is committed after the loop or rolled back in
                                ' the Catch.
                                Adodb_Connection.Execute("START TRANSACTION")
                                Do While Not .EOF
                                    ' Null Oracle fields become 0 or an empty string, so the CStr
                                    ' calls in the SQL below never see DBNull.
                                    _cidades_id_old = IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)
                                    _cidades_nome = IIf(IsDBNull(.Fields("NOME").Value), "", .Fields("NOME").Value)
                                    _cidades_ibge = IIf(IsDBNull(.Fields("MUNICIPIO_IBGE").Value), 0, .Fields("MUNICIPIO_IBGE").Value)
                                    _cidades_uf = IIf(IsDBNull(.Fields("UF").Value), "", .Fields("UF").Value)
                                    _uf_sigla = _cidades_uf
                                    ' An empty UF in Oracle is treated as the company's own UF.
                                    If _uf_sigla.Trim = "" Then _uf_sigla = istr_UF

                                    _uf_id = Get_Uf_Sigla(_uf_sigla)
                                    ' A positive id means an existing city in that UF matched, so
                                    ' it is updated. Zero or less leads to an insert.
                                    _cidades_id = Get_Cidade_Id_Possivel(_uf_id, _cidades_nome, _cidades_id_old)
                                    strSql = ""
                                    If _cidades_id > 0 Then
                                        strSql = "UPDATE " & Integracao.BD_Cep_Nss & ".`cidade` SET `id_antigo` = " & CStr(_cidades_id_old) & ", `ibge` = '" & CStr(_cidades_ibge) & "' WHERE `id_uf` = " & CStr(_uf_id) & "   AND `id` = " & CStr(_cidades_id)
                                        Adodb_Connection.Execute(strSql)
                                        ' Every district of the matched city receives the same
                                        ' Oracle region id and is renamed GERAL.
                                        strSql = "UPDATE " & Integracao.BD_Cep_Nss & ".`distrito` SET `id_antigo` = " & CStr(_cidades_id_old) & ", `descricao` =  'GERAL' WHERE `id_uf` = " & CStr(_uf_id) & "   AND `id_cidade` = " & CStr(_cidades_id)
                                        Adodb_Connection.Execute(strSql)
                                    Else
                                        strSql = "INSERT INTO " & Integracao.BD_Cep_Nss & ".`cidade` (`descricao`, `id_uf`, `ibge`, `zona`, `cep_unico`, `padrao`, `ativo`, `id_antigo`) VALUES "
                                        ' The name is escaped by Set_String_MySql. New cities get
                                        ' zona 0, cep_unico '00000000', padrao 0 and ativo 1.
                                        strSql = strSql & "('" & Set_String_MySql(_cidades_nome, False) & "'," & CStr(_uf_id) & ",'" & CStr(_cidades_ibge) & "',0, '00000000', 0, 1," & CStr(_cidades_id_old) & ");"
                                        Adodb_Connection.Execute(strSql)
                                        ' The new city's auto-increment id is read right after the
                                        ' insert, so the default district below links to it.
                                        _cidades_id_old_encontrado = Get_Last_Insert_ID(CO_Table_Cep_Cidade, Integracao.BD_Cep_Nss)

                                        strSql = "INSERT INTO " & Integracao.BD_Cep_Nss & ".`distrito` (`descricao`, `id_uf`, `id_cidade`, `padrao`, `ativo`, `id_antigo`) VALUES "
                                        strSql = strSql & "('GERAL'," & CStr(_uf_id) & "," & CStr(_cidades_id_old_encontrado) & ", 0, 1," & CStr(_cidades_id_old) & ");"
                                        Adodb_Connection.Execute(strSql)
                                    End If

                                    .MoveNext()
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop
                                Adodb_Connection.Execute("COMMIT")

                                ' Runs after COMMIT, so its work is not part of the transaction
                                ' above.
                                Call Atualiza_Distrito(txt_avisos)

                                Seta_Avisos(txt_avisos, "[OK] Importação das cidades / distritos finaliza.")
                            Else
                                Seta_Avisos(txt_avisos, "Não foi possível encontrar nenhuma cidade.")
                            End If
                            ' Close is only reached when the recordset was opened.
                            .Close()
                        End If
                    End With
                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    _rt = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                _rt = False
            End If

            Return _rt
        Catch ex As Exception
            ' Error text prefers the last Oracle driver error, then the last MySQL error, then the
            ' exception message. strSql shows the statement being built or run when the failure
            ' happened.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & strSql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & strSql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & strSql)
            End If
            Adodb_Connection.Execute("ROLLBACK")
            Return False
        Finally
            ' Runs after every Return in the Try and in the Catch.
            rst_consulta = Nothing
            Call Disconnect_Oracle()
        End Try
    End Function

    ''' <summary>
    ''' Same flow as the city import, one level down. It uses the region id stored during the city
    ''' import to find each neighbourhood's city and district.
    ''' </summary>
    Public Function Importa_Logradouro_Bairro(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        Dim _rt As Boolean = True
        Dim _regiao_id_old As Double = 0
        Dim _bairro_id_old As Double = 0
        Dim _bairro_nome As String = ""
        Dim _uf_sigla_oracle As String = ""
        Dim _uf_id As Double = 0
        Dim _uf_sigla As String = ""

        Dim _cidade_id As Double = 0
        Dim _distrito_id As Double = 0
        Dim _bairro_id As Double = 0

        Dim _id_regiao_nao_utilizar As String = Nao_Importar_IDREGIAO()

        Dim strSql As String = ""
        Dim rst_consulta As New Recordset

        Try
            Seta_Avisos(txt_avisos, "Inicializado os bairros.")

            'exclui os dados.
            strSql = "UPDATE " & Integracao.BD_Cep_Nss & ".`bairro` SET `id_antigo` = NULL, `id_antigo_cidade`= NULL, `livro` = NULL"
            ' Also clears `livro`. Like the city reset, this runs before the transaction starts.
            Adodb_Connection.Execute(strSql)

            strSql = "SELECT DISTINCT"
            strSql += "  B.IDREGIAO"
            strSql += ", B.IDBAIRRO"
            strSql += ", B.NOME"
            strSql += ", R.UF"
            strSql += " FROM E2.BAIRROS B,"
            strSql += "      E2.REGIAO R"
            ' The join supplies each neighbourhood with its region's UF. Neighbourhoods whose
            ' region is absent from E2.REGIAO are not imported.
            strSql += " WHERE B.IDREGIAO = R.IDREGIAO"
            strSql += "   AND B.IDREGIAO > 0"
            If _id_regiao_nao_utilizar.Trim <> "" Then strSql = strSql & " AND B.IDREGIAO NOT IN(" & _id_regiao_nao_utilizar & ") "
            ' Ordering by region and then by neighbourhood keeps all neighbourhoods of one city
            ' together.
            strSql += " ORDER BY B.IDREGIAO ASC, B.IDBAIRRO ASC"

            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                If Query_Consult_Oracle(strSql, rst_consulta, False, True) Then
                    With rst_consulta
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Adodb_Connection.Execute("START TRANSACTION")
                                Do While Not .EOF
                                    _regiao_id_old = IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)
                                    _bairro_id_old = IIf(IsDBNull(.Fields("IDBAIRRO").Value), 0, .Fields("IDBAIRRO").Value)
                                    _bairro_nome = IIf(IsDBNull(.Fields("NOME").Value), "", .Fields("NOME").Value)
                                    _uf_sigla_oracle = IIf(IsDBNull(.Fields("UF").Value), "", .Fields("UF").Value)
                                    _uf_sigla = _uf_sigla_oracle
                                    If _uf_sigla.Trim = "" Then _uf_sigla = istr_UF

                                    _uf_id = Get_Uf_Sigla(_uf_sigla)
                                    ' City and district are looked up from the Oracle region id,
                                    ' which the city import wrote into `cidade` and `distrito`.
                                    _cidade_id = Get_Cidade(_regiao_id_old, _uf_id, 0)
                                    _distrito_id = Get_Distrito(_regiao_id_old, _uf_id, 0)
                                    ' Matching is limited to the resolved UF, city and district,
                                    ' so equal names in other cities are not treated as the same
                                    ' neighbourhood.
                                    _bairro_id = Get_Bairro_Id_Possivel(_uf_id, _bairro_nome, _bairro_id_old, _cidade_id, _distrito_id)

                                    strSql = ""
                                    If _bairro_id > 0 Then
                                        ' The WHERE clause repeats UF, city and district along
                                        ' with the id, so only the matched row under that city and
                                        ' district is touched.
                                        strSql = "UPDATE " & Integracao.BD_Cep_Nss & ".`bairro` SET `id_antigo` = " & CStr(_bairro_id_old) & ", `id_antigo_cidade` = " & CStr(_regiao_id_old) & " WHERE `id_uf` = " & CStr(_uf_id) & "   And `id_cidade` = " & CStr(_cidade_id) & "   And `id_distrito` = " & CStr(_distrito_id) & "   And `id` = " & CStr(_bairro_id)
                                    Else
                                        strSql = "INSERT INTO " & Integracao.BD_Cep_Nss & ".`bairro` (`descricao`,`id_uf`,`id_cidade`,`id_distrito`,`padrao`,`ativo`,`id_antigo`,`id_antigo_cidade`) VALUES "
                                        strSql = strSql & "('" & Set_String_MySql(_bairro_nome, False) & "'," & CStr(_uf_id) & "," & CStr(_cidade_id) & "," & CStr(_distrito_id) & ", 0, 1," & CStr(_bairro_id_old) & "," & CStr(_regiao_id_old) & ");"
                                    End If
                                    ' Both branches above fill strSql, so the statement always
                                    ' runs. The check only skips a blank statement.
                                    If strSql.Trim <> "" Then Adodb_Connection.Execute(strSql)

                                    .MoveNext()
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop
                                Adodb_Connection.Execute("COMMIT")
                                Seta_Avisos(txt_avisos, "[OK] Importação dos bairros finaliza.")
                            Else
                                Seta_Avisos(txt_avisos, "Não foi possível encontrar nenhuma bairro.")
                            End If
                            .Close()
                        End If
                    End With
                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    _rt = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                _rt = False
            End If

            Return _rt
        Catch ex As Exception
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & strSql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & strSql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & strSql)
            End If
            ' Issued on any exception, including one raised before START TRANSACTION was executed.
            Adodb_Connection.Execute("ROLLBACK")
            Return False
        Finally
            rst_consulta = Nothing
            Call Disconnect_Oracle()
        End Try
    End Function

End Module
