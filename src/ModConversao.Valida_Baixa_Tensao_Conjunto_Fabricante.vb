' Runs pre-conversion checks that read keys or values from tables in the Oracle E2 schema and
' confirm that each one has a matching row in the corresponding table under the database named by
' Integracao.BD_Falcon. The Oracle-based checks all follow the same path: open the Oracle
' connection, query, walk the recordset, and advance the progress bar once per row. Along the way
' they collect every unmatched key into a comma-separated list, report it through Seta_Avisos, and
' close the Oracle connection in Finally. The distribuidora check is the exception: it uses only
' the default connection and compares flags and siglas instead of walking source rows.
Imports System.Reflection
Imports ADODB
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModConversao

#Region "Informações do SQL "

#Region "Auxiliares SQL "

#Region "Validação"

    ''' <summary>
    ''' Only segments with COMPRIMENTO &gt; 0 are checked, and each positive IDREDESEC must exist as
    ''' `id_antigo` in the low-voltage segment table. The result is False if connecting fails, the
    ''' query fails or any id is unmatched. For example, source ids 10, 11 and 12 with 11 and 12
    ''' absent give the warning list "(11, 12)" and a False result.
    ''' </summary>
    Public Function Valida_Segmento_Baixa_Tensao(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean

        Dim Id_Segmento As Double = 0
        Dim Valor_Erros_Segmento As String = ""
        Dim Valida As Boolean = True
        ' Ascending order makes the reported list of unmapped ids come out sorted.
        Dim strsql As String = "SELECT IDREDESEC FROM E2.REDESEC WHERE COMPRIMENTO > 0 ORDER BY IDREDESEC ASC"
        Dim rst As ADODB.Recordset = New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Validando Segmento de Baixa Tensão")

            ' Disconnect_Oracle in Finally runs on every exit from the Try block, including the
            ' Return statements and the path where this connect call returned False.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                If Query_Consult_Oracle(strsql, rst, False, True) Then

                    With rst
                        ' If the recordset is not open, no rows are checked and Valida keeps
                        ' whatever value it already had.
                        If .State = ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                ' The progress bar is first called with 0 and the row count, then
                                ' with 1 and 0 after each row. The row count therefore sets the
                                ' total that the per-row steps add up to.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF
                                    ' A NULL id becomes 0, and the > 0 test below then skips it,
                                    ' along with zero and negative ids.
                                    Id_Segmento = IIf(IsDBNull(.Fields("IDREDESEC").Value), 0, .Fields("IDREDESEC").Value)

                                    If Id_Segmento > 0 Then
                                        ' The numeric id is concatenated directly into the WHERE
                                        ' text. A False result from VerificaRegistroTabela marks
                                        ' the id as unmapped.
                                        If VerificaRegistroTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Segmento_Baixa_Tensao, "`id_antigo` = " & Id_Segmento) = False Then
                                            Valida = False
                                            ' The separator is added only once the list already
                                            ' has content: "" becomes "10", then "10, 11".
                                            Valor_Erros_Segmento = Valor_Erros_Segmento & IIf(Valor_Erros_Segmento.Trim <> "", ", ", "") & Id_Segmento
                                        End If
                                    End If

                                    ' The cursor moves before the progress step, so after the last
                                    ' row EOF ends the loop with the bar already advanced for
                                    ' every row.
                                    .MoveNext()
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop

                            End If

                            .Close()
                        End If
                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Valida = False
                End If

            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Valida = False
            End If


            ' When the failure came from connecting or querying rather than from unmatched ids,
            ' the list is empty and the warning shows "()".
            If Valida = False Then Seta_Avisos(txt_avisos, "Segmento de Baixa Tensão não mapeadas:" & vbNewLine & "(" & Valor_Erros_Segmento & ")")

            Return Valida

        Catch ex As Exception

            ' Error reporting prefers the latest error on the Oracle ADODB connection, then the
            ' latest on the default connection, then the exception message. The SQL text is
            ' appended in every case.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & strsql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & strsql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & strsql)
            End If

            Return False
        Finally

            ' On the normal path the recordset was already closed inside the With block; this only
            ' drops the reference.
            rst = Nothing
            Disconnect_Oracle()

        End Try

    End Function

    ''' <summary>
    ''' Passes only when exactly one distribuidora row has `padrao` = 1 and its sigla equals, after
    ''' trimming, the sigla read from the empresa table. Oracle is never opened here, so there is
    ''' nothing to disconnect.
    ''' </summary>
    Public Function Valida_Distrituibora_Padrao(ByRef txt_avisos As TextBox) As Boolean

        Dim Valida As Boolean = True
        Dim Sigla As String = String.Empty
        Dim Sigla_Dist_Padrao As String = String.Empty
        Dim Qtde As Integer = 0
        Dim strsql As String = String.Empty
        Dim rst As ADODB.Recordset = New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Validando Distribuidora")

            ' The empresa sigla is read with empty filter and order arguments before the
            ' distribuidora count is taken.
            Sigla = GetValorCampoTabela("sigla", "empresa", "", "", True)

            ' The alias qtde is the field name read back from the recordset below.
            strsql = "SELECT COUNT(*) qtde FROM " & Integracao.BD_Falcon & "." & CO_Table_Distribuidora & " WHERE `padrao` = 1"
            ' If this query fails, the check stops and reports that the query could not be run.
            If Query_Consult(strsql, rst, True, True) Then

                With rst
                    If .State = ObjectStateEnum.adStateOpen Then

                        ' If no row comes back, Qtde stays 0 and is reported as a missing default
                        ' distribuidora.
                        If .RecordCount > 0 Then
                            Qtde = IIf(IsDBNull(.Fields("qtde").Value), 0, .Fields("qtde").Value)
                        End If

                        .Close()

                    End If
                End With

            Else
                Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                Return False
            End If

            ' There are three outcomes. A count of 0 means no default is set, and a count above 1
            ' means more than one is set; both return False without comparing siglas. Only a count
            ' of exactly 1 goes on to the sigla check. For example, Qtde = 2 produces the "mais de
            ' uma" warning and the function returns False.
            If Qtde = 0 Then
                Seta_Avisos(txt_avisos, "Não foi definido uma distribuidora padrão")
                Seta_Avisos(txt_avisos, "Abra o cadastro de distribuidora no menu Cadastro -> Auxiliares -> Distribuidora!")
                Valida = False
            ElseIf Qtde > 1 Then
                Seta_Avisos(txt_avisos, "Existe mais de uma distribuidora padrão")
                Seta_Avisos(txt_avisos, "Abra o cadastro de distribuidora no menu Cadastro -> Auxiliares -> Distribuidora!")
                Valida = False
            Else
                ' This branch runs only when exactly one row has `padrao` = 1, so this filter
                ' reads that row's sigla.
                Sigla_Dist_Padrao = GetValorCampoTabela("sigla", Integracao.BD_Falcon & "." & CO_Table_Distribuidora, "`padrao` = 1", "", True)

                'verificar se é igual a sigla da tabela empresa
                If Sigla_Dist_Padrao.Trim <> Sigla.Trim Then
                    Seta_Avisos(txt_avisos, "As siglas da tabela empresa está diferente da sigla do cadastro de distribuidoras")
                    Seta_Avisos(txt_avisos, "Abra o cadastro de distribuidora no menu Cadastro -> Auxiliares -> Distribuidora!")
                    Valida = False
                End If

            End If


            Return Valida

        Catch ex As Exception
            ' Only the default connection's error collection is consulted, because this check
            ' never uses the Oracle connection.
            With Adodb_Connection
                If .Errors.Count > 0 Then Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & strsql) Else Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & strsql)
            End With

            Return False
        Finally

            rst = Nothing

        End Try

    End Function

    ''' <summary>
    ''' Every row of E2.CONJUNTOS is checked with no filter, and each positive IDCONJUNTO must exist
    ''' as `id_antigo` in the electrical set table. Connection handling, progress and reporting
    ''' match the segment check.
    ''' </summary>
    Public Function Valida_Conjunto_Eletrico(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean

        Dim Id_Conjunto As Double = 0
        Dim Valor_Erros_Conjunto As String = ""
        Dim Valida As Boolean = True
        Dim strsql As String = "SELECT IDCONJUNTO FROM E2.CONJUNTOS ORDER BY IDCONJUNTO ASC"
        Dim rst As ADODB.Recordset = New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Validando Conjunto Elétrico")

            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                If Query_Consult_Oracle(strsql, rst, False, True) Then

                    With rst
                        If .State = ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF
                                    ' NULL becomes 0 and is skipped by the > 0 test, as are
                                    ' non-positive ids.
                                    Id_Conjunto = IIf(IsDBNull(.Fields("IDCONJUNTO").Value), 0, .Fields("IDCONJUNTO").Value)

                                    If Id_Conjunto > 0 Then
                                        ' The id is concatenated as a number into the WHERE
                                        ' clause. An unmatched id sets Valida to False and is
                                        ' appended to the list.
                                        If VerificaRegistroTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Conjunto_Eletrico, "`id_antigo` = " & Id_Conjunto) = False Then
                                            Valida = False
                                            Valor_Erros_Conjunto = Valor_Erros_Conjunto & IIf(Valor_Erros_Conjunto.Trim <> "", ", ", "") & Id_Conjunto
                                        End If
                                    End If

                                    .MoveNext()
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop

                            End If

                            .Close()
                        End If
                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Valida = False
                End If

            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Valida = False
            End If


            ' After a connect or query failure the list is empty, so the warning ends with "()".
            If Valida = False Then Seta_Avisos(txt_avisos, "Conjunto Elétrico não mapeadas:" & vbNewLine & "(" & Valor_Erros_Conjunto & ")")

            Return Valida

        Catch ex As Exception

            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & strsql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & strsql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & strsql)
            End If

            Return False
        Finally

            rst = Nothing
            Disconnect_Oracle()

        End Try

    End Function

    ''' <summary>
    ''' Unlike the other source checks, the key here is text. Each IDFABRICANTE is matched against
    ''' the `sigla` column of the manufacturer table, not against `id_antigo`.
    ''' </summary>
    Public Function Valida_Fabricante(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean

        Dim CO_Fabricante As String = ""
        Dim Valor_Erros_Fabricante As String = ""
        Dim Valida As Boolean = True
        Dim strsql As String = "SELECT IDFABRICANTE FROM E2.FABRICANTES ORDER BY IDFABRICANTE ASC"
        Dim rst As ADODB.Recordset = New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Validando Fabricantes")

            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                If Query_Consult_Oracle(strsql, rst, False, True) Then

                    With rst
                        If .State = ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF
                                    ' A NULL id becomes an empty string, which the next test
                                    ' skips.
                                    CO_Fabricante = IIf(IsDBNull(.Fields("IDFABRICANTE").Value), "", .Fields("IDFABRICANTE").Value)

                                    ' Blank and whitespace-only ids are not looked up and are
                                    ' never reported.
                                    If CO_Fabricante.Trim <> "" Then
                                        ' The id goes through Set_String_MySql before being placed
                                        ' between single quotes in the filter.
                                        If VerificaRegistroTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Fabricante, "`sigla` = '" & Set_String_MySql(CO_Fabricante, False) & "'") = False Then
                                            Valida = False
                                            ' The untrimmed value is appended, so any surrounding
                                            ' spaces from the source appear in the warning list.
                                            Valor_Erros_Fabricante = Valor_Erros_Fabricante & IIf(Valor_Erros_Fabricante.Trim <> "", ", ", "") & CO_Fabricante
                                        End If
                                    End If

                                    .MoveNext()
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop

                            End If

                            .Close()
                        End If
                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Valida = False
                End If

            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Valida = False
            End If


            ' After a connect or query failure the list is empty, so the warning ends with "()".
            If Valida = False Then Seta_Avisos(txt_avisos, "Fabricantes não mapeadas:" & vbNewLine & "(" & Valor_Erros_Fabricante & ")")

            Return Valida

        Catch ex As Exception

            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & strsql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & strsql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & strsql)
            End If

            Return False
        Finally

            rst = Nothing
            Disconnect_Oracle()

        End Try

    End Function

    ''' <summary>
    ''' Each positive I_ASSIMETRICA value on E2.EQ_SECCIONADOR rows must exist as `valor` in the
    ''' asymmetric interruption table. Rows are ordered by IDFABRICANTE, not by value, so the
    ''' warning list follows manufacturer order rather than numeric order.
    ''' </summary>
    Public Function Valida_Interrupcao_Assimetrica(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' Valor is declared without an initial value, but it is assigned on each row before it is
        ' read.
        Dim Valor As Double
        Dim Valor_Erros_Interrupcao As String = ""
        Dim Valida As Boolean = True
        Dim strsql As String = "SELECT I_ASSIMETRICA FROM E2.EQ_SECCIONADOR ORDER BY IDFABRICANTE ASC"
        Dim rst As ADODB.Recordset = New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Validando Interrupção Assimétrica")

            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                If Query_Consult_Oracle(strsql, rst, False, True) Then

                    With rst
                        If .State = ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF
                                    ' NULL becomes 0, so NULL, zero and negative currents are all
                                    ' skipped by the > 0 test.
                                    Valor = IIf(IsDBNull(.Fields("I_ASSIMETRICA").Value), 0, .Fields("I_ASSIMETRICA").Value)

                                    If Valor > 0 Then
                                        ' The value is formatted through Set_Double_MySql and
                                        ' matched with equality against `valor`.
                                        If VerificaRegistroTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Interrupcao_Assimetrica, "`valor` = " & Set_Double_MySql(Valor)) = False Then
                                            Valida = False
                                            ' Each failing row is appended, so a missing value
                                            ' shared by three seccionador rows appears three times
                                            ' in the list.
                                            Valor_Erros_Interrupcao = Valor_Erros_Interrupcao & IIf(Valor_Erros_Interrupcao.Trim <> "", ", ", "") & Valor
                                        End If
                                    End If

                                    .MoveNext()
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop

                            End If

                            .Close()
                        End If
                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Valida = False
                End If

            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Valida = False
            End If


            ' After a connect or query failure the list is empty, so the warning ends with "()".
            If Valida = False Then Seta_Avisos(txt_avisos, "Interrupção Assimétrica não mapeadas:" & vbNewLine & "(" & Valor_Erros_Interrupcao & ")")

            Return Valida

        Catch ex As Exception

            ' This follows the same fallback as the other Oracle checks: last Oracle error, then
            ' last default-connection error, then the exception message.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & strsql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & strsql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & strsql)
            End If

            Return False
        Finally

            rst = Nothing
            Disconnect_Oracle()

        End Try

    End Function

#End Region


#End Region

#End Region

End Module
