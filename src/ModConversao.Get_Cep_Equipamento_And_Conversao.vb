' Looks up identifiers and descriptive values used by the conversion routines: address hierarchy
' ids, street-type and material mappings, columns of a point-of-interest row, and the most
' frequent value of a column among equipment rows that share an old unit id. Simple lookups build
' a WHERE string and pass it to GetValorCampoTabela together with a fallback value. The rest open
' an ADODB recordset through Clas_MySQL or Clas_Oracle, read only the first row, close it, and
' return a default on any exception. Valida_Converte_Tabela runs a validation pass: it connects to
' Oracle and checks each returned IDITEM with Valida_Sub_Tabelas_Conversao against a cv_..._u
' table in conversao_nss.
Imports System.Windows.Forms
Imports Falcon_Sup
Imports Falcon_Dic
Imports ADODB
Imports Microsoft.VisualBasic
Imports Falcon_Sys.Modulo_Kernel
Imports Falcon_Rel.ModuloRE_BT


Partial Public Module ModConversao

#Region "Geo Cep"

    ''' <summary>
    ''' Returns the id of a logradouro row whose UF, city, district, neighbourhood, street type and
    ''' description all match exactly, or 0 when none does. There is no As clause, so the caller
    ''' receives whatever Object GetValorCampoTabela returns.
    ''' </summary>
    Public Function Get_Logradouro_Id_Possivel(ByVal pId_UF As Double, ByVal pDescricao As String, ByVal pId_Useall As Double, ByVal pId_Cidade As Double, ByVal pId_Distrito As Double, ByVal pId_Bairro As Double, ByVal pId_TpLogra As Double)

        Dim _SQL_Where As String = ""
        _SQL_Where = "`id_uf` = " & pId_UF
        _SQL_Where = _SQL_Where & " AND `id_cidade` = " & pId_Cidade
        _SQL_Where = _SQL_Where & " AND `id_distrito` = " & pId_Distrito
        _SQL_Where = _SQL_Where & " AND `id_bairro` = " & pId_Bairro
        _SQL_Where = _SQL_Where & " AND `id_tplogra` = " & pId_TpLogra
        ' The description is compared with = rather than LIKE, after passing through
        ' Set_String_MySql, so spelling and spacing must already agree with the stored value.
        _SQL_Where = _SQL_Where & " AND `descricao` = '" & Set_String_MySql(pDescricao, False) & "'"
        ' Rows not yet tied to any old id are accepted, as well as rows already tied to this
        ' pId_Useall. A street linked on an earlier run therefore still matches, while one linked
        ' to a different old id does not.
        _SQL_Where = _SQL_Where & " AND (`id_antigo` IS NULL OR `id_antigo` = " & pId_Useall & ")"
        Get_Logradouro_Id_Possivel = GetValorCampoTabela("`id`", Integracao.BD_Cep_Nss & ".`logradouro`", _SQL_Where, 0, True)

    End Function

#End Region

#Region "Logradouro"

    ''' <summary>
    ''' Finds a street by partial description inside one neighbourhood. It comma-joins logradouro,
    ''' bairro, distrito, cidade and uf, and the WHERE clause requires every pair of tables to agree
    ''' on their shared hierarchy ids. The result is l.id, or pId_Padrao when no row matches.
    ''' </summary>
    Public Function Get_Logrouro_Pela_Descricao(ByVal pDs_Rua As String, ByVal pId_Bairro As Double, ByVal pId_Distrito As Double, ByVal pId_Cidade As Double, ByVal pId_Uf As Double, ByVal pId_Padrao As Double)

        Dim _SQL_Where As String = ""
        _SQL_Where = "l.`id_bairro` = b.`id`"
        _SQL_Where = _SQL_Where & " AND l.`id_distrito` = b.`id_distrito`"
        _SQL_Where = _SQL_Where & " AND l.`id_cidade` = b.`id_cidade`"
        _SQL_Where = _SQL_Where & " AND l.`id_uf` = b.`id_uf`"
        _SQL_Where = _SQL_Where & " AND l.`id_distrito` = d.`id`"
        _SQL_Where = _SQL_Where & " AND l.`id_cidade` = d.`id_cidade`"
        _SQL_Where = _SQL_Where & " AND l.`id_uf` = d.`id_uf`"
        _SQL_Where = _SQL_Where & " AND l.`id_cidade` = c.`id`"
        _SQL_Where = _SQL_Where & " AND l.`id_uf` = c.`id_uf`"
        _SQL_Where = _SQL_Where & " AND l.`id_uf` = u.`id`"
        _SQL_Where = _SQL_Where & " AND b.`id_distrito` = d.`id`"
        _SQL_Where = _SQL_Where & " AND b.`id_cidade` = d.`id_cidade`"
        _SQL_Where = _SQL_Where & " AND b.`id_uf` = d.`id_uf`"
        _SQL_Where = _SQL_Where & " AND b.`id_cidade` = c.`id`"
        _SQL_Where = _SQL_Where & " AND b.`id_uf` = c.`id_uf`"
        _SQL_Where = _SQL_Where & " AND b.`id_uf` = u.`id`"
        _SQL_Where = _SQL_Where & " AND d.`id_cidade` = c.`id`"
        _SQL_Where = _SQL_Where & " AND d.`id_uf` = c.`id_uf`"
        _SQL_Where = _SQL_Where & " AND d.`id_uf` = u.`id`"
        _SQL_Where = _SQL_Where & " AND c.`id_uf` = u.`id`"
        ' Spaces become wildcards. For text that Set_String_MySql leaves unchanged, "RUA DAS
        ' FLORES" gives LIKE '%RUA%DAS%FLORES%', which also matches "RUA DAS BELAS FLORES".
        _SQL_Where = _SQL_Where & " AND l.`descricao` LIKE '%" & Set_String_MySql(pDs_Rua, False).Replace(" ", "%") & "%'"
        ' Neighbourhood, district and city are matched on id_antigo, so those parameters are old
        ' ids; the UF below is matched on its own id.
        _SQL_Where = _SQL_Where & " AND b.`id_antigo` = " & pId_Bairro
        _SQL_Where = _SQL_Where & " AND d.`id_antigo` = " & pId_Distrito
        _SQL_Where = _SQL_Where & " AND c.`id_antigo` = " & pId_Cidade
        _SQL_Where = _SQL_Where & " AND u.`id` = " & pId_Uf
        Get_Logrouro_Pela_Descricao = Clas_Main.GetValorCampoTabela("l.`id`", Integracao.BD_Cep_Nss & ".`logradouro` l, " & Integracao.BD_Cep_Nss & ".`bairro` b, " & Integracao.BD_Cep_Nss & ".`distrito` d, " & Integracao.BD_Cep_Nss & ".`cidade` c, " & Integracao.BD_Cep_Nss & ".`uf` u", _SQL_Where, pId_Padrao, False)

    End Function

