' Copies two kinds of records from the Oracle E2 schema into the Falcon MySQL database.
' Importa_Ponto_Notavel_Estais reads ESTAIS rows that have a structure, resolves each row's
' notable point, structure and TIPO against tables already loaded in Falcon, and inserts one row
' per record. Atualiza_Medidor_UC reads MEDIDORES rows, maps old unit and meter keys to Falcon
' ids, links units to meters, and then copies the meter sigla and descricao onto the units. Both
' functions open Oracle first and wrap their MySQL writes in one transaction, which is committed
' after the loop or rolled back in the Catch. Both report progress through Seta_Avisos and the
' status-bar controls, and their Finally blocks disconnect Oracle.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Dic

Partial Public Module ModImportacao

#Region "Script para Importar Ponto Notável dos Estais "

    ''' <summary>
    ''' Returns False only when the Oracle connection or query fails or an exception is caught; an
    ''' empty source table still returns True and writes nothing. Each source row costs eleven
    ''' Get_Value_Field_Table calls plus one INSERT.
    ''' </summary>
    Public Function Importa_Ponto_Notavel_Estais(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        Dim ln_Retorno As Boolean = True

        Dim ld_PONTOS_NOTAVEIS_ESTAIS_ID As Double = 0.0
        Dim ld_PONTOS_NOTAVEIS_ESTAIS_ID_ANTIGO As Double = 0.0
        Dim ls_PONTOS_NOTAVEIS_ESTAIS_SIMBOLO As String = String.Empty
        Dim ld_PONTOS_NOTAVEIS_ESTAIS_ID_ESTRUTURA As Integer = 0

        Dim ld_PONTOS_NOTAVEIS_ESTAIS_ANGULO As Double = 0.0
        ' Nothing for a Date is Date.MinValue, which the check before the INSERT uses to mean "no
        ' installation date".
        Dim ldt_PONTOS_NOTAVEIS_ESTAIS_DATA_INSTALACAO As Date = Nothing
        Dim ls_PONTOS_NOTAVEIS_ESTAIS_ARQ_SIMBOLO As String = String.Empty

        Dim ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTO_NOTAVEL As Double = 0.0
        Dim ls_PONTOS_NOTAVEIS_ESTAIS_PONTO_NOTAVEL_SG As String = String.Empty
        Dim ls_PONTOS_NOTAVEIS_ESTAIS_PONTO_NOTAVEL_DS As String = String.Empty

        Dim ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS As Double = 0.0
        Dim ls_PONTOS_NOTAVEIS_ESTAIS_PONTOS_NOTAVEIS_ESTRUTURAS_SG As String = String.Empty
        Dim ls_PONTOS_NOTAVEIS_ESTAIS_PONTOS_NOTAVEIS_ESTRUTURAS_DS As String = String.Empty

        Dim ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS As Double = 0.0
        Dim ls_PONTOS_NOTAVEIS_ESTAIS_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS_SG As String = String.Empty
        Dim ls_PONTOS_NOTAVEIS_ESTAIS_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS_DS As String = String.Empty

        Dim ld_pn_estais_x As Double = 0.0
        Dim ld_pn_estais_y As Double = 0.0
        Dim ld_dimensao_simbolo_x As Double = 0.0
        Dim ld_dimensao_simbolo_y As Double = 0.0

        ' Holds first the SELECT and then each INSERT in turn, so it always carries the text of
        ' the statement most recently built, which the Catch prints.
        Dim ls_msg_erro As String = String.Empty

        Dim rs As New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Importando ponto_notavel_estais")
            ' COORDENADAX and COORDENADAY are taken from the first vertex of the SIMBOLO geometry,
            ' so each IDESTAI gives one row, with NULL coordinates when it has no symbol geometry.
            ls_msg_erro = "SELECT  " & _
" P.IDESTAI, " & _
"P.IDPONTOSC, " & _
"P.IDESTRUTURA, " & _
"P.TIPO, " & _
"P.ANGULO, " & _
"TO_CHAR(P.DATA_INSTALACAO,'YYYY-MM-DD HH24:MI:SS') DATA_INSTALACAO, " & _
"(SELECT T.X FROM TABLE(SDO_UTIL.GETVERTICES(P.SIMBOLO)) T WHERE T.ID = 1) COORDENADAX, " & _
"(SELECT T.Y FROM TABLE(SDO_UTIL.GETVERTICES(P.SIMBOLO)) T WHERE T.ID = 1) COORDENADAY, P.ARQ_SIMBOLO " & _
"FROM E2.ESTAIS P " & _
"WHERE P.IDESTRUTURA IS NOT NULL"

            ' Connection settings come from shared Clas_Oracle fields; Finally calls
            ' Disconnect_Oracle whatever happens, including when this connect fails.
            If Connect_Oracle(Clas_Oracle.Oracle_Driver,
                              Clas_Oracle.Oracle_Tnsnames,
                              Clas_Oracle.Oracle_User_Name,
                              Clas_Oracle.Oracle_Password) Then

                If Query_Consult_Oracle(ls_msg_erro, rs, False, True) Then

                    With rs
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                ' Called with the row count before the loop and with 1 after each
                                ' row.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' The transaction covers only the MySQL INSERTs; if any statement
                                ' throws, the Catch sends ROLLBACK for what was inserted since
                                ' here.
                                Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

                                Do While Not .EOF

                                    ' IIf evaluates both arguments, so the field value is read
                                    ' even when it is DBNull; the test only picks the result. A
                                    ' null IDESTAI becomes 0 and is written as NULL in the id
                                    ' column.
                                    ld_PONTOS_NOTAVEIS_ESTAIS_ID = IIf(IsDBNull(.Fields("IDESTAI").Value), 0, .Fields("IDESTAI").Value)
                                    ld_PONTOS_NOTAVEIS_ESTAIS_ID_ANTIGO = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)
                                    ' The IDESTRUTURA value is kept as text and used below as the
                                    ' sigla looked up in Pn_Estruturas.
                                    ls_PONTOS_NOTAVEIS_ESTAIS_SIMBOLO = IIf(IsDBNull(.Fields("IDESTRUTURA").Value), "ESTAI", .Fields("IDESTRUTURA").Value)
                                    ' TIPO is the key checked against Pn_Estrutura_Estais below.
                                    ld_PONTOS_NOTAVEIS_ESTAIS_ID_ESTRUTURA = IIf(IsDBNull(.Fields("TIPO").Value), 0, .Fields("TIPO").Value)
                                    ld_PONTOS_NOTAVEIS_ESTAIS_ANGULO = IIf(IsDBNull(.Fields("ANGULO").Value), 0, .Fields("ANGULO").Value)
                                    ' DATA_INSTALACAO arrives as text in the 'YYYY-MM-DD
                                    ' HH24:MI:SS' form set by TO_CHAR and is converted to Date on
                                    ' assignment; a null leaves Date.MinValue.
                                    ldt_PONTOS_NOTAVEIS_ESTAIS_DATA_INSTALACAO = IIf(IsDBNull(.Fields("DATA_INSTALACAO").Value), Nothing, .Fields("DATA_INSTALACAO").Value)
                                    ls_PONTOS_NOTAVEIS_ESTAIS_ARQ_SIMBOLO = IIf(IsDBNull(.Fields("ARQ_SIMBOLO").Value), "", .Fields("ARQ_SIMBOLO").Value)

                                    ' These first-vertex coordinates are written to d_nox and
                                    ' d_noy, while r_nox and r_noy come from the Falcon notable
                                    ' point.
                                    ld_dimensao_simbolo_x = IIf(IsDBNull(.Fields("COORDENADAX").Value), 0, .Fields("COORDENADAX").Value)
                                    ld_dimensao_simbolo_y = IIf(IsDBNull(.Fields("COORDENADAY").Value), 0, .Fields("COORDENADAY").Value)

                                    ' Maps the Oracle IDPONTOSC to the Falcon notable point
                                    ' through its id_antigo column. When no row matches, 0 is
                                    ' returned, the four lookups that follow search for id = 0,
                                    ' and the INSERT writes NULL for id_ponto_notavel.
                                    ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTO_NOTAVEL = Get_Value_Field_Table("`id`", Clas_Objetos.CO_Table_Ponto_Notavel,
                                                                                                       "`id_antigo`= " & CStr(ld_PONTOS_NOTAVEIS_ESTAIS_ID_ANTIGO),
                                                                                                       0, Clas_Main.Integracao.BD_Falcon, False, False)

                                    ' Sigla, descricao and the r_nox/r_noy coordinates are each
                                    ' fetched by a separate query on the same resolved id, so they
                                    ' describe the row stored in id_ponto_notavel.
                                    ls_PONTOS_NOTAVEIS_ESTAIS_PONTO_NOTAVEL_SG = Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Ponto_Notavel,
                                                                                                       "`id` = " & CStr(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTO_NOTAVEL),
                                                                                                       "", Clas_Main.Integracao.BD_Falcon, False, False)

                                    ls_PONTOS_NOTAVEIS_ESTAIS_PONTO_NOTAVEL_DS = Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Ponto_Notavel,
                                                                                                       "`id` = " & CStr(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTO_NOTAVEL),
                                                                                                       "", Clas_Main.Integracao.BD_Falcon, False, False)
                                    ld_pn_estais_x = Get_Value_Field_Table("`r_nox`", Clas_Objetos.CO_Table_Ponto_Notavel,
                                                                            "`id` = " & CStr(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTO_NOTAVEL),
                                                                            "", Clas_Main.Integracao.BD_Falcon, False, False)
                                    ld_pn_estais_y = Get_Value_Field_Table("`r_noy`", Clas_Objetos.CO_Table_Ponto_Notavel,
                                                                            "`id` = " & CStr(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTO_NOTAVEL),
                                                                           "", Clas_Main.Integracao.BD_Falcon, False, False)

                                    ' The structure sigla is escaped with Set_String_MySql before
                                    ' being quoted into the WHERE clause, since it comes straight
                                    ' from Oracle data.
                                    ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS = Get_Value_Field_Table("`id`", Clas_Objetos.CO_Table_Pn_Estruturas,
                                                                                                                   "`sigla` = '" & Set_String_MySql(ls_PONTOS_NOTAVEIS_ESTAIS_SIMBOLO, True) & "'",
                                                                                                       0, Clas_Main.Integracao.BD_Falcon, False, False)

                                    ls_PONTOS_NOTAVEIS_ESTAIS_PONTOS_NOTAVEIS_ESTRUTURAS_SG = Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Pn_Estruturas,
                                                                                                                     "`id` = " & CStr(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS),
                                                                                                       "", Clas_Main.Integracao.BD_Falcon, False, False)

                                    ls_PONTOS_NOTAVEIS_ESTAIS_PONTOS_NOTAVEIS_ESTRUTURAS_DS = Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Pn_Estruturas,
                                                                                                                     "`id` = " & CStr(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS),
                                                                                                       "", Clas_Main.Integracao.BD_Falcon, False, False)

                                    ' Selecting id where id equals TIPO acts as an existence
                                    ' check. TIPO 3 gives 3 when Pn_Estrutura_Estais has row 3 and
                                    ' 0 when it does not; 0 later becomes NULL in the INSERT.
                                    ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS = Get_Value_Field_Table("`id`", Clas_Objetos.CO_Table_Pn_Estrutura_Estais,
                                                                                                                           "`id` = " & CStr(ld_PONTOS_NOTAVEIS_ESTAIS_ID_ESTRUTURA),
                                                                                                       0, Clas_Main.Integracao.BD_Falcon, False, False)

                                    ls_PONTOS_NOTAVEIS_ESTAIS_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS_SG = Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Pn_Estrutura_Estais,
                                                                                                                             "`id` = " & CStr(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS),
                                                                                                       "", Clas_Main.Integracao.BD_Falcon, False, False)
                                    ls_PONTOS_NOTAVEIS_ESTAIS_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS_DS = Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Pn_Estrutura_Estais,
                                                                                                                             "`id` = " & CStr(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS),
                                                                                                       "", Clas_Main.Integracao.BD_Falcon, False, False)

                                    ' Values follow the column list in order. There are nine
                                    ' id/sigla/descricao values for the three lookups, then the
                                    ' five numbers and the symbol file, then padrao 0, ativo 1 and
                                    ' dt_cadastro as the current time. Each lookup id goes in only
                                    ' when greater than zero, otherwise as the literal NULL, and
                                    ' the ESTAIS id is placed first by the same rule.
                                    ' dt_instalacao and the user part are appended below, so the
                                    ' closing parenthesis is added only after them.
                                    ls_msg_erro = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel_Estais & vbNewLine _
                                     & "(`id`,`id_ponto_notavel`, `sg_ponto_notavel`, `ds_ponto_notavel`" & vbNewLine _
                                    & ", `id_pn_estruturas`, `sg_pn_estruturas`, `ds_pn_estruturas`" & vbNewLine _
                                    & ", `id_pn_estrutura_estais`, `sg_pn_estrutura_estais`, `ds_pn_estrutura_estais`" & vbNewLine _
                                    & ", `r_nox`, `r_noy`, " _
                                    & " `d_nox`, `d_noy`, `d_angulo`" & vbNewLine _
                                    & ", `arquivo_simbologia`, `padrao`,`ativo`,`dt_cadastro`, `dt_instalacao`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES(" & vbNewLine _
                                        & IIf(ld_PONTOS_NOTAVEIS_ESTAIS_ID > 0, ld_PONTOS_NOTAVEIS_ESTAIS_ID, "NULL") & "," _
                                        & IIf(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTO_NOTAVEL > 0, ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTO_NOTAVEL, "NULL") & "," _
                                        & Set_String_MySql_Id(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTO_NOTAVEL, ls_PONTOS_NOTAVEIS_ESTAIS_PONTO_NOTAVEL_SG, True) & "," _
                                        & Set_String_MySql_Id(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTO_NOTAVEL, ls_PONTOS_NOTAVEIS_ESTAIS_PONTO_NOTAVEL_DS, True) & vbNewLine _
                                        & "," _
                                        & IIf(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS > 0, ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS, "NULL") & "," _
                                        & Set_String_MySql_Id(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS, ls_PONTOS_NOTAVEIS_ESTAIS_PONTOS_NOTAVEIS_ESTRUTURAS_SG, True) & "," _
                                        & Set_String_MySql_Id(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS, ls_PONTOS_NOTAVEIS_ESTAIS_PONTOS_NOTAVEIS_ESTRUTURAS_DS, True) & vbNewLine _
                                        & "," _
                                        & IIf(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS > 0, ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS, "NULL") & "," _
                                        & Set_String_MySql_Id(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS, ls_PONTOS_NOTAVEIS_ESTAIS_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS_SG, True) & "," _
                                        & Set_String_MySql_Id(ld_PONTOS_NOTAVEIS_ESTAIS_ID_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS, ls_PONTOS_NOTAVEIS_ESTAIS_PONTOS_NOTAVEIS_ESTRUTURAS_ESTAIS_DS, True) & vbNewLine _
                                        & "," _
                                        & Set_Double_MySql(ld_pn_estais_x) & "," _
                                         & Set_Double_MySql(ld_pn_estais_y) & "," _
                                        & Set_Double_MySql(ld_dimensao_simbolo_x) & "," _
                                        & Set_Double_MySql(ld_dimensao_simbolo_y) & "," _
                                        & Set_Double_MySql(ld_PONTOS_NOTAVEIS_ESTAIS_ANGULO) & ",'" _
                                        & Set_String_MySql(ls_PONTOS_NOTAVEIS_ESTAIS_ARQ_SIMBOLO, True) & "'" & vbNewLine _
                                        & ", 0, 1, CURRENT_TIMESTAMP()" & vbNewLine

                                    ' A missing installation date is stored as the time of
                                    ' insertion rather than NULL.
                                    If ldt_PONTOS_NOTAVEIS_ESTAIS_DATA_INSTALACAO <> Date.MinValue Then
                                        ls_msg_erro = ls_msg_erro & ", '" & Set_Date_MySql(ldt_PONTOS_NOTAVEIS_ESTAIS_DATA_INSTALACAO, True) & "'"
                                    Else
                                        ls_msg_erro = ls_msg_erro & ",CURRENT_TIMESTAMP()"
                                    End If

                                    ' Set_User_Table_Name supplies the part that lines up with
                                    ' id_usuario, ds_usuario and data_hora_usuario, after which
                                    ' the statement is closed.
                                    ls_msg_erro = ls_msg_erro & vbNewLine & Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    ' If this throws, ls_msg_erro still holds this INSERT, so the
                                    ' Catch shows the exact statement that failed.
                                    Clas_MySQL.Adodb_Connection.Execute(ls_msg_erro)

                                    ' MoveNext comes before the progress tick, so the bar counts
                                    ' rows already written.
                                    .MoveNext()

                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                                ' Reached only when every row was inserted without an exception.
                                Clas_MySQL.Adodb_Connection.Execute("COMMIT")

                                Seta_Avisos(txt_avisos, "[OK] Importação ponto_notavel_estais finaliza.")

                            End If

                            ' Runs for any open recordset, whether or not it had rows.
                            .Close()

                        End If
                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    ln_Retorno = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                ln_Retorno = False
            End If

            Return ln_Retorno

        Catch ex As Exception
            ' Provider errors are checked Oracle first, then MySQL, showing the last entry of that
            ' connection's Errors collection; a plain .NET exception falls through to ex.Message.
            If Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & _
                Clas_Oracle.Adodb_Connection_Oracle.Errors(Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & ls_msg_erro)

            ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then

                Seta_Avisos(txt_avisos, "Erro: " & _
                    Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & ls_msg_erro)

            Else

                Seta_Avisos(txt_avisos, "Erro: " & _
                            ex.Message & vbNewLine & "SQL: " & ls_msg_erro)

            End If

            ' ROLLBACK is sent on every exception, including one raised before START TRANSACTION
            ' was issued.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")

            Return False

        Finally
            ' Finally runs after both Return statements, so Oracle is disconnected on success,
            ' failure and exception alike.
            rs = Nothing
            Disconnect_Oracle()
        End Try

    End Function

#End Region

    ''' <summary>
    ''' Returns False only when the connection or query fails or an exception is caught. Rows whose
    ''' unit or meter cannot be resolved are skipped without a message.
    ''' </summary>
    Public Function Atualiza_Medidor_UC(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean

        Dim ln_Retorno As Boolean = True

        Dim id_uc As Double = 0.0
        Dim id_uc_antigo As Double = 0.0
        Dim txt_marca_medidor As String = String.Empty
        Dim id_medidor As Double = 0.0
        Dim id_medidor_antigo As Double = 0.0

        Dim ls_msg_erro As String = String.Empty

        Dim rs As New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Atualizado o equipamento medidor na unidade consumiodora")

            ' Because only positive IDUC and IDMEDIDOR are read, the null defaults for those two
            ' fields below are not reached; only a null IDMARCA falls back to an empty string.
            ls_msg_erro = "SELECT IDMEDIDOR, IDMARCA, IDUC FROM E2.MEDIDORES WHERE IDUC > 0 AND IDMEDIDOR>0 "

            If Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) Then

                If Query_Consult_Oracle(ls_msg_erro, rs, False, True) Then

                    With rs

                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            If .RecordCount > 0 Then

                                ' Called with the row count before the loop and with 1 after each
                                ' row.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' Groups the per-row UPDATEs and the join UPDATE after the loop
                                ' into one transaction.
                                Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

                                Do While Not .EOF

                                    id_medidor_antigo = IIf(IsDBNull(.Fields("IDMEDIDOR").Value), 0, .Fields("IDMEDIDOR").Value)
                                    id_uc_antigo = IIf(IsDBNull(.Fields("IDUC").Value), 0, .Fields("IDUC").Value)
                                    txt_marca_medidor = IIf(IsDBNull(.Fields("IDMARCA").Value), "", .Fields("IDMARCA").Value)

                                    ' The consumer unit is resolved through its id_antigo; an
                                    ' unmatched unit returns 0 and the row is skipped by the check
                                    ' below.
                                    id_uc = Get_Value_Field_Table("id", "`vw_un_consumidor", "id_antigo = " & CStr(id_uc_antigo), 0, Clas_Main.Integracao.BD_Falcon, False, False)
                                    ' The meter's id_antigo is the old meter id followed directly
                                    ' by the brand, with no separator. IDMEDIDOR 4512 with IDMARCA
                                    ' "3" gives '45123', and a null brand leaves just '4512'. The
                                    ' combined text is escaped before quoting.
                                    id_medidor = Get_Value_Field_Table("id", "`eq_medidor",
                                                                       "id_antigo = '" & Clas_Main.Set_String_MySql(CStr(id_medidor_antigo) & txt_marca_medidor, False) & "'",
                                                                       0, Clas_Main.Integracao.BD_Falcon, False, False)

                                    ' A later source row for the same unit overwrites an earlier
                                    ' row's id_eq_medidor, so the last matching meter read wins.
                                    If id_uc > 0 And id_medidor > 0 Then

                                        ls_msg_erro = "UPDATE `un_consumidor_dlo` " & _
                                                      "SET `id_eq_medidor` = " & CStr(id_medidor) & _
                                                      " WHERE `id` = " & CStr(id_uc)
                                        Clas_MySQL.Adodb_Connection.Execute(ls_msg_erro)

                                    End If

                                    .MoveNext()

                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                                ' Runs once after the loop as a join with no filter tied to this
                                ' run. It refreshes sg_eq_medidor and ds_eq_medidor for every unit
                                ' whose id_eq_medidor matches a meter, not only the units set
                                ' above.
                                ls_msg_erro = "UPDATE `un_consumidor_dlo` `a`" & _
                                    ", `eq_medidor` `b`" & _
                                    " SET `a`.`sg_eq_medidor` = `b`.`sigla`" & _
                                    ", `a`.`ds_eq_medidor` = `b`.`descricao`" & _
                                    " WHERE `a`.`id_eq_medidor` = `b`.`id`"

                                Clas_MySQL.Adodb_Connection.Execute(ls_msg_erro)

                                ' The per-row links and the join update become visible together.
                                Clas_MySQL.Adodb_Connection.Execute("COMMIT")

                                Seta_Avisos(txt_avisos, "Atualização do equipamento do medidor na unidade consumnidora finalizada.")

                                ln_Retorno = True

                            End If
                            .Close()
                        End If

                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    ln_Retorno = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                ln_Retorno = False
            End If

            Return ln_Retorno

        Catch ex As Exception

            If Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & _
                Clas_Oracle.Adodb_Connection_Oracle.Errors(Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & ls_msg_erro)

            ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then

                Seta_Avisos(txt_avisos, "Erro: " & _
                    Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & ls_msg_erro)

            Else

                Seta_Avisos(txt_avisos, "Erro: " & _
                            ex.Message & vbNewLine & "SQL: " & ls_msg_erro)

            End If

            ' Undoes the links and the join update sent since START TRANSACTION.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")

            Return False

        Finally
            rs = Nothing
            ' Reached after both Return statements, so Oracle is disconnected on every path.
            Disconnect_Oracle()
        End Try

    End Function

    ''' <summary>
    ''' Puts the newest message on top: with text "A" and message "B" the box holds "B", a new line,
    ''' then "A". When the box is blank or only whitespace, no leading line break is added. Refresh
    ''' repaints the box at once, so each message shows while the import that follows keeps the
    ''' thread busy.
    ''' </summary>
    Private Sub Seta_Avisos(ByRef txt_avisos As TextBox, ByVal pMensagem As String)
        With txt_avisos
            .Text = pMensagem & IIf(.Text.Trim <> "", System.Environment.NewLine & .Text, "")
            .Refresh()
        End With
    End Sub

End Module
