' Before a data conversion, this module checks that source records read from the Oracle schema E2
' have counterparts in the MySQL database, and builds the short codes and descriptions for pole
' characteristics and notable points. Valida_Caracteristica and Valida_Segmento_Condutor follow
' one pattern: connect to Oracle, read the source ids, look up each id by its old id in a MySQL
' table, gather the unmatched ids into one warning, and disconnect in Finally.
' Valida_Sigla_Caracteristica_Duplicada rebuilds each stored characteristic's code with
' Monta_Caracteristica_Sigla and reports stored codes that collapse to the same rebuilt code.
' Every message goes to the warnings box through Seta_Avisos, and each validator returns a
' Boolean.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModConversao


    '''''''''''''''''''''''''''''''''''''
    ''' [ VALIDAÇÃO DE CARACTERÍSTICA ]
    '''''''''''''''''''''''''''''''''''''

    Public Function Valida_Caracteristica(ByRef txt_avisos As TextBox,
                                          ByRef Barra_Progresso As ToolStripProgressBar,
                                          ByRef Percentural As ToolStripStatusLabel,
                                          ByRef Informativo As ToolStripStatusLabel) As Boolean

        Dim oRS As New ADODB.Recordset
        Dim sSQL As String
        Dim vTextoDes As String = ""
        Dim lValida As Boolean = True
        Dim lId As String = ""


        ' Only characteristic ids referenced by at least one E2.PONTOSC row are checked, so unused
        ' characteristics never appear as unmapped. DISTINCT and the ordering keep the warning
        ' list ascending and free of repeats.
        sSQL = "SELECT DISTINCT C.IDCARACPOSTES " &
            "FROM E2.CARACPOSTES C " &
            "WHERE EXISTS" &
            "(" &
            "SELECT 1" &
            " FROM E2.PONTOSC P" &
            " WHERE P.IDCARACPOSTE = C.IDCARACPOSTES" &
            ") " &
            "ORDER BY C.IDCARACPOSTES ASC"


        Try

            Call Seta_Avisos(txt_avisos, "Validando Características")

            'xxx CONECTA ORACLE
            If Falcon_Sup.Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) Then

                'xxx CONSULTA ORACLE
                If Falcon_Sup.Clas_Oracle.Query_Consult_Oracle(sSQL, oRS, False, True) Then

                    With oRS

                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            If .RecordCount > 0 Then


                                ' The progress bar is set up once here with the record count, then
                                ' called with (1, 0) after every MoveNext, so the number of step
                                ' calls equals the row count.
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF

                                    ' A null id becomes an empty string, which the check below
                                    ' skips, so null ids are never reported.
                                    lId = IIf(IsDBNull(.Fields("IDCARACPOSTES").Value), "", .Fields("IDCARACPOSTES").Value)

                                    ' A non-blank id is matched against id_antigo_sigla in the
                                    ' MySQL characteristic table. It goes through Set_String_MySql
                                    ' because it is spliced into the WHERE text as a quoted
                                    ' literal.
                                    If lId.Trim <> "" Then

                                        'xxx VERIFICA SE EXISTE A CARACTERISTICA
                                        If Not VerificaRegistroTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Caracteristica, "`id_antigo_sigla` = '" & Set_String_MySql(lId, False) & "'") Then

                                            ' One miss fails the whole validation, but the loop
                                            ' keeps running so that every unmapped id is listed.
                                            ' For example, misses on A1 then B2 give "A1, B2",
                                            ' because the separator is added only once text
                                            ' exists.
                                            lValida = False
                                            vTextoDes = vTextoDes & IIf(vTextoDes.Trim <> "", ", ", "") & lId

                                        End If

                                    End If

                                    .MoveNext()
                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                            End If

                            .Close()

                        End If

                    End With

                Else
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    lValida = False

                End If 'xxx CONSULTA ORACLE

            Else
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                lValida = False

            End If 'xxx FIM CONEXAO

            ' This also runs after a connection or query failure; vTextoDes is then empty and the
            ' message ends in "()".
            If Not lValida Then Call Seta_Avisos(txt_avisos, "Características não mapeadas:" & vbNewLine & "(" & vTextoDes & ")")

            Valida_Caracteristica = lValida

        Catch ex As Exception

            'xxx/xxx/xxx TRATAMENTO DE ERRO
            If Adodb_Connection_Oracle.Errors.Count > 0 Then

                ' Errors on the Oracle ADODB connection are checked first, then the MySQL
                ' connection, then the exception itself. Only the last entry of the Errors
                ' collection is shown, together with the SQL.
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & System.Environment.NewLine() & "SQL: " & sSQL)

            ElseIf Adodb_Connection.Errors.Count > 0 Then

                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & System.Environment.NewLine() & "SQL: " & sSQL)

            Else

                Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & System.Environment.NewLine() & "SQL: " & sSQL)

            End If

            Valida_Caracteristica = False

        Finally

            oRS = Nothing
            ' Oracle is disconnected on every path, success included, so each call opens its own
            ' connection.
            Call Disconnect_Oracle()

        End Try

    End Function

    ''' <summary>
    ''' Compares each characteristic's stored old code with the code rebuilt from its attributes,
    ''' and warns when different stored codes rebuild to the same code. It uses a session temporary
    ''' table in two passes: fill, then read back grouped.
    ''' </summary>
    Public Function Valida_Sigla_Caracteristica_Duplicada(ByRef txt_avisos As TextBox) As Boolean

        Dim oRS As New ADODB.Recordset
        Dim sSQL As String = ""
        Dim sSiglaPai As String = ""
        Dim sSigla As String = ""
        Dim sSiglaPaiTemp As String = ""
        Dim sEstrutura_Tipo As String = ""
        Dim nEstrutura_Altura As Double = 0
        Dim sEstrutura_Material As String = ""
        Dim nEstrutura_Esforco As Double = 0
        Dim sDs_Estrutura_Esforco As String = ""
        Dim vTexto As String = ""
        Dim nCont As Double = 0
        Dim lConsulta As Boolean = True

        Try

            Call Seta_Avisos(txt_avisos, "Validando Caracteristicas Duplicadas")

            ' The table is dropped first so that rows left in the same MySQL session by an earlier
            ' call do not join this comparison.
            Clas_MySQL.Adodb_Connection.Execute("DROP TEMPORARY TABLE IF EXISTS " & Integracao.BD_Falcon & ".`tmp_valida_caracteristica`;")

            'xxx CRIA TABELA TEMPORARIA
            sSQL = "CREATE TEMPORARY TABLE IF NOT EXISTS " &
                Integracao.BD_Falcon & ".`tmp_valida_caracteristica`" &
                "(" &
                "`id` int(11) NOT NULL AUTO_INCREMENT, " &
                "`sigla` VARCHAR(50) DEFAULT NULL, " &
                "`sigla_seldavio` VARCHAR(10) DEFAULT NULL, " &
                "PRIMARY KEY (`id`), " &
                "KEY `idx_sigla` (`sigla`), " &
                "KEY `idx_sigla_seldavio` (`sigla_seldavio`)" &
                ") ENGINE=InnoDB DEFAULT CHARSET=latin1 ROW_FORMAT=COMPACT;"
            ' sigla holds the rebuilt code (up to 50 characters) and sigla_seldavio holds the
            ' stored old code (up to 10). A longer value is truncated or rejected, depending on
            ' the server's SQL mode.
            Clas_MySQL.Adodb_Connection.Execute(sSQL)

            'xxx MONTA SIGLA
            sSQL = "SELECT" &
                "        `sg_estrutura_tipo` " &
                "    , `vl_estrutura_altura` " &
                "    , `sg_estrutura_material` " &
                "     , `vl_estrutura_esforco` " &
                "     , `ds_estrutura_esforco` " &
                "     , `id_antigo_sigla` " &
                "  FROM " & Integracao.BD_Falcon & "." & CO_Table_Caracteristica

            'xxx CONSULTA MYSQL
            If Falcon_Sup.Clas_MySQL.Query_Consult(sSQL, oRS, True, True) Then

                With oRS

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        If .RecordCount > 0 Then

                            Do While Not .EOF

                                sEstrutura_Tipo = IIf(IsDBNull(.Fields("sg_estrutura_tipo").Value), "", .Fields("sg_estrutura_tipo").Value)
                                ' Null height and effort become 0. A zero effort makes
                                ' Monta_Caracteristica_Sigla use the effort description's first
                                ' letter instead of a number.
                                nEstrutura_Altura = IIf(IsDBNull(.Fields("vl_estrutura_altura").Value), 0, .Fields("vl_estrutura_altura").Value)
                                sEstrutura_Material = IIf(IsDBNull(.Fields("sg_estrutura_material").Value), "", .Fields("sg_estrutura_material").Value)
                                nEstrutura_Esforco = IIf(IsDBNull(.Fields("vl_estrutura_esforco").Value), 0, .Fields("vl_estrutura_esforco").Value)
                                sDs_Estrutura_Esforco = IIf(IsDBNull(.Fields("ds_estrutura_esforco").Value), "", .Fields("ds_estrutura_esforco").Value)

                                ' In this pass sSigla holds the stored old code. The second pass
                                ' reuses the variable for the rebuilt code.
                                sSigla = IIf(IsDBNull(.Fields("id_antigo_sigla").Value), "", .Fields("id_antigo_sigla").Value)

                                'xxx NOVA SIGLA SEM SEQUENCIAL
                                sSiglaPaiTemp = Monta_Caracteristica_Sigla(sEstrutura_Tipo,
                                                                           sEstrutura_Material,
                                                                           nEstrutura_Altura,
                                                                           nEstrutura_Esforco,
                                                                           sDs_Estrutura_Esforco)

                                'xxx INSERT DE VALIDAÇÃO 
                                sSQL = "INSERT INTO " &
                                    Integracao.BD_Falcon & ".`tmp_valida_caracteristica`" &
                                    "(`sigla`, `sigla_seldavio`)" &
                                    " VALUES ('" & Set_String_MySql(sSiglaPaiTemp, False) & "','" & Set_String_MySql(sSigla, False) & "');"
                                ' One INSERT per characteristic row. The rebuilt code and the
                                ' stored code are both escaped before being quoted.
                                Adodb_Connection.Execute(sSQL)

                                .MoveNext()

                            Loop

                        End If

                        .Close()

                    End If

                End With
            Else
                ' A failed read only clears lConsulta. The second query still runs against the
                ' table, which is then empty.
                lConsulta = False
            End If

            'xxx CONSULTA TABELA TEMPORARIA
            sSQL = "SELECT `sigla`, `sigla_seldavio`" &
                " FROM " & Integracao.BD_Falcon & ".`tmp_valida_caracteristica` " &
                "ORDER BY `sigla` ASC, `sigla_seldavio` ASC "

            'xxx CONSULTA MYSQL
            If Falcon_Sup.Clas_MySQL.Query_Consult(sSQL, oRS, True, True) Then

                With oRS

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        If .RecordCount > 0 Then

                            vTexto = ""
                            sSiglaPai = ""

                            Do While Not .EOF

                                sSigla = IIf(IsDBNull(.Fields("sigla").Value), "", .Fields("sigla").Value)
                                sSiglaPaiTemp = IIf(IsDBNull(.Fields("sigla_seldavio").Value), "", .Fields("sigla_seldavio").Value)

                                ' nCont is the size of the current row's group, queried for each
                                ' row. A group of one adds nothing to the warning.
                                nCont = GetValorCampoTabela("COUNT(*)",
                                                            Integracao.BD_Falcon & ".`tmp_valida_caracteristica`",
                                                            "`sigla` = '" & Set_String_MySql(sSigla, False) & "'",
                                                            0,
                                                            True)

                                ' Example: rows (X,A), (X,B), (X,C), (Y,D) with counts 3,3,3,1.
                                ' The first X row adds "A A tem as mesmas características da(s) ",
                                ' and B and C add "B, C, ". At Y the trailing ", " is cut and a
                                ' newline is added. Y alone adds nothing.
                                If sSiglaPai <> sSigla Then

                                    If vTexto.Trim <> "" Then
                                        vTexto = Left(vTexto, vTexto.Length - 2) & System.Environment.NewLine
                                    End If

                                    sSiglaPai = sSigla

                                    If nCont > 1 Then
                                        vTexto = vTexto & "A " & sSiglaPaiTemp & " tem as mesmas características da(s) "
                                    End If

                                Else

                                    If nCont > 1 Then
                                        vTexto = vTexto & sSiglaPaiTemp & ", "
                                    End If

                                End If

                                .MoveNext()

                            Loop

                            ' Removes the dangling separator when the last row belonged to a
                            ' duplicate group.
                            If Right(vTexto, 2) = ", " Then vTexto = Left(vTexto, vTexto.Length - 2)

                        End If

                        .Close()

                    End If

                End With
            Else
                lConsulta = False
            End If

            'xxx APAGA TABELA TEMPORARIA
            sSQL = "DROP TEMPORARY TABLE IF EXISTS " & Integracao.BD_Falcon & ".`tmp_valida_caracteristica`;"
            ' Reached only on the success path; after an exception the table stays until the
            ' next call or the end of the session.
            Clas_MySQL.Adodb_Connection.Execute(sSQL)

            ' A duplicate report takes priority over a failed query when choosing the message.
            ' Both outcomes return False.
            If vTexto.Trim <> "" Then

                Call Seta_Avisos(txt_avisos, vTexto)
                Valida_Sigla_Caracteristica_Duplicada = False

            ElseIf Not lConsulta Then

                Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                Valida_Sigla_Caracteristica_Duplicada = False

            Else

                Valida_Sigla_Caracteristica_Duplicada = True

            End If

        Catch ex As Exception

            'xxx/xxx/xxx TRATAMENTO DE ERRO
            With Adodb_Connection
                If .Errors.Count > 0 Then

                    Call Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & System.Environment.NewLine() & "SQL: " & sSQL)

                Else

                    Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & System.Environment.NewLine() & "SQL: " & sSQL)

                End If
            End With
            ' After reporting an exception this path returns True, whereas the other validators
            ' return False on an exception.
            Valida_Sigla_Caracteristica_Duplicada = True

        Finally

            oRS = Nothing

        End Try

    End Function

    ''' <summary>
    ''' Builds a characteristic code in the order: trimmed type, height, material, then effort. The
    ''' code is plain concatenation with no separator, apart from the comma before the height's
    ''' decimals.
    ''' </summary>
    Public Function Monta_Caracteristica_Sigla(pSg_Estrutura_Tipo As String, pSg_Estrutura_Material As String, pVl_Estrutura_Altura As Double, pVl_Estrutura_Esforco As Double, pDs_Estrutura_Esforco As String) As String

        Dim nAltura As Double = 0
        ' The invariant culture guarantees "." as the decimal separator, so the InStr below finds
        ' it whatever the machine's culture.
        Dim sAltura As String = pVl_Estrutura_Altura.ToString(System.Globalization.CultureInfo.InvariantCulture)
        Monta_Caracteristica_Sigla = ""

        ' The fractional part of the height. Its decimal digits are appended after a comma only
        ' when it is positive.
        nAltura = pVl_Estrutura_Altura - Truncate_Decimal(pVl_Estrutura_Altura, 0)
        ' Example: for a height of 10.5, sAltura is "10.5" and Mid returns the text after the ".",
        ' so ",5" follows the whole part.
        Monta_Caracteristica_Sigla = pSg_Estrutura_Tipo.Trim & Truncate_Decimal(pVl_Estrutura_Altura, 0) & IIf(nAltura > 0, "," & Mid(sAltura, InStr(sAltura, ".") + 1), "") & pSg_Estrutura_Material

        ' A nonzero effort is appended as a number. A zero effort adds the first letter of the
        ' description after removing "(Madeira)" and trimming, so "(Madeira) Leve" gives "L", and
        ' an empty description adds nothing.
        If pVl_Estrutura_Esforco = 0 Then
            Monta_Caracteristica_Sigla = Monta_Caracteristica_Sigla & Left(pDs_Estrutura_Esforco.Replace("(Madeira)", "").Trim, 1)
        Else
            Monta_Caracteristica_Sigla = Monta_Caracteristica_Sigla & pVl_Estrutura_Esforco
        End If

    End Function

    Public Function Monta_Caracteristica_Descricao(pDs_Estrutura_Tipo As String, pDs_Estrutura_Material As String, pDs_Estrutura_Altura As String, pVl_Estrutura_Esforco As Double, pDs_Estrutura_Esforco As String) As String

        ' Joins the parts with single spaces in the order type, material, height, effort, which
        ' differs from the code's order. Periods are removed from the effort description, so
        ' "1.000 daN" becomes "1000 daN".
        Return pDs_Estrutura_Tipo.Trim & " " & pDs_Estrutura_Material.Trim & " " & pDs_Estrutura_Altura.Trim & " " & pDs_Estrutura_Esforco.Replace(".", "").Trim

    End Function

    ''''''''''''''''''''''''''''''''''''''''''''''''
    ''' [ VALIDAÇÃO DE PONTO NOTÁVEL ]
    ''''''''''''''''''''''''''''''''''''''''''''''''

    Public Function Monta_Ponto_Notavel_Sigla(pSg_Tipo_Ponto_Notavel As String,
                                              pSg_Proprietario As String,
                                              pSg_Caracteristica As String,
                                              pSg_Regiao As String) As String

        ' Example: characteristic "P10C300", region "R1", owner "O", type "T" give
        ' "P10C300#R1-O-T".
        Monta_Ponto_Notavel_Sigla = pSg_Caracteristica & "#" & pSg_Regiao & "-" & pSg_Proprietario & "-" & pSg_Tipo_Ponto_Notavel

    End Function

    Public Function Monta_Ponto_Notavel_Descricao(pDs_Tipo_Ponto_Notavel As String,
                                                  pDs_Proprietario As String,
                                                  pDs_Caracteristica As String,
                                                  pDs_Regiao As String) As String

        ' Uses the same part order as the code, separated by " / ".
        Monta_Ponto_Notavel_Descricao = pDs_Caracteristica & " / " & pDs_Regiao & " / " & pDs_Proprietario & " / " & pDs_Tipo_Ponto_Notavel

    End Function


    '''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' [ VALIDAÇÃO DE SEGMENTO CONDUTOR ]
    '''''''''''''''''''''''''''''''''''''''''''''''''''

    Public Function Valida_Segmento_Condutor(ByRef txt_avisos As TextBox,
                                             ByRef Barra_Progresso As ToolStripProgressBar,
                                             ByRef Percentural As ToolStripStatusLabel,
                                             ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' Follows the same flow as Valida_Caracteristica, with two differences. It checks every id
        ' in E2.TIPOCONDUTOR, not only the referenced ones, and the ids are numeric.
        Dim oRS As New ADODB.Recordset
        Dim sSQL As String
        Dim vTextoDes As String = ""
        Dim lValida As Boolean = True
        Dim dID As Double = 0


        sSQL = "SELECT DISTINCT IDTIPOCONDUTOR " &
            "FROM E2.TIPOCONDUTOR " &
            "ORDER BY IDTIPOCONDUTOR ASC"


        Try

            Call Seta_Avisos(txt_avisos, "Validando Segmento Condutor")

            'xxx CONECTA ORACLE
            If Falcon_Sup.Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) Then

                'xxx CONSULTA ORACLE
                If Falcon_Sup.Clas_Oracle.Query_Consult_Oracle(sSQL, oRS, False, True) Then

                    With oRS

                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            If .RecordCount > 0 Then


                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF

                                    ' A null id becomes 0, and the check below skips any id that
                                    ' is not positive, so such ids are never reported.
                                    dID = IIf(IsDBNull(.Fields("IDTIPOCONDUTOR").Value), 0, .Fields("IDTIPOCONDUTOR").Value)

                                    ' The id is spliced unquoted into the `id_antigo` comparison,
                                    ' converted with the default number-to-string rules, so whole
                                    ' ids appear as plain digits.
                                    If dID > 0 Then

                                        'xxx VERIFICA SE EXISTE O SEGMENTO CONDUTOR
                                        If Not VerificaRegistroTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Segmento_Condutor, "`id_antigo` = " & dID) Then

                                            lValida = False
                                            ' Unmatched ids are gathered comma-separated as in the
                                            ' characteristic check, and every miss fails the
                                            ' validation.
                                            vTextoDes = vTextoDes & IIf(vTextoDes.Trim <> "", ", ", "") & dID

                                        End If

                                    End If

                                    .MoveNext()
                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                            End If

                            .Close()

                        End If

                    End With

                Else
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    lValida = False

                End If 'xxx CONSULTA ORACLE

            Else
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                lValida = False

            End If 'xxx FIM CONEXAO

            If Not lValida Then Call Seta_Avisos(txt_avisos, "Segmento Condutor não mapeadas:" & vbNewLine & "(" & vTextoDes & ")")

            Valida_Segmento_Condutor = lValida

        Catch ex As Exception

            'xxx/xxx/xxx TRATAMENTO DE ERRO
            If Adodb_Connection_Oracle.Errors.Count > 0 Then

                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & System.Environment.NewLine() & "SQL: " & sSQL)

            ElseIf Adodb_Connection.Errors.Count > 0 Then

                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & System.Environment.NewLine() & "SQL: " & sSQL)

            Else

                Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & System.Environment.NewLine() & "SQL: " & sSQL)

            End If

            Valida_Segmento_Condutor = False

        Finally

            oRS = Nothing
            ' As in the characteristic check, Oracle is disconnected on every path.
            Call Disconnect_Oracle()

        End Try

    End Function

End Module
