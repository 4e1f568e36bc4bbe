' Copies two reference tables from Oracle into MySQL: transformer losses from E2.PERDAS_TRAFO and
' tap types from E2.TAPS, both written into the database named by Clas_Main.Integracao.BD_Falcon.
' Each function connects to Oracle and runs a SELECT DISTINCT. It then builds one INSERT string
' per source row and executes all the inserts inside a single MySQL transaction, which is
' committed after the loop and rolled back in Catch. Progress_Bars is first called with the record
' count and then stepped once per row, Seta_Avisos reports status, and Finally always disconnects
' Oracle. Only the loss import maps the power to a sub-table id and refreshes two sub-tables after
' committing.
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Rel
Imports ADODB
Imports VB = Microsoft.VisualBasic
Imports Falcon_Sys

Partial Public Module ModImportacao
#Region "Importação das faixas"
    ''' <summary>
    ''' Função que importa da tabela e perdas dos trafos
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Importa_Perdas_Trafo(ByRef txt_avisos As TextBox,
                                         ByRef Barra_Progresso As ToolStripProgressBar,
                                         ByRef Percentural As ToolStripStatusLabel,
                                         ByRef Informativo As ToolStripStatusLabel) As Boolean


        ' Starts as True, so a recordset that is not open, or that returns zero rows, ends with
        ' True even though nothing was inserted.
        Dim bln_Retorno As Boolean = True
        Dim dbl_ID_Faixa_Tensao As Double = 0
        Dim dbl_Potencia_Aparente As Double = 0
        Dim int_Fases As Integer = 0
        Dim dbl_Perdas_FE As Double = 0
        Dim dbl_Perdas_CU As Double = 0
        Dim dbl_Impedancia As Double = 0
        Dim dbl_Perc_Perda_FE As Double = 0
        Dim dbl_Perc_Perda_CU As Double = 0
        Dim dbl_Perc_Resistencia As Double = 0
        Dim dbl_Perc_Ractancia As Double = 0
        ' Receives the id from the power conversion lookup; any value that is not above zero is
        ' written as NULL.
        Dim dbl_ID_Potencia_Aparente As Double = 0
        Dim str_SQL As String = ""
        Dim rec_Recordset As New Recordset

        Try

            Call Seta_Avisos(txt_avisos, "Importando perdas trafo")

            ' DISTINCT drops only rows identical in every selected column, so two rows that differ
            ' in any loss value are both inserted. The ORDER BY fixes the insert order as range,
            ' then power, then phase count.
            str_SQL = "SELECT DISTINCT"
            str_SQL += "  IDFAIXA"
            str_SQL += ", POTENCIA"
            str_SQL += ", QTDE_FASES"
            str_SQL += ", PERDAS_FE"
            str_SQL += ", PERDAS_CU"
            str_SQL += ", IMPEDANCIA"
            str_SQL += ", PERC_PERDA_FE"
            str_SQL += ", PERC_PERDA_CU"
            str_SQL += ", PERC_RESISTENCIA"
            str_SQL += ", PERC_XHL"
            str_SQL += " FROM E2.PERDAS_TRAFO "
            str_SQL += " ORDER BY IDFAIXA ASC, POTENCIA ASC, QTDE_FASES ASC"

            ' If the connection fails, the function reports it and returns False, and Finally
            ' still calls Disconnect_Oracle.
            If Connect_Oracle(Oracle_Driver,
                             Oracle_Tnsnames,
                              Oracle_User_Name,
                              Oracle_Password) Then

                If Query_Consult_Oracle(str_SQL,
                                        rec_Recordset, False, True) Then

                    With rec_Recordset
                        ' Close is only reached inside this check, so a recordset that never
                        ' opened is not closed.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                ' Called here with 0 and the total to set up the bar, and below
                                ' with 1 and 0 to advance it one step per row.
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' Opens a MySQL transaction so every insert of this run commits
                                ' together, letting the ROLLBACK in Catch discard rows inserted
                                ' before a failure.
                                Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

                                Do While (.EOF = False)
                                    ' Each NULL column becomes 0 through IIf. A NULL range id is
                                    ' therefore inserted as range 0 instead of being skipped.
                                    dbl_ID_Faixa_Tensao = IIf(IsDBNull(.Fields("IDFAIXA").Value) = True, 0, .Fields("IDFAIXA").Value)
                                    dbl_Potencia_Aparente = IIf(IsDBNull(.Fields("POTENCIA").Value) = True, 0, .Fields("POTENCIA").Value)
                                    int_Fases = IIf(IsDBNull(.Fields("QTDE_FASES").Value) = True, 0, .Fields("QTDE_FASES").Value)
                                    dbl_Perdas_FE = IIf(IsDBNull(.Fields("PERDAS_FE").Value) = True, 0, .Fields("PERDAS_FE").Value)
                                    dbl_Perdas_CU = IIf(IsDBNull(.Fields("PERDAS_CU").Value) = True, 0, .Fields("PERDAS_CU").Value)
                                    dbl_Impedancia = IIf(IsDBNull(.Fields("IMPEDANCIA").Value) = True, 0, .Fields("IMPEDANCIA").Value)
                                    dbl_Perc_Perda_FE = IIf(IsDBNull(.Fields("PERC_PERDA_FE").Value) = True, 0, .Fields("PERC_PERDA_FE").Value)
                                    dbl_Perc_Perda_CU = IIf(IsDBNull(.Fields("PERC_PERDA_CU").Value) = True, 0, .Fields("PERC_PERDA_CU").Value)
                                    dbl_Perc_Resistencia = IIf(IsDBNull(.Fields("PERC_RESISTENCIA").Value) = True, 0, .Fields("PERC_RESISTENCIA").Value)
                                    dbl_Perc_Ractancia = IIf(IsDBNull(.Fields("PERC_XHL").Value) = True, 0, .Fields("PERC_XHL").Value)
                                    ' Converts the raw power value into the id used for
                                    ' id_tipo_potencia_aparente, using the "potencia_perdas_trafo"
                                    ' conversion with 0 as the last argument.
                                    dbl_ID_Potencia_Aparente = Get_Sub_Tabelas_Conversao("potencia_perdas_trafo",
                                                                        dbl_Potencia_Aparente,
                                                                        0)

                                    ' The column list must match the VALUES order built below.
                                    ' Here pp_ferro and pp_cobre come before pe_impedancia, which
                                    ' is why the percentages are appended before the impedance.
                                    str_SQL = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." &
                                              CO_Table_Perdas_Trafo & "(`id_faixa_tensao`, " &
                                              "`id_tipo_potencia_aparente`, " &
                                              "`qt_fases`, " &
                                              "`pw_ferro`, " &
                                              "`pw_cobre`, " &
                                              "`pp_ferro`, " &
                                              "`pp_cobre`, " &
                                              "`pe_impedancia`, " &
                                              "`pe_resitencia`, " &
                                              "`pe_reatancia`, " &
                                              "`padrao`, " &
                                              "`ativo`, " &
                                              "`dt_cadastro`, " &
                                              "`id_usuario`, " &
                                              "`ds_usuario`, " &
                                              "`data_hora_usuario`) " &
                                              "VALUES("
                                    str_SQL &= dbl_ID_Faixa_Tensao & ","
                                    ' A lookup result of 0 writes NULL; a result of 7 writes 7.
                                    ' Both IIf branches are evaluated, which costs nothing here.
                                    str_SQL &= IIf(dbl_ID_Potencia_Aparente > 0, dbl_ID_Potencia_Aparente, "NULL") & ","
                                    str_SQL &= int_Fases & ","
                                    str_SQL &= Set_Double_MySql(dbl_Perdas_FE) & ","
                                    str_SQL &= Set_Double_MySql(dbl_Perdas_CU) & ","
                                    str_SQL &= Set_Double_MySql(dbl_Perc_Perda_FE) & ","
                                    str_SQL &= Set_Double_MySql(dbl_Perc_Perda_CU) & ","
                                    str_SQL &= Set_Double_MySql(dbl_Impedancia) & ","
                                    str_SQL &= Set_Double_MySql(dbl_Perc_Resistencia) & ","
                                    str_SQL &= Set_Double_MySql(dbl_Perc_Ractancia) & ","
                                    ' Every imported row gets padrao 0 and ativo 1, whatever the
                                    ' source says.
                                    str_SQL &= "0,"
                                    str_SQL &= "1,"
                                    ' No comma follows the timestamp. The text from
                                    ' Set_User_Table_Name is appended directly, so it has to
                                    ' supply its own separator and the values for id_usuario,
                                    ' ds_usuario and data_hora_usuario.
                                    str_SQL &= "CURRENT_TIMESTAMP()"
                                    str_SQL &= Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    ' Each row is executed on its own. A failure jumps to Catch
                                    ' with str_SQL still holding the failing statement for the
                                    ' message.
                                    Clas_MySQL.Adodb_Connection.Execute(str_SQL)

                                    ' Must run before the loop repeats, otherwise EOF never
                                    ' becomes True and the same row is inserted endlessly.
                                    .MoveNext()

                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                                ' Reached only when every insert succeeded.
                                Clas_MySQL.Adodb_Connection.Execute("COMMIT")

                                'Limpa sub tabelas da faixa
                                Call Atualiza_Sub_Tabela_Faixa_Tensao(txt_avisos,
                                                                      Clas_Main.Integracao.BD_Falcon,
                                                                      CO_Table_Perdas_Trafo)

                                ' Both sub-table updates run after COMMIT, so they see the rows
                                ' just inserted.
                                Call Atualiza_Sub_Tabela_Tipo_Potencia_Aparente(txt_avisos,
                                                                      Clas_Main.Integracao.BD_Falcon,
                                                                      CO_Table_Perdas_Trafo)

                                Call Seta_Avisos(txt_avisos, "Importação da faixa de tensão finaliza.")
                                ' Also covers the case where the recordset was open with rows; the
                                ' other successful paths keep the initial True.
                                bln_Retorno = True

                            End If
                            .Close()

                        End If

                    End With

                Else
                    ' Covers a query failure that returns False without throwing; an exception
                    ' instead goes to Catch.
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    bln_Retorno = False
                End If

            Else
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                bln_Retorno = False
            End If

            ' Returning from inside Try still runs Finally, so Oracle is disconnected on every
            ' path.
            Return bln_Retorno

        Catch ex As System.Exception

            ' The message prefers the last Oracle error, then the last MySQL error, then the
            ' exception text. str_SQL shows the SELECT if the failure came before the loop, or the
            ' last INSERT built otherwise.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_SQL)
            ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors.Item(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_SQL)
            Else
                Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & str_SQL)
            End If

            ' Executed whether or not START TRANSACTION was reached, for example after a failure
            ' during the Oracle query.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")


            Return False

        Finally
            ' Drops the recordset reference and closes the Oracle session on success, failure and
            ' exception alike.
            rec_Recordset = Nothing
            Call Disconnect_Oracle()

        End Try

    End Function
  
    ''' <summary>
    ''' Função que importa da tabela e tipos de tap
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Importa_Tipo_Tap(ByRef txt_avisos As TextBox,
                                     ByRef Barra_Progresso As ToolStripProgressBar,
                                     ByRef Percentural As ToolStripStatusLabel,
                                     ByRef Informativo As ToolStripStatusLabel) As Boolean


        ' Same default as the loss import: an empty or unopened result still returns True.
        Dim bln_Retorno As Boolean = True
        Dim dbl_ID_Taps As Double = 0
        Dim str_Descricao As String = ""
        Dim dbl_primaria_inicio As Double = 0
        Dim dbl_primaria_fim As Double = 0
        Dim dbl_secundaria_inicio As Double = 0
        Dim dbl_secundaria_fim As Double = 0
        Dim str_SQL As String = ""
        Dim rec_Recordset As New Recordset

        Try

            Call Seta_Avisos(txt_avisos, "Importando tipo de tap")

            ' Ordered by IDTAP. Two source rows with the same IDTAP but different columns both
            ' survive DISTINCT and are both inserted with that id.
            str_SQL = "SELECT DISTINCT "
            str_SQL += "  IDTAP"
            str_SQL += ", DESCRICAO"
            str_SQL += ", TENSAO_AT_INICIO"
            str_SQL += ", TENSAO_AT_FIM"
            str_SQL += ", TENSAO_BT_INICIO"
            str_SQL += ", TENSAO_BT_FIM"
            str_SQL += " FROM E2.TAPS"
            str_SQL += " ORDER BY IDTAP ASC"

            If Connect_Oracle(Oracle_Driver,
                             Oracle_Tnsnames,
                              Oracle_User_Name,
                              Oracle_Password) Then

                If Query_Consult_Oracle(str_SQL,
                                        rec_Recordset, False, True) Then

                    With rec_Recordset
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' All tap inserts share one transaction, committed at the end or
                                ' rolled back in Catch.
                                Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

                                Do While (.EOF = False)
                                    ' NULL numbers become 0 and a NULL description becomes an
                                    ' empty string.
                                    dbl_ID_Taps = IIf(IsDBNull(.Fields("IDTAP").Value) = True, 0, .Fields("IDTAP").Value)
                                    str_Descricao = IIf(IsDBNull(.Fields("DESCRICAO").Value) = True, "", .Fields("DESCRICAO").Value)
                                    dbl_primaria_inicio = IIf(IsDBNull(.Fields("TENSAO_AT_INICIO").Value) = True, 0, .Fields("TENSAO_AT_INICIO").Value)
                                    dbl_primaria_fim = IIf(IsDBNull(.Fields("TENSAO_AT_FIM").Value) = True, 0, .Fields("TENSAO_AT_FIM").Value)
                                    dbl_secundaria_inicio = IIf(IsDBNull(.Fields("TENSAO_BT_INICIO").Value) = True, 0, .Fields("TENSAO_BT_INICIO").Value)
                                    dbl_secundaria_fim = IIf(IsDBNull(.Fields("TENSAO_BT_FIM").Value) = True, 0, .Fields("TENSAO_BT_FIM").Value)

                                    ' Writes the Oracle IDTAP into the explicit id column, so the
                                    ' target keeps the source ids rather than generating new ones.
                                    str_SQL = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." &
                                              CO_Table_Tipo_Tap & "(`id`, " &
                                              "`descricao`, " &
                                              "`valor`, " &
                                              "`primaria_ini`, " &
                                              "`primaria_fim`, " &
                                              "`secundaria_ini`, " &
                                              "`secundaria_fim`, " &
                                              "`id_usuario`, " &
                                              "`ds_usuario`, " &
                                              "`data_hora_usuario`) " &
                                              "VALUES("
                                    str_SQL &= dbl_ID_Taps & ","
                                    ' The description goes through Set_String_MySql and is then
                                    ' wrapped in single quotes to form a string literal.
                                    str_SQL &= "'" & Set_String_MySql(str_Descricao, False) & "',"
                                    ' The valor column is always 0 for imported taps.
                                    str_SQL &= "0,"
                                    str_SQL &= Set_Double_MySql(dbl_primaria_inicio) & ","
                                    str_SQL &= Set_Double_MySql(dbl_primaria_fim) & ","
                                    str_SQL &= Set_Double_MySql(dbl_secundaria_inicio) & ","
                                    ' As in the loss insert, no trailing comma;
                                    ' Set_User_Table_Name supplies the separator and the three
                                    ' user values.
                                    str_SQL &= Set_Double_MySql(dbl_secundaria_fim)
                                    str_SQL &= Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    Clas_MySQL.Adodb_Connection.Execute(str_SQL)

                                    .MoveNext()

                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                                ' Committed only after the whole loop succeeded; unlike the loss
                                ' import, no sub-table refresh follows.
                                Clas_MySQL.Adodb_Connection.Execute("COMMIT")

                                Call Seta_Avisos(txt_avisos, "Importação do tipo taps finaliza.")
                                bln_Retorno = True

                            End If
                            .Close()

                        End If

                    End With

                Else
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    bln_Retorno = False
                End If

            Else
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                bln_Retorno = False
            End If

            ' Finally still runs after this return and disconnects Oracle.
            Return bln_Retorno

        Catch ex As System.Exception

            ' Same error-source order as the loss import: Oracle first, then MySQL, then the
            ' exception message, each with the last SQL built.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_SQL)
            ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors.Item(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & str_SQL)
            Else
                Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & str_SQL)
            End If

            ' Discards any uncommitted tap inserts before the function returns False.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")


            Return False

        Finally
            ' Runs on every path, including after the early returns in Try and Catch.
            rec_Recordset = Nothing
            Call Disconnect_Oracle()

        End Try

    End Function

#End Region

End Module