#End Region

#Region "Conversão Tipo de Logradouro"

    ''' <summary>
    ''' Maps a street-type sigla to id_tplogra through cv_tplogra_u, falling back to 1 when the
    ''' sigla is not mapped. The parameter is a String and is quoted in the filter.
    ''' </summary>
    Public Function Get_Conversao_TpLogra(ByVal pId_Useall As String)

        Get_Conversao_TpLogra = GetValorCampoTabela("`id_tplogra`", Integracao.BD_Cep_Nss & ".`cv_tplogra_u`", "`id_sigla` = '" & Set_String_MySql(pId_Useall, False) & "'", 1, True)

    End Function

#End Region

#Region "Ponto Notável"

    ''' <summary>
    ''' Each function in this region reads one column of the point-of-interest row with the given
    ''' id, returning 0 when no row exists. A caller needing several columns issues one query per
    ''' column.
    ''' </summary>
    Public Function Get_Cep_Id_Uf_Ponto_Notavel(ByVal pId_Ponto_Notavel As Double) As Double

        Dim _SQL_Where As String = ""
        _SQL_Where = "`id` = " & pId_Ponto_Notavel
        Get_Cep_Id_Uf_Ponto_Notavel = CDbl(GetValorCampoTabela("`id_uf`", Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel, _SQL_Where, 0, False))

    End Function

    ''' <summary>
    ''' Same lookup as the UF variant, reading id_cidade instead.
    ''' </summary>
    Public Function Get_Cep_Id_Cidade_Ponto_Notavel(ByVal pId_Ponto_Notavel As Double) As Double

        Dim _SQL_Where As String = ""
        _SQL_Where = "`id` = " & pId_Ponto_Notavel
        Get_Cep_Id_Cidade_Ponto_Notavel = CDbl(GetValorCampoTabela("`id_cidade`", Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel, _SQL_Where, 0, False))

    End Function

    ''' <summary>
    ''' Same lookup, reading id_distrito.
    ''' </summary>
    Public Function Get_Cep_Id_Distrito_Ponto_Notavel(ByVal pId_Ponto_Notavel As Double) As Double

        Dim _SQL_Where As String = ""
        _SQL_Where = "`id` = " & pId_Ponto_Notavel
        Get_Cep_Id_Distrito_Ponto_Notavel = CDbl(GetValorCampoTabela("`id_distrito`", Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel, _SQL_Where, 0, False))

    End Function

    ''' <summary>
    ''' Same lookup, reading id_bairro.
    ''' </summary>
    Public Function Get_Cep_Id_Bairro_Ponto_Notavel(ByVal pId_Ponto_Notavel As Double) As Double

        Dim _SQL_Where As String = ""
        _SQL_Where = "`id` = " & pId_Ponto_Notavel
        Get_Cep_Id_Bairro_Ponto_Notavel = CDbl(GetValorCampoTabela("`id_bairro`", Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel, _SQL_Where, 0, False))

    End Function

    ''' <summary>
    ''' Same lookup, reading id_logradouro.
    ''' </summary>
    Public Function Get_Cep_Id_Logradouro_Ponto_Notavel(ByVal pId_Ponto_Notavel As Double) As Double

        Dim _SQL_Where As String = ""
        _SQL_Where = "`id` = " & pId_Ponto_Notavel
        Get_Cep_Id_Logradouro_Ponto_Notavel = CDbl(GetValorCampoTabela("`id_logradouro`", Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel, _SQL_Where, 0, False))

    End Function

#End Region

#Region "Equipamento Seccionador"

    ''' <summary>
    ''' Returns the most common value of pColumn_Name in the `_del` companion table, among rows
    ''' whose main seccionador row carries the given id_antigo_un_seccionador. Rows are joined on
    ''' id, grouped by the column and ordered by count descending, so the first row holds the mode.
    ''' Example: three matches with value 5 and one with 7 give 5; when counts tie, the row the
    ''' server returns first wins.
    ''' </summary>
    Public Function Get_Eq_Seccionador_Del_Sub_Tabelas(ByVal pId_Un_Seccionador As String, ByVal pColumn_Name As String) As Double

        Dim _Result As Double = 0
        Dim _SQL As String = ""
        Dim Rst As New ADODB.Recordset
        Try
            ' pColumn_Name is inserted as an identifier in both SELECT and GROUP BY and is read
            ' back by that name from Fields, so it must be an existing column of the `_del` table.
            _SQL = "SELECT `del`.`" & pColumn_Name & "`, COUNT(*) `qtde`" & _
              " FROM " & Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Seccionador & " `pri`, " & _
              " " & Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Seccionador & "_del" & " `del` " & _
              " WHERE `pri`.`id_antigo_un_seccionador` = '" & Set_String_MySql(pId_Un_Seccionador) & "'" & _
              "  AND `del`.`id` = `pri`.`id` " & _
              " GROUP BY `del`.`" & pColumn_Name & "` " & _
              " ORDER BY `qtde` DESC "
            If Clas_MySQL.Query_Consult(_SQL, Rst, True) Then
                With Rst

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        ' An empty result keeps _Result at 0; a NULL mode also becomes 0, so a 0
                        ' result cannot tell these cases apart.
                        If .RecordCount > 0 Then
                            _Result = IIf(IsDBNull(.Fields(pColumn_Name).Value), 0, .Fields(pColumn_Name).Value)
                        End If
                        .Close()

                    End If

                End With
            End If
            Return _Result
        Catch ex As Exception
            ' Any exception, including an unknown column name, also returns 0.
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Same mode lookup as the `_del` variant, but over the `_dlo` companion table of the
    ''' seccionador.
    ''' </summary>
    Public Function Get_Eq_Seccionador_Dlo_Sub_Tabelas(ByVal pId_Un_Seccionador As String, ByVal pColumn_Name As String) As Double

        Dim _Result As Double = 0
        Dim _SQL As String = ""
        Dim Rst As New ADODB.Recordset
        Try
            _SQL = "SELECT `dlo`.`" & pColumn_Name & "`, COUNT(*) `qtde`" & _
              " FROM " & Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Seccionador & " `pri`, " & _
              " " & Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Seccionador & "_dlo" & " `dlo` " & _
              " WHERE `pri`.`id_antigo_un_seccionador` = '" & Set_String_MySql(pId_Un_Seccionador) & "'" & _
              "  AND `dlo`.`id` = `pri`.`id` " & _
              " GROUP BY `dlo`.`" & pColumn_Name & "` " & _
              " ORDER BY `qtde` DESC "
            If Clas_MySQL.Query_Consult(_SQL, Rst, True) Then
                With Rst

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        If .RecordCount > 0 Then
                            _Result = IIf(IsDBNull(.Fields(pColumn_Name).Value), 0, .Fields(pColumn_Name).Value)
                        End If
                        .Close()

                    End If

                End With
            End If
            Return _Result
        Catch ex As Exception
            Return 0
        End Try

    End Function

