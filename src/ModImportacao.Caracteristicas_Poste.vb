' Copies utility-pole characteristics from an Oracle source into the Falcon characteristic table
' in MySQL, then fills their derived columns. The importer reads every characteristic that at
' least one E2.PONTOSC row points to, converts its legacy codes through conversion lookups, and
' inserts one row per characteristic inside a single MySQL transaction. The row's sigla and
' descricao start out equal to the legacy ID and description. Atualiza_Caracteristicas_Poste runs
' five sub-table update steps against that table. Atualiza_Caracteristica_Sigla_Descricao later
' rebuilds sigla and descricao for every row from the table's structure columns.
Imports Microsoft.VisualBasic
Imports System
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

Partial Public Module ModImportacao

    ''' <summary>
    ''' Returns True once the rows are imported and committed; returns False when there are no rows,
    ''' the query or connection fails, or any exception occurs. Any exception rolls back the MySQL
    ''' inserts.
    ''' </summary>
    Public Function Importa_Caracteristicas_Poste(ByRef txt_avisos As TextBox _
                                                , ByRef Barra_Progresso As ToolStripProgressBar _
                                                , ByRef Percentural As ToolStripStatusLabel _
                                                , ByRef Informativo As ToolStripStatusLabel) As Boolean
        ' Holds the function's result; each branch that finds no rows or fails sets it to False.
        Dim Achou As Boolean = True
        Dim ID_Antigo_Caracteristica As String = ""
        Dim ID_Antigo_Caracteristica_Descricao As String = ""
        Dim ESTTIP As String = ""
        Dim MATERIAL As String = ""
        Dim ALTURA As String = ""
        Dim ESFORCO As String = ""
        ' Kept as Double so a null IDMATERIAL, read as "0", becomes the number 0 before
        ' conversion.
        Dim MATERIAL_ALMOX As Double = 0
        Dim ID_Estrutura_Tipo As Double = 0.0
        Dim ID_Estrutura_Material As Double = 0.0
        Dim ID_Estrutura_Altura As Double = 0.0
        Dim ID_Estrutura_Esforco As Double = 0.0

        Dim sql As String = ""
        Dim Rst As ADODB.Recordset = New ADODB.Recordset


        Try
            Seta_Avisos(txt_avisos, "Importando caracteristicas do ponto notável")

            ' DISTINCT with ascending IDCARACPOSTES makes the inserts run in legacy-ID order.
            sql = "SELECT DISTINCT"
            sql += "  C.IDCARACPOSTES"
            sql += ", C.DESCRICAO"
            sql += ", C.IDEST_BDGD10"
            sql += ", C.IDMAT_BDGD10"
            sql += ", C.IDALTURA_BDGD10"
            sql += ", C.IDESF_BDGD10"
            sql += ", C.IDMATERIAL"

            sql += " FROM E2.CARACPOSTES C"

            ' The EXISTS filter limits the import to characteristics that at least one PONTOSC row
            ' references; unused ones are skipped.
            sql += " WHERE EXISTS(SELECT 1"

            sql += " FROM E2.PONTOSC P"

            sql += " WHERE P.IDCARACPOSTE = C.IDCARACPOSTES)"

            sql += " ORDER BY C.IDCARACPOSTES ASC"

            ' Both the connection and the query must succeed before any MySQL work starts; either
            ' failure only logs a warning and returns False.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                If Query_Consult_Oracle(sql, Rst, False, True) Then
                    With Rst
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                ' Called first with 0 and the total row count, then once with 1
                                ' after each row, so the bar ends at the row count.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' Every insert below goes into one transaction, so a failure part
                                ' way leaves none of this batch in MySQL.
                                Adodb_Connection.Execute("START TRANSACTION")

                                While Not .EOF()
                                    ' A null source column becomes an empty string, and that empty
                                    ' code is what the conversion lookups receive.
                                    ID_Antigo_Caracteristica = IIf(IsDBNull(.Fields("IDCARACPOSTES").Value), "", .Fields("IDCARACPOSTES").Value)
                                    ID_Antigo_Caracteristica_Descricao = IIf(IsDBNull(.Fields("DESCRICAO").Value), "", .Fields("DESCRICAO").Value)
                                    ESTTIP = IIf(IsDBNull(.Fields("IDEST_BDGD10").Value), "", .Fields("IDEST_BDGD10").Value)
                                    MATERIAL = IIf(IsDBNull(.Fields("IDMAT_BDGD10").Value), "", .Fields("IDMAT_BDGD10").Value)
                                    ALTURA = IIf(IsDBNull(.Fields("IDALTURA_BDGD10").Value), "", .Fields("IDALTURA_BDGD10").Value)
                                    ESFORCO = IIf(IsDBNull(.Fields("IDESF_BDGD10").Value), "", .Fields("IDESF_BDGD10").Value)
                                    MATERIAL_ALMOX = IIf(IsDBNull(.Fields("IDMATERIAL").Value), "0", .Fields("IDMATERIAL").Value)
                                    ' After conversion, any value that is not greater than 0 is
                                    ' written as NULL in id_material_almox. For example, a null
                                    ' IDMATERIAL gives 0 before conversion.
                                    MATERIAL_ALMOX = Get_Conversao_Material_Almox(MATERIAL_ALMOX)

                                    ' Each legacy code is mapped to the Falcon sub-table id for
                                    ' the named table. The numeric results are placed unquoted in
                                    ' the insert.
                                    ID_Estrutura_Tipo = Get_Sub_Tabelas_Conversao("estrutura_tipo", ESTTIP, 1)
                                    ID_Estrutura_Material = Get_Sub_Tabelas_Conversao("estrutura_material", MATERIAL, 1)
                                    ID_Estrutura_Altura = Get_Sub_Tabelas_Conversao("estrutura_altura", ALTURA, 1)
                                    ID_Estrutura_Esforco = Get_Sub_Tabelas_Conversao("estrutura_esforco", ESFORCO, 1)

                                    sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Caracteristica
                                    sql += " (`sigla`"
                                    sql += ", `descricao`"
                                    sql += ", `id_antigo_sigla`"
                                    sql += ", `id_antigo_descricao`"
                                    sql += ", `id_estrutura_tipo`"
                                    sql += ", `id_estrutura_material`"
                                    sql += ", `id_estrutura_altura`"
                                    sql += ", `id_estrutura_esforco`"
                                    sql += ", `id_material_almox`"
                                    sql += ", `padrao`"
                                    sql += ", `ativo`"
                                    sql += ", `dt_cadastro`"
                                    sql += ", `id_usuario`"
                                    sql += ", `ds_usuario`"
                                    sql += ", `data_hora_usuario`) VALUES"

                                    ' The legacy ID fills both sigla and id_antigo_sigla, and the
                                    ' legacy description fills both descricao and
                                    ' id_antigo_descricao. Text values go through Set_String_MySql
                                    ' before being placed inside quotes.
                                    sql += "('" & Set_String_MySql(ID_Antigo_Caracteristica, False) & "','" & Set_String_MySql(ID_Antigo_Caracteristica_Descricao, False) & "','" & Set_String_MySql(ID_Antigo_Caracteristica, False) & "','" & Set_String_MySql(ID_Antigo_Caracteristica_Descricao, False) & "'," & ID_Estrutura_Tipo & "," & ID_Estrutura_Material & "," & ID_Estrutura_Altura & "," & ID_Estrutura_Esforco & "," & IIf(MATERIAL_ALMOX > 0, MATERIAL_ALMOX, "NULL") & ","
                                    ' Sets padrao to 0, ativo to 1 and dt_cadastro to the server's
                                    ' current time.
                                    sql += "0,1,CURRENT_TIMESTAMP()"
                                    ' This text must supply the values for id_usuario, ds_usuario
                                    ' and data_hora_usuario, which close the column list above.
                                    sql += Set_User_Table_Name(User_Table_Insert, "")
                                    sql += ");"
                                    Adodb_Connection.Execute(sql)

                                    ' The cursor moves before the progress tick, so the tick
                                    ' counts a row that has already been inserted.
                                    .MoveNext()
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While

                                ' Reached only after every row is inserted without an exception.
                                Adodb_Connection.Execute("COMMIT")

                                Seta_Avisos(txt_avisos, "[OK] Importação das características do ponto notável finaliza.")
                                Achou = True
                            Else
                                Seta_Avisos(txt_avisos, "Não foi possível encontrar nenhuma características do ponto notável.")
                                Achou = False
                            End If
                            .Close()
                        End If
                    End With
                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Achou = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Achou = False
            End If
            Importa_Caracteristicas_Poste = Achou
        Catch ex As Exception
            ' Oracle errors are checked first, then MySQL errors, then the exception message. The
            ' last statement built is logged with the message, so a failing insert can be seen.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sql)
            End If
            ' Undoes the inserts made since START TRANSACTION on the MySQL connection.
            Adodb_Connection.Execute("ROLLBACK")
            Importa_Caracteristicas_Poste = False
        Finally
            Rst = Nothing
            ' Runs on success and on failure, so the Oracle session is closed on every path.
            Disconnect_Oracle()
        End Try
    End Function

    ''' <summary>
    ''' Runs the five structure sub-table steps on the characteristic table in a fixed order. There
    ''' is no error handling here, so an exception from any step propagates to the caller.
    ''' </summary>
    Public Sub Atualiza_Caracteristicas_Poste(ByRef txt_avisos As TextBox _
                                                , ByRef Barra_Progresso As ToolStripProgressBar _
                                                , ByRef Percentural As ToolStripStatusLabel _
                                                , ByRef Informativo As ToolStripStatusLabel)

        ' The maximum is 5, one for each step below, and each step is followed by a tick of 1.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 5)

        Atualiza_Sub_Tabela_Estrutura_Tipo(txt_avisos, Integracao.BD_Falcon, CO_Table_Caracteristica)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Estrutura_Material(txt_avisos, Integracao.BD_Falcon, CO_Table_Caracteristica)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Estrutura_Altura(txt_avisos, Integracao.BD_Falcon, CO_Table_Caracteristica)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Estrutura_Esforco(txt_avisos, Integracao.BD_Falcon, CO_Table_Caracteristica)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Material_Almox(txt_avisos, Integracao.BD_Falcon, CO_Table_Caracteristica)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

    End Sub

    ''' <summary>
    ''' Rebuilds sigla and descricao for every row of the characteristic table, replacing the
    ''' placeholder values written by the importer. It returns nothing. An empty table or a failed
    ''' query does nothing, and errors are only reported to txt_avisos.
    ''' </summary>
    Public Sub Atualiza_Caracteristica_Sigla_Descricao(ByRef txt_avisos As TextBox _
                                                , ByRef Barra_Progresso As ToolStripProgressBar _
                                                , ByRef Percentural As ToolStripStatusLabel _
                                                , ByRef Informativo As ToolStripStatusLabel)

        Dim TIPO_E As String = ""
        Dim TIPO_D As String = ""
        Dim MATERIAL_E As String = ""
        Dim MATERIAL_D As String = ""
        Dim ALTURA_V As Double = 0
        Dim ALTURA_D As String = ""
        Dim ESFORCO_V As Double = 0
        Dim ESFORCO_D As String = ""
        Dim ID_Caracteristica As Double = 0.0
        Dim SIGLA As String = ""
        Dim DESCRICAO As String = ""

        Dim sql As String = ""
        Dim Rst As ADODB.Recordset = New ADODB.Recordset

        Try
            Seta_Avisos(txt_avisos, "Atualizando Sigla e Descrição")

            ' Reads all rows through the MySQL query helper, not the Oracle one.
            sql = "SELECT * FROM " & Integracao.BD_Falcon & "." & CO_Table_Caracteristica

            If Query_Consult(sql, Rst, True, True) Then
                With Rst
                    If .State = ADODB.ObjectStateEnum.adStateOpen Then
                        If .RecordCount > 0 Then
                            Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                            ' One transaction covers all the updates, while the open recordset
                            ' keeps being read.
                            Adodb_Connection.Execute("START TRANSACTION")

                            While Not .EOF()
                                ' A null id becomes 0, so that row's update matches a row with id
                                ' 0.
                                ID_Caracteristica = IIf(IsDBNull(.Fields("id").Value), 0, .Fields("id").Value)

                                TIPO_E = IIf(IsDBNull(.Fields("sg_estrutura_tipo").Value), "", .Fields("sg_estrutura_tipo").Value)
                                TIPO_D = IIf(IsDBNull(.Fields("ds_estrutura_tipo").Value), "", .Fields("ds_estrutura_tipo").Value)
                                MATERIAL_E = IIf(IsDBNull(.Fields("sg_estrutura_material").Value), "", .Fields("sg_estrutura_material").Value)
                                MATERIAL_D = IIf(IsDBNull(.Fields("ds_estrutura_material").Value), "", .Fields("ds_estrutura_material").Value)
                                ' A null height or effort value becomes 0 before it is passed to
                                ' the sigla and descricao builders.
                                ALTURA_V = IIf(IsDBNull(.Fields("vl_estrutura_altura").Value), 0, .Fields("vl_estrutura_altura").Value)
                                ALTURA_D = IIf(IsDBNull(.Fields("ds_estrutura_altura").Value), "", .Fields("ds_estrutura_altura").Value)
                                ESFORCO_V = IIf(IsDBNull(.Fields("vl_estrutura_esforco").Value), 0, .Fields("vl_estrutura_esforco").Value)
                                ESFORCO_D = IIf(IsDBNull(.Fields("ds_estrutura_esforco").Value), "", .Fields("ds_estrutura_esforco").Value)

                                ' The sigla uses the short codes and numeric values, while the
                                ' descricao uses the description texts. Both builders also receive
                                ' the effort value and the effort description.
                                SIGLA = Monta_Caracteristica_Sigla(TIPO_E, MATERIAL_E, ALTURA_V, ESFORCO_V, ESFORCO_D)
                                DESCRICAO = Monta_Caracteristica_Descricao(TIPO_D, MATERIAL_D, ALTURA_D, ESFORCO_V, ESFORCO_D)

                                sql = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Caracteristica

                                sql += " SET"
                                sql += " `sigla` = '" & Set_String_MySql(SIGLA, False) & "'"
                                sql += ",`descricao` = '" & Set_String_MySql(DESCRICAO, False) & "'"
                                sql += " WHERE"
                                ' The id is concatenated as a number, so id 42 gives "`id` = 42".
                                sql += " `id` = " & ID_Caracteristica & ""
                                Adodb_Connection.Execute(sql)

                                .MoveNext()
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                            End While

                            ' Commits only when the loop finishes; any exception skips this and
                            ' reaches the rollback below.
                            Adodb_Connection.Execute("COMMIT")

                            Seta_Avisos(txt_avisos, "[OK] Finalizado Sigla e Descrição")

                        End If
                        .Close()
                    End If
                End With
            End If

        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors.Item(.Errors.Count - 1).Description & vbNewLine & "SQL: " & sql)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sql)
                End If
                ' The rollback runs on every error, whatever its source.
                .Execute("ROLLBACK")
            End With
        Finally
            ' On an exception the recordset's own Close inside the With block is skipped, so it is
            ' closed here if it is still open.
            If Rst IsNot Nothing AndAlso Rst.State = ADODB.ObjectStateEnum.adStateOpen Then Rst.Close()
            Rst = Nothing
        End Try
    End Sub

End Module
