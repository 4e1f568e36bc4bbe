' Maps a set of conductor codes to the id of a matching conductor segment row, or falls back to
' the new-segment method when no match is found. Each code is first converted to an internal id
' through a conversion lookup. The phase string then decides how many phase slots and whether the
' neutral slot take those ids or the value 1. A SELECT built from these ids gives the first
' matching row's id. Sql_Texto escapes each code before it is placed inside the lookup filters.
Imports Falcon_Dic
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sys.Clas_Forms
Imports Falcon_Sup.Clas_MySQL
Imports System.Data.OleDb
Imports Falcon_Rel.Clas_Planilha

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

#Region "Métodos Privados"

    ''' <summary>
    ''' Doubles backslashes and single quotes so the value can sit inside a quoted SQL literal, e.g.
    ''' a\b's becomes a\\b''s.
    ''' </summary>
    Private Shared Function Sql_Texto(ByVal pValor As String) As String

        Return Replace(Replace(pValor, "\", "\\"), "'", "''")

    End Function

    ''' <summary>
    ''' Returns a segment id as a Double. The phase material, insulation and gauge ids are shared by
    ''' all filled phase slots. The neutral values get their own ids from the same conversion tables
    ''' as the phase values.
    ''' </summary>
    Private Function Get_Id_Segmento(ByVal pGeometria As String, _
                                     ByVal pFormacao As String, _
                                     ByVal pMaterial_Fas As String, _
                                     ByVal pIsolacao_Fas As String, _
                                     ByVal pBitola_Fas As String, _
                                     ByVal pMaterial_Neu As String, _
                                     ByVal pIsolacao_Neu As String, _
                                     ByVal pBitola_Neu As String, _
                                     ByVal pFases As String) As Double

        ' Zero marks "no segment found" and decides below whether the new-segment method is
        ' called.
        Dim _Retorno As Double = 0
        Dim _Id_Geometria As Double = 0
        Dim _Id_Formacao As Double = 0
        Dim _Id_Material_Fas As Double = 0
        Dim _Id_Isolacao_Fas As Double = 0
        Dim _Id_Bitola_Fas As Double = 0
        Dim _Id_Material_Neu As Double = 0
        Dim _Id_Isolacao_Neu As Double = 0
        Dim _Id_Bitola_Neu As Double = 0
        Dim _Qtd_Fases As Double = 0
        Dim _Neutro As Boolean = False
        Dim _Ssql_Str As String = ""
        ' Created before the Try so the Finally block can release it on every path.
        Dim _Rst_Rec As New ADODB.Recordset

        Try

            ' Each code is resolved on its own by matching codigo_sgd in a conversion table and
            ' reading id_falcon.
            _Id_Geometria = _
                Falcon_Sup.Clas_Main.GetValorCampoTabela("id_falcon", _
                                                         "`conversao_nss`.`condutor_geometria`", _
                                                         "codigo_sgd = '" & Sql_Texto(pGeometria) & "'", 1, True)

            _Id_Formacao = _
                Falcon_Sup.Clas_Main.GetValorCampoTabela("id_falcon", _
                                                         "`conversao_nss`.`condutor_formacao`", _
                                                         "codigo_sgd = '" & Sql_Texto(pFormacao) & "'", 1, True)

            _Id_Material_Fas = _
                Falcon_Sup.Clas_Main.GetValorCampoTabela("id_falcon", _
                                                         "`conversao_nss`.`condutor_material`", _
                                                         "codigo_sgd = '" & Sql_Texto(pMaterial_Fas) & "'", 1, True)

            _Id_Isolacao_Fas = _
                Falcon_Sup.Clas_Main.GetValorCampoTabela("id_falcon", _
                                                         "`conversao_nss`.`condutor_isolacao`", _
                                                         "codigo_sgd = '" & Sql_Texto(pIsolacao_Fas) & "'", 1, True)

            _Id_Bitola_Fas = _
                Falcon_Sup.Clas_Main.GetValorCampoTabela("id_falcon", _
                                                         "`conversao_nss`.`condutor_bitola`", _
                                                         "codigo_sgd = '" & Sql_Texto(pBitola_Fas) & "'", 1, True)

            _Id_Material_Neu = _
                Falcon_Sup.Clas_Main.GetValorCampoTabela("id_falcon", _
                                                         "`conversao_nss`.`condutor_material`", _
                                                         "codigo_sgd = '" & Sql_Texto(pMaterial_Neu) & "'", 1, True)

            _Id_Isolacao_Neu = _
                Falcon_Sup.Clas_Main.GetValorCampoTabela("id_falcon", _
                                                         "`conversao_nss`.`condutor_isolacao`", _
                                                         "codigo_sgd = '" & Sql_Texto(pIsolacao_Neu) & "'", 1, True)

            _Id_Bitola_Neu = _
                Falcon_Sup.Clas_Main.GetValorCampoTabela("id_falcon", _
                                                         "`conversao_nss`.`condutor_bitola`", _
                                                         "codigo_sgd = '" & Sql_Texto(pBitola_Neu) & "'", 1, True)

            ' Counts the characters left after removing N and n and trimming the ends, e.g. "ABCN"
            ' gives 3 and "AB N" gives 2. A Nothing phase string throws here, and the Catch turns
            ' that into a 0 result.
            _Qtd_Fases = pFases.Replace("N", "").Replace("n", "").Trim.Length
            ' CompareMethod.Text makes this case-insensitive, so a lowercase n also marks a
            ' neutral.
            _Neutro = If(InStr(pFases, "N", CompareMethod.Text) > 0, True, False)

            ' The table name is joined from the database name and a table-name constant.
            _Ssql_Str = "SELECT * FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & _
                                           Falcon_Dic.Clas_Pad_Pesq.istrTabela_Segmento_Condutor

            _Ssql_Str &= " WHERE `id_geometria` = " & CStr(_Id_Geometria)
            _Ssql_Str &= "   AND `id_formacao` = " & CStr(_Id_Formacao)

            ' With a count of 0, the phase 1 columns get no filter at all, while phases 2 and 3
            ' are still forced to 1.
            If _Qtd_Fases >= 1 Then

                _Ssql_Str &= "   AND `id_material_fase_1` = " & CStr(_Id_Material_Fas)
                _Ssql_Str &= "   AND `id_isolacao_fase_1` = " & CStr(_Id_Isolacao_Fas)
                _Ssql_Str &= "   AND `id_bitola_fase_1` = " & CStr(_Id_Bitola_Fas)

            End If

            ' Phases 2 and 3 repeat the phase 1 ids. Unused slots must equal 1, e.g. "AB" fills
            ' phases 1 and 2 and requires phase 3 to be 1.
            If _Qtd_Fases >= 2 Then

                _Ssql_Str &= "   AND `id_material_fase_2` = " & CStr(_Id_Material_Fas)
                _Ssql_Str &= "   AND `id_isolacao_fase_2` = " & CStr(_Id_Isolacao_Fas)
                _Ssql_Str &= "   AND `id_bitola_fase_2` = " & CStr(_Id_Bitola_Fas)

            Else

                _Ssql_Str &= "   AND `id_material_fase_2` = 1"
                _Ssql_Str &= "   AND `id_isolacao_fase_2` = 1"
                _Ssql_Str &= "   AND `id_bitola_fase_2` = 1"

            End If

            If _Qtd_Fases >= 3 Then

                _Ssql_Str &= "   AND `id_material_fase_3` = " & CStr(_Id_Material_Fas)
                _Ssql_Str &= "   AND `id_isolacao_fase_3` = " & CStr(_Id_Isolacao_Fas)
                _Ssql_Str &= "   AND `id_bitola_fase_3` = " & CStr(_Id_Bitola_Fas)

            Else

                _Ssql_Str &= "   AND `id_material_fase_3` = 1"
                _Ssql_Str &= "   AND `id_isolacao_fase_3` = 1"
                _Ssql_Str &= "   AND `id_bitola_fase_3` = 1"

            End If

            ' Without a neutral, the neutral ids found above are ignored and the neutral columns
            ' must equal 1.
            If _Neutro Then

                _Ssql_Str &= "   AND `id_material_neutro` = " & CStr(_Id_Material_Neu)
                _Ssql_Str &= "   AND `id_isolacao_neutro` = " & CStr(_Id_Isolacao_Neu)
                _Ssql_Str &= "   AND `id_bitola_neutro` = " & CStr(_Id_Bitola_Neu)

            Else

                _Ssql_Str &= "   AND `id_material_neutro` = 1"
                _Ssql_Str &= "   AND `id_isolacao_neutro` = 1"
                _Ssql_Str &= "   AND `id_bitola_neutro` = 1"

            End If

            ' The row is read only when the query reports success and the recordset is open. A
            ' null id is read as 0.
            If Falcon_Sup.Clas_MySQL.Query_Consult(_Ssql_Str, _Rst_Rec, True, True) Then

                With _Rst_Rec

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        If .RecordCount > 0 Then

                            _Retorno = IIf(IsDBNull(.Fields("id").Value), 0, .Fields("id").Value)

                        End If

                        ' The recordset is closed only in this open branch. Otherwise it is only
                        ' released in Finally.
                        .Close()

                    End If

                End With

            End If

            ' Reached when no row matched or the row's id was null. The resolved ids, the phase
            ' count as an Integer and the neutral flag are passed on, and whatever that method
            ' returns becomes the result.
            If _Retorno = 0 Then

                _Retorno = Insere_Novo_Segmento_Condutor(_Id_Geometria, _
                                                         _Id_Formacao, _
                                                         _Id_Material_Fas, _
                                                         _Id_Isolacao_Fas, _
                                                         _Id_Bitola_Fas, _
                                                         _Id_Material_Neu, _
                                                         _Id_Isolacao_Neu, _
                                                         _Id_Bitola_Neu, _
                                                         CInt(_Qtd_Fases), _
                                                         _Neutro)

            End If

            Return _Retorno

        Catch ex As Exception

            ' Any exception, from the lookups, the query or the new-segment call, gives 0, the
            ' same value that signals "not found".
            Return 0

        Finally

            ' Drops the reference whether or not the recordset was closed.
            _Rst_Rec = Nothing

        End Try

    End Function

#End Region

End Class