#End Region

#Region "Equipamento Transformador"

    ''' <summary>
    ''' Mode lookup over the main transformer table itself, with no join, grouping directly on
    ''' pColumn_Name for rows with the given id_antigo_un_transformador.
    ''' </summary>
    Public Function Get_Eq_Transformador_Sub_Tabelas(ByVal pId_Un_Transformador As String, ByVal pColumn_Name As String) As Double

        Dim _Result As Double = 0
        Dim _SQL As String = ""
        Dim Rst As New ADODB.Recordset
        Try
            _SQL = "SELECT `pri`.`" & pColumn_Name & "`, COUNT(*) `qtde`" & _
              " FROM " & Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Transformador & " `pri` " & _
              " WHERE `pri`.`id_antigo_un_transformador` = '" & Set_String_MySql(pId_Un_Transformador) & "'" & _
              " GROUP BY `pri`.`" & pColumn_Name & "` " & _
              " ORDER BY `qtde` DESC "
            If Clas_MySQL.Query_Consult(_SQL, Rst, False) Then
                With Rst

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        If .RecordCount > 0 Then
                            ' Only the first row of the descending count order is read; other
                            ' values are ignored.
                            _Result = IIf(IsDBNull(.Fields(pColumn_Name).Value), 0, .Fields(pColumn_Name).Value)
                        End If
                        .Close()

                    End If

                End With
            End If
            Return _Result
        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Same mode lookup, joining the transformer's `_del` companion table on id.
    ''' </summary>
    Public Function Get_Eq_Transformador_Del_Sub_Tabelas(ByVal pId_Un_Transformador As String, ByVal pColumn_Name As String) As Double

        Dim _Result As Double = 0
        Dim _SQL As String = ""
        Dim Rst As New ADODB.Recordset
        Try
            _SQL = "SELECT `del`.`" & pColumn_Name & "`, COUNT(*) `qtde`" & _
              " FROM " & Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Transformador & " `pri`, " & _
              " " & Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Transformador & "_del" & " `del` " & _
              " WHERE `pri`.`id_antigo_un_transformador` = '" & Set_String_MySql(pId_Un_Transformador) & "'" & _
              "  AND `del`.`id` = `pri`.`id` " & _
              " GROUP BY `del`.`" & pColumn_Name & "` " & _
              " ORDER BY `qtde` DESC "
            If Clas_MySQL.Query_Consult(_SQL, Rst, False) Then
                With Rst

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        If .RecordCount > 0 Then
                            _Result = IIf(IsDBNull(.Fields(pColumn_Name).Value), 0, .Fields(pColumn_Name).Value)
                        End If
                        .Close()

                    End If

                End With
            End If
            Return _Result
        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Same mode lookup, joining the transformer's `_dlo` companion table on id.
    ''' </summary>
    Public Function Get_Eq_Transformador_Dlo_Sub_Tabelas(ByVal pId_Un_Transformador As String, ByVal pColumn_Name As String) As Double

        Dim _Result As Double = 0
        Dim _SQL As String = ""
        Dim Rst As New ADODB.Recordset
        Try
            _SQL = "SELECT `dlo`.`" & pColumn_Name & "`, COUNT(*) `qtde`" & _
              " FROM " & Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Transformador & " `pri`, " & _
              " " & Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Transformador & "_dlo" & " `dlo` " & _
              " WHERE `pri`.`id_antigo_un_transformador` = '" & Set_String_MySql(pId_Un_Transformador) & "'" & _
              "  AND `dlo`.`id` = `pri`.`id` " & _
              " GROUP BY `dlo`.`" & pColumn_Name & "` " & _
              " ORDER BY `qtde` DESC "
            If Clas_MySQL.Query_Consult(_SQL, Rst, False) Then
                With Rst

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        If .RecordCount > 0 Then
                            _Result = IIf(IsDBNull(.Fields(pColumn_Name).Value), 0, .Fields(pColumn_Name).Value)
                        End If
                        .Close()

                    End If

                End With
            End If
            Return _Result
        Catch ex As Exception
            Return 0
        End Try

    End Function

