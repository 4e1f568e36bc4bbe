' Copies busbar records from an Oracle source into the MySQL database named by
' Integracao.BD_Falcon, and runs fixed sequences of sub-table routines against the substation and
' busbar tables. Importa_Barramento reads E2.BARRAMENTOS over an Oracle connection. For each row
' it looks up the new substation, its notable point, region and voltage type, and builds one
' INSERT into the busbar table, all inside one MySQL transaction. Atualiza_Subestacao and
' Atualiza_Barramento pass BD_Falcon and a target table name to each routine in their list, one
' call after another. All three routines take the same status-bar controls: they first call
' Progress_Bars with 0 and a total, then with 1 and 0 after each unit of work, and they send
' messages to txt_avisos through Seta_Avisos.
Partial Public Module ModImportacao

    ''' <summary>
    ''' Runs eleven sub-table routines in a fixed order, each given the warnings box, the BD_Falcon
    ''' database and the substation table name. There is no Try block here, so an exception in any
    ''' step propagates to the caller and the remaining steps do not run.
    ''' </summary>
    Public Sub Atualiza_Subestacao(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                   ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar,
                                   ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel,
                                   ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel)

        ' The total of 11 equals the number of steps below, each followed by a call with 1 and 0.
        ' If a step is added or removed, this count must change with it, or the progress display
        ' will not end at its total.
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 11)

        Atualiza_Sub_Tabela_Distribuidora(txt_avisos,
                                          Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                          Falcon_Dic.Clas_Objetos.CO_Table_Subestacao)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Conjunto_Eletrico(txt_avisos,
                                              Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                              Falcon_Dic.Clas_Objetos.CO_Table_Subestacao)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Subestacao(txt_avisos,
                                            Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                            Falcon_Dic.Clas_Objetos.CO_Table_Subestacao)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Proprietario(txt_avisos,
                                         Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                         Falcon_Dic.Clas_Objetos.CO_Table_Subestacao)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Situacao_Subestacao(txt_avisos,
                                                Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                                Falcon_Dic.Clas_Objetos.CO_Table_Subestacao)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Ponto_Notavel(txt_avisos,
                                          Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                          Falcon_Dic.Clas_Objetos.CO_Table_Subestacao)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Cep_Uf(txt_avisos,
                                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                   Falcon_Dic.Clas_Objetos.CO_Table_Subestacao)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Cep_Cidade(txt_avisos,
                                       Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                       Falcon_Dic.Clas_Objetos.CO_Table_Subestacao)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Cep_Distrito(txt_avisos,
                                         Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                         Falcon_Dic.Clas_Objetos.CO_Table_Subestacao)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Cep_Bairro(txt_avisos,
                                       Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                       Falcon_Dic.Clas_Objetos.CO_Table_Subestacao)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Cep_Logradouro(txt_avisos,
                                           Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                           Falcon_Dic.Clas_Objetos.CO_Table_Subestacao)

        ' Eleventh and last advance, matching the total of 11 passed at the start.
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

    End Sub

    ''' <summary>
    ''' Returns False when the Oracle connection or the query fails, or when an exception is caught.
    ''' It returns True when the recordset is not open, when it has no rows, and after a committed
    ''' import. Each source row becomes one INSERT, so running the routine twice inserts every
    ''' busbar again.
    ''' </summary>
    Public Function Importa_Barramento(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                       ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar,
                                       ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel,
                                       ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel) As Boolean

        ' Starts as True, so the paths that skip the import leave the result True: a recordset
        ' that is not open, or one with zero rows.
        Dim bln_resultado As Boolean = True

        Dim dbl_id_antigo As Double = 0
        Dim str_id_antigo_subestacao As String = ""
        Dim dbl_resistencia_sp As Double = 0
        Dim dbl_resistencia_zero As Double = 0
        Dim dbl_reatancia_sp As Double = 0
        Dim dbl_reatancia_zero As Double = 0
        Dim str_descricao As String = ""
        Dim dbl_tensao_valor As Double = 0
        ' The three default type ids are fetched once, before any row is read, and the same values
        ' go into every inserted row. A value of 0 or less is written as NULL at the INSERT.
        Dim dbl_id_tipo_barramento As Double = Get_Tipo_Barramento_Padrao()
        Dim dbl_id_tipo_material_barramento As Double = Get_Tipo_Material_Barramento_Padrao()
        Dim dbl_id_tipo_isolacao_barramento As Double = Get_Tipo_Isolacao_Barramento_Padrao()
        Dim dbl_id_subestacao As Double = 0
        Dim dbl_id_ponto_notavel As Double = 0
        Dim dbl_id_regiao As Double = 0
        Dim dbl_id_tipo_tensao As Double = 0
        Dim str_sigla_barramento As String = ""
        Dim dbl_id_situacao_barramento As Double = 0

        ' Fixed ids written unchanged to every row. They pass the same greater-than-zero check as
        ' the looked-up ids, so they always come out as numbers, never NULL.
        Dim dbl_id_tipo_instalacao As Double = 2
        Dim dbl_id_tipo_classe_tensao As Double = 3
        Dim dbl_id_condutor_bitola As Double = 1

        Dim str_SQL As String = ""

        ' Created before the Try so that the Finally block can release it on every path.
        Dim Rst_Oracle As New ADODB.Recordset

        Try

            ' Sent before the connection attempt, so this message appears even when connecting
            ' then fails.
            Call Seta_Avisos(txt_avisos, "Importando barramento subestação")

            ' Looked up once, before the loop, from the row whose padrao is 1. If the lookup gives
            ' 0, every row gets NULL for id_situacao_barramento.
            dbl_id_situacao_barramento = Falcon_Sup.Clas_Main.GetValorCampoTabela("`id`",
                                                             Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Situacao_Barramento,
                                                             "`padrao` = 1",
                                                             0,
                                                             False)

            ' DISTINCT drops source rows that are identical in all eight selected columns. Two
            ' rows that share IDBARRAMENTO but differ in any other column are both kept, and both
            ' are inserted.
            str_SQL = "SELECT DISTINCT"
            str_SQL += "  IDBARRAMENTO"
            str_SQL += ", IDSUBESTACAO"
            str_SQL += ", RESISTENCIA_SP"
            str_SQL += ", RESISTENCIA_ZERO"
            str_SQL += ", REATANCIA_SP"
            str_SQL += ", REATANCIA_ZERO"
            str_SQL += ", DESCRICAO"
            str_SQL += ", TENSAO"
            str_SQL += " FROM E2.BARRAMENTOS"
            ' Rows are inserted grouped by old substation id and then by old busbar id, so the
            ' insert order follows this sort.
            str_SQL += " ORDER BY IDSUBESTACAO ASC, IDBARRAMENTO ASC"

            ' Connection settings come from shared Clas_Oracle members. A failed connection
            ' reports a message and returns False, and the Finally block still calls
            ' Disconnect_Oracle.
            If Falcon_Sup.Clas_Oracle.Connect_Oracle(Falcon_Sup.Clas_Oracle.Oracle_Driver,
                                                     Falcon_Sup.Clas_Oracle.Oracle_Tnsnames,
                                                     Falcon_Sup.Clas_Oracle.Oracle_User_Name,
                                                     Falcon_Sup.Clas_Oracle.Oracle_Password) Then

                If Falcon_Sup.Clas_Oracle.Query_Consult_Oracle(str_SQL, Rst_Oracle, False, True) Then

                    With Rst_Oracle

                        ' A recordset that is not open is neither closed nor reported. The result
                        ' keeps its initial True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            ' A count of 0, or a negative count if the cursor does not report one,
                            ' skips the loop and the transaction and still returns True.
                            If .RecordCount > 0 Then

                                ' Sets the progress total to the row count. The advance after each
                                ' MoveNext then brings it to that total when the loop ends.
                                Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                'inicia transação
                                Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

                                ' Begins after START TRANSACTION on the MySQL connection, so all
                                ' inserts of the run are committed together at the end or rolled
                                ' back in the Catch block.
                                While Not .EOF

                                    ' Each nullable source column is replaced by 0 or an empty
                                    ' string before use. IIf evaluates both branches, so Value is
                                    ' read in every case, and the Object result is converted on
                                    ' assignment.
                                    dbl_id_antigo = IIf(IsDBNull(.Fields("IDBARRAMENTO").Value),
                                                        0,
                                                        .Fields("IDBARRAMENTO").Value)

                                    ' The old substation id is kept as text. It is used to find
                                    ' the new substation and is also stored as
                                    ' id_antigo_subestacao.
                                    str_id_antigo_subestacao = IIf(IsDBNull(.Fields("IDSUBESTACAO").Value),
                                                                   "",
                                                                   .Fields("IDSUBESTACAO").Value)

                                    dbl_resistencia_sp = IIf(IsDBNull(.Fields("RESISTENCIA_SP").Value),
                                                             0,
                                                             .Fields("RESISTENCIA_SP").Value)

                                    dbl_resistencia_zero = IIf(IsDBNull(.Fields("RESISTENCIA_ZERO").Value),
                                                               0,
                                                               .Fields("RESISTENCIA_ZERO").Value)

                                    dbl_reatancia_sp = IIf(IsDBNull(.Fields("REATANCIA_SP").Value),
                                                           0,
                                                           .Fields("REATANCIA_SP").Value)

                                    dbl_reatancia_zero = IIf(IsDBNull(.Fields("REATANCIA_ZERO").Value),
                                                             0,
                                                             .Fields("REATANCIA_ZERO").Value)

                                    str_descricao = IIf(IsDBNull(.Fields("DESCRICAO").Value),
                                                        "",
                                                        .Fields("DESCRICAO").Value)

                                    dbl_tensao_valor = IIf(IsDBNull(.Fields("TENSAO").Value),
                                                           0,
                                                           .Fields("TENSAO").Value)

                                    ' Every row is inserted with an empty sigla.
                                    ' Atualiza_Barramento ends with a call to
                                    ' Atualiza_Sigla_Barramento.
                                    str_sigla_barramento = ""

                                    'subestação
                                    dbl_id_subestacao = Get_Subestacao_Seldavio(str_id_antigo_subestacao)

                                    'região
                                    dbl_id_ponto_notavel = Get_Ponto_Notavel_Subestacao(dbl_id_subestacao)
                                    ' The region is found through a chain: new substation, then
                                    ' its notable point, then that point's region. If the
                                    ' substation lookup gives 0, the next lookups receive 0.
                                    dbl_id_regiao = Get_Ponto_Notavel_Regiao(dbl_id_ponto_notavel)

                                    ' Maps the numeric TENSAO value, 0 when the column was null,
                                    ' to a voltage type id. A result of 0 or less becomes NULL
                                    ' below.
                                    dbl_id_tipo_tensao = Get_Tipo_Tensao_Pelo_Valor(dbl_tensao_valor)

                                    ' The VALUES list built below must follow this column order
                                    ' exactly. vl_z_r1, vl_z_x1, vl_z_r0 and vl_z_x0 take
                                    ' RESISTENCIA_SP, REATANCIA_SP, RESISTENCIA_ZERO and
                                    ' REATANCIA_ZERO, in that order.
                                    str_SQL = "INSERT INTO " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Barramento &
                                                " (`sigla`, `descricao`, `id_tipo_barramento`, `id_tipo_material_barramento`, `id_tipo_isolacao_barramento`, `id_distribuidora`, `id_subestacao`, `id_proprietario`, `id_regiao`, `id_situacao_barramento`, `id_tipo_tensao`, `id_tipo_instalacao`, `id_tipo_classe_tensao`, `id_condutor_bitola`, `vl_z_r1`, `vl_z_x1` ,`vl_z_r0`, `vl_z_x0`, `id_antigo`, `id_antigo_subestacao`, `padrao`, `ativo`, `dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES "

                                    ' Text values pass through Set_String_MySql and are wrapped in
                                    ' single quotes here, while numeric ids are concatenated
                                    ' without quotes.
                                    str_SQL += "('" & Falcon_Sup.Clas_Main.Set_String_MySql(str_sigla_barramento, False) & "','"
                                    str_SQL += Falcon_Sup.Clas_Main.Set_String_MySql(str_descricao, False) & "',"
                                    ' Each id is written as its number when it is positive and as
                                    ' the word NULL otherwise. For example, a substation id of 57
                                    ' gives "57," and an id of 0 gives "NULL,".
                                    str_SQL += IIf(dbl_id_tipo_barramento > 0, dbl_id_tipo_barramento, "NULL") & ","
                                    str_SQL += IIf(dbl_id_tipo_material_barramento > 0, dbl_id_tipo_material_barramento, "NULL") & ","
                                    str_SQL += IIf(dbl_id_tipo_isolacao_barramento > 0, dbl_id_tipo_isolacao_barramento, "NULL") & ","
                                    ' idbl_id_distribuidora and idbl_id_proprietario are not local
                                    ' to this function. Every row in the run gets the same value
                                    ' for them.
                                    str_SQL += IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                                    str_SQL += IIf(dbl_id_subestacao > 0, dbl_id_subestacao, "NULL") & ","
                                    str_SQL += IIf(idbl_id_proprietario > 0, idbl_id_proprietario, "NULL") & ","
                                    str_SQL += IIf(dbl_id_regiao > 0, dbl_id_regiao, "NULL") & ","
                                    str_SQL += IIf(dbl_id_situacao_barramento > 0, dbl_id_situacao_barramento, "NULL") & ","
                                    str_SQL += IIf(dbl_id_tipo_tensao > 0, dbl_id_tipo_tensao, "NULL") & ","
                                    str_SQL += IIf(dbl_id_tipo_instalacao > 0, dbl_id_tipo_instalacao, "NULL") & ","
                                    str_SQL += IIf(dbl_id_tipo_classe_tensao > 0, dbl_id_tipo_classe_tensao, "NULL") & ","
                                    str_SQL += IIf(dbl_id_condutor_bitola > 0, dbl_id_condutor_bitola, "NULL") & ","
                                    ' The four impedance values and the old busbar id go through
                                    ' Set_Double_MySql. A null source value, read as 0, is written
                                    ' as that formatted zero, not as NULL.
                                    str_SQL += Falcon_Sup.Clas_Main.Set_Double_MySql(dbl_resistencia_sp) & ","
                                    str_SQL += Falcon_Sup.Clas_Main.Set_Double_MySql(dbl_reatancia_sp) & ","
                                    str_SQL += Falcon_Sup.Clas_Main.Set_Double_MySql(dbl_resistencia_zero) & ","
                                    str_SQL += Falcon_Sup.Clas_Main.Set_Double_MySql(dbl_reatancia_zero) & ","
                                    str_SQL += Falcon_Sup.Clas_Main.Set_Double_MySql(dbl_id_antigo) & ","
                                    ' The old substation id is stored as quoted text, not as a
                                    ' number, and an empty string is stored for a null source
                                    ' value.
                                    str_SQL += "'" & Falcon_Sup.Clas_Main.Set_String_MySql(str_id_antigo_subestacao, False) & "',"
                                    ' Fills padrao with 0, ativo with 1 and dt_cadastro with the
                                    ' server time. No comma follows CURRENT_TIMESTAMP(), so the
                                    ' text appended next must begin with one and supply the three
                                    ' remaining user columns.
                                    str_SQL += "0,1,CURRENT_TIMESTAMP()"
                                    str_SQL += Falcon_Sup.Mod_Head.Set_User_Table_Name(Falcon_Sup.Mod_Head.User_Table_Insert, "") & ");"

                                    ' Runs on the MySQL connection inside the open transaction. If
                                    ' it throws, the loop stops and control goes to the Catch
                                    ' block, which rolls back the rows already inserted in this
                                    ' run.
                                    Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(str_SQL)

                                    'próximo registro
                                    .MoveNext()

                                    ' Advances the progress after each row, so the display reaches
                                    ' the total set before the loop once every row is processed.
                                    Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                End While

                                'comita transação
                                Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("COMMIT")

                                Call Seta_Avisos(txt_avisos, "[OK] Importação do barramento da subestação finaliza.")

                            End If

                            ' Reached for an open recordset whether it had rows or not, so the
                            ' recordset is closed before the Finally block drops the reference.
                            Call .Close()

                            ' Sets again the same True the variable started with, so an open
                            ' recordset always yields True here.
                            bln_resultado = True

                        End If

                    End With

                Else

                    ' A failed query returns False without starting a transaction or writing
                    ' anything to MySQL.
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    bln_resultado = False

                End If

            Else

                ' No query runs on this path. The Finally block still calls Disconnect_Oracle.
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                bln_resultado = False

            End If

            ' The Finally block runs after this Return, so the Oracle connection is released even
            ' on success.
            Return bln_resultado

        Catch ex As Exception

            ' Oracle errors are checked first. If the Oracle connection holds any error, its last
            ' one is shown even when the failing statement ran on MySQL. str_SQL holds the SELECT
            ' or the last INSERT built, whichever came last.
            If Falcon_Sup.Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then

                Seta_Avisos(txt_avisos, "Erro: " & Falcon_Sup.Clas_Oracle.Adodb_Connection_Oracle.Errors.Item(Falcon_Sup.Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & str_SQL)

            ElseIf Falcon_Sup.Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then

                Seta_Avisos(txt_avisos, "Erro: " & Falcon_Sup.Clas_MySQL.Adodb_Connection.Errors.Item(Falcon_Sup.Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & str_SQL)

            Else

                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & str_SQL)

            End If

            'cancela transação
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")

            ' The Catch block always returns False after sending ROLLBACK, even when the exception
            ' came before START TRANSACTION.
            Return False

        Finally

            ' Only the reference is cleared here. Closing the recordset happens in the
            ' open-recordset branch above.
            Rst_Oracle = Nothing

            Call Falcon_Sup.Clas_Oracle.Disconnect_Oracle()

        End Try

    End Function

    ''' <summary>
    ''' Runs thirteen steps against the busbar table: twelve sub-table routines with the same
    ''' warnings box, database and table name, then Atualiza_Sigla_Barramento. As in
    ''' Atualiza_Subestacao, there is no error handling, so an exception stops the remaining steps.
    ''' </summary>
    Public Sub Atualiza_Barramento(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                   ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar,
                                   ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel,
                                   ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel)

        ' The total of 13 counts the twelve sub-table routines plus the Atualiza_Sigla_Barramento
        ' step. Each is followed by one advance.
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 13)

        Atualiza_Sub_Tabela_Tipo_Barramento(txt_avisos,
                                            Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                            Falcon_Dic.Clas_Objetos.CO_Table_Barramento)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Material_Barramento(txt_avisos,
                                                     Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                                     Falcon_Dic.Clas_Objetos.CO_Table_Barramento)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Isolacao_Barramento(txt_avisos,
                                                     Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                                     Falcon_Dic.Clas_Objetos.CO_Table_Barramento)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Distribuidora(txt_avisos,
                                          Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                          Falcon_Dic.Clas_Objetos.CO_Table_Barramento)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Subestacao(txt_avisos,
                                       Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                       Falcon_Dic.Clas_Objetos.CO_Table_Barramento)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Proprietario(txt_avisos,
                                         Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                         Falcon_Dic.Clas_Objetos.CO_Table_Barramento)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Regiao(txt_avisos,
                                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                   Falcon_Dic.Clas_Objetos.CO_Table_Barramento)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Situacao_Barramento(txt_avisos,
                                                Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                                Falcon_Dic.Clas_Objetos.CO_Table_Barramento)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Tensao(txt_avisos,
                                        Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                        Falcon_Dic.Clas_Objetos.CO_Table_Barramento)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Instalacao(txt_avisos,
                                            Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                            Falcon_Dic.Clas_Objetos.CO_Table_Barramento)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Condutor_Bitola(txt_avisos,
                                            Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                            Falcon_Dic.Clas_Objetos.CO_Table_Barramento)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Classe_Tensao(txt_avisos,
                                               Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                               Falcon_Dic.Clas_Objetos.CO_Table_Barramento)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' The only step here that gets just the warnings box, without a database or table name. It
        ' runs last, after all twelve sub-table routines.
        Call Atualiza_Sigla_Barramento(txt_avisos)

        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

    End Sub

End Module