#End Region

#Region "Materiais Utilizados"

    ''' <summary>
    ''' Reads DESCRICAO for an item of E2.BDGD_TABELAS_ITENS10 from Oracle, selected by numeric
    ''' IDTABELA and quoted IDITEM. It returns "" when there is no row, when the value is NULL, or
    ''' on any exception; with several matching rows only the first is used.
    ''' </summary>
    Public Function Get_Descricao_Useall_BDGD_TABELAS_ITENS10(ByVal pIDTABELA As Integer, ByVal pIDITEM As String) As String

        Dim _Result As String = ""
        Dim _SQL As String = "SELECT * FROM E2.BDGD_TABELAS_ITENS10" & _
                      " WHERE IDTABELA = " & pIDTABELA & _
                      " AND IDITEM = '" & Set_String_MySql(pIDITEM) & "'"
        Dim Rst As New ADODB.Recordset
        Try

            If Clas_Oracle.Query_Consult_Oracle(_SQL, Rst, False) Then
                With Rst

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        If .RecordCount > 0 Then
                            _Result = IIf(IsDBNull(.Fields("DESCRICAO").Value), "", .Fields("DESCRICAO").Value)
                        End If
                        .Close()

                    End If

                End With
            End If
            Return _Result
        Catch ex As Exception
            Return ""
        End Try

    End Function

#End Region

#Region "Quantidade de Fios - Tabelas Useall"

    ''' <summary>
    ''' Returns the largest phase count used with a conductor type in the given E2 table. Distinct
    ''' FASES values are ordered by length descending, and the trimmed length of the first one is
    ''' returned. Example: values "AB" and "ABCN" give 4.
    ''' </summary>
    Public Function Get_Qtde_Fios_Redes_Tipo_Condutor_Useall(ByVal Tabela_Useall As String, ByVal IDTIPOCONDUTOR As Double) As Integer

        Dim _Result As Integer = 0
        Dim _SQL As String = ""
        Dim Rst As New ADODB.Recordset
        Try
            _SQL = "SELECT DISTINCT FASES" &
                   " FROM E2." & Tabela_Useall &
                   " WHERE IDTIPOCONDUTOR = " & IDTIPOCONDUTOR &
                   " ORDER BY NVL(LENGTH(FASES), 0) DESC "
            If Clas_Oracle.Query_Consult_Oracle(_SQL, Rst, False) Then
                With Rst

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        If .RecordCount > 0 Then
                            ' A NULL FASES is read as "A", giving 1. Trimming means surrounding
                            ' spaces are not counted.
                            _Result = IIf(IsDBNull(.Fields("FASES").Value), "A", .Fields("FASES").Value).ToString.Trim.Length
                        End If
                        .Close()

                    End If

                End With
            End If
            Return _Result
        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' True when any FASES value recorded for the conductor type contains N. Example: "ABCN" makes
    ''' it True, while only "ABC" leaves it False; errors return False.
    ''' </summary>
    Public Function Get_Neutro_Redes_Tipo_Condutor_Useall(ByVal Tabela_Useall As String, ByVal IDTIPOCONDUTOR As Double) As Boolean

        Dim _Result As Boolean = False
        Dim _SQL As String = ""
        Dim Rst As New ADODB.Recordset
        Try
            _SQL = "SELECT DISTINCT FASES" &
                   " FROM E2." & Tabela_Useall &
                   " WHERE IDTIPOCONDUTOR = " & IDTIPOCONDUTOR &
                   " AND FASES LIKE '%N%' "
            If Clas_Oracle.Query_Consult_Oracle(_SQL, Rst, False) Then
                With Rst

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        If .RecordCount > 0 Then
                            _Result = True
                        End If
                        .Close()

                    End If

                End With
            End If
            Return _Result
        Catch ex As Exception
            Return False
        End Try

    End Function

#End Region

#Region "Aplicar Conversão Cadastro de Materiais"

    ''' <summary>
    ''' Maps a material id to id_falcon through cv_material_almox_u, defaulting to 0. The schema is
    ''' written as conversao_nss here, not taken from Integracao.
    ''' </summary>
    Public Function Get_Conversao_Material_Almox(ByVal material As Double) As Double

        Get_Conversao_Material_Almox = GetValorCampoTabela("id_falcon", "`conversao_nss`.`cv_material_almox_u`", "id_useall = " & material, 0, False)

    End Function

#End Region


#Region "Conversão"

    ''' <summary>
    ''' Returns True only when every non-blank IDITEM from the conversion query has a row in its
    ''' conversion table. Validation stops at the first item that fails. Failures to connect or to
    ''' run the query are reported through Seta_Avisos and also return False.
    ''' </summary>
    Public Function Valida_Converte_Tabela(ByRef txt_avisos As TextBox,
                                           ByVal Tabela As String) As Boolean

        Dim _IDITEM_Useall As String = ""

        ' The table comment is used only in the progress message, falling back to the raw table
        ' name when blank; backticks are stripped for the lookup.
        Dim _Tabela_Comentario As String = Get_Table_Comment(Tabela.Replace("`", ""), "")
        Dim _Result As Boolean = True

        ' The query comes from Get_Query_Converte_Tabelas, and the loop below requires it to
        ' return an IDITEM column.
        Dim _SQL As String = Get_Query_Converte_Tabelas(Tabela, "")


        Dim Rst As New ADODB.Recordset
        Try
            Seta_Avisos(txt_avisos, "Validando " & IIf(_Tabela_Comentario.Trim = "", Tabela, _Tabela_Comentario))

            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) Then

                If Clas_Oracle.Query_Consult_Oracle(_SQL, Rst, False) Then
                    With Rst

                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            If .RecordCount > 0 Then

                                Do While Not .EOF


                                    ' A NULL IDITEM becomes "" and is skipped by the blank check,
                                    ' so it never counts as a failure.
                                    _IDITEM_Useall = IIf(IsDBNull(.Fields("IDITEM").Value), "", .Fields("IDITEM").Value)

                                    If _IDITEM_Useall.Trim <> "" Then

                                        If Not Valida_Sub_Tabelas_Conversao(Tabela, _IDITEM_Useall) Then
                                            _Result = False
                                            ' MoveLast followed by the MoveNext below moves past
                                            ' the last row, so EOF ends the loop and the remaining
                                            ' items are left unchecked.
                                            .MoveLast()
                                        End If

                                    End If

                                    .MoveNext()

                                Loop
                            End If

                            .Close()

                        End If

                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    _Result = False
                End If

            Else

                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                _Result = False

            End If

            Return _Result

        Catch ex As Exception

            ' The error text prefers the last entry of the Oracle connection's ADODB Errors, then
            ' the main connection's, then the exception message, and always appends the SQL.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then

                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & Environment.NewLine & _
                            "SQL: " & _SQL)

            ElseIf Adodb_Connection.Errors.Count > 0 Then

                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & Environment.NewLine & _
                            "SQL: " & _SQL)
            Else

                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & Environment.NewLine & _
                            "SQL: " & _SQL)
            End If

            Return False

        Finally
            Rst = Nothing
            ' Finally also runs after each Return and when Connect_Oracle failed, so disconnect is
            ' attempted on every path.
            Clas_Oracle.Disconnect_Oracle()
        End Try

    End Function

    ''' <summary>
    ''' Builds the conversion table name cv_&lt;name&gt;_u from pTabela, or from the synonym when
    ''' one is given, and checks that conversao_nss holds a row with id_useall equal to pIDITEM.
    ''' Example: "`abc`" becomes "`cv_abc_u`".
    ''' </summary>
    Public Function Valida_Sub_Tabelas_Conversao(pTabela As String,
                                                 pIDITEM As String,
                                                 Optional pTabela_Falcon_Sinonimo As String = "") As Boolean

        ' Backticks are stripped from the input and re-added, so table names work with or without
        ' them.
        Dim _Tabela_Useall As String = "`cv_" & IIf(pTabela_Falcon_Sinonimo.Trim <> "", pTabela_Falcon_Sinonimo.Replace("`", ""), pTabela.Replace("`", "")) & "_u`"

        If VerificaSeExisteTabela(_Tabela_Useall.Replace("`", ""), "conversao_nss") Then

            Return VerificaRegistroTabela("`id`", "`conversao_nss`." & _Tabela_Useall, "`id_useall` = '" & Set_String_MySql(pIDITEM, False) & "'")

        End If

        ' A missing conversion table returns False, which Valida_Converte_Tabela treats as a
        ' failed item.
        Return False

    End Function

#End Region

End Module
