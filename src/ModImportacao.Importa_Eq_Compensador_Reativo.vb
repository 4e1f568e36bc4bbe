' Copies capacitor equipment rows from an Oracle table into a MySQL database as reactive
' compensator records, reporting progress and messages to the caller's form controls. One query
' reads every source row. For each row, the code converts the fields, looks up mapped ids, and
' then writes four related MySQL rows: a main row and the _del, _dlo and _pat companions. The
' companions reuse the id read back after the main insert, so that insert must run first. All
' MySQL writes sit in one transaction that is committed after the last row and rolled back on any
' exception.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Cad.ModConversao
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head

Partial Public Module ModImportacao

#Region "Falcon_Cad - Importação Falcon_FIG.MDB"

    ''' <summary>
    ''' Returns True when the import finished or when the source query gave no open or non-empty
    ''' recordset; it returns False when the Oracle connect or query fails, or when any exception is
    ''' caught. The four ByRef controls are only passed on to Seta_Avisos and Progress_Bars to show
    ''' messages and progress.
    ''' </summary>
    Function Importa_Eq_Compensador_Reativo(ByRef txt_avisos As TextBox,
                                            ByRef Barra_Progresso As ToolStripProgressBar,
                                            ByRef Percentural As ToolStripStatusLabel,
                                            ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' Starts as True, so a run that finds no rows to import still reports success.
        Dim lb_Executou As Boolean = True
        ' Each loop pass overwrites the source-row variables from 21 to 32 before it reads them.
        Dim ldb_id_eq_capacitor As Double = 0.0
        Dim ldb_id_capacitor As Double = 0.0
        Dim ldb_id_regiao_capacitor As Double = 0.0
        Dim ls_id_fabricante_capacitor As String = ""
        Dim ls_local_capacitor As String = ""
        Dim ls_serial_capacitor As String = ""
        Dim ls_modelo_capacitor As String = ""
        Dim ldt_data_fabricacao_capacitor As Date = Nothing
        Dim ldt_data_insertacao_capacitor As Date = Nothing
        Dim nodbl_potencia_capacitor As Double = 0.0
        Dim nodbl_id_material_capacitor As Double = 0.0
        Dim ls_ativo As String = ""

        ' Set from Get_Last_Insert_ID after each main insert and written as the id of the three
        ' companion rows for that same source row.
        Dim ldb_id_eq_compensador_reativo As Double = 0.0
        Dim ls_descricao As String = ""
        Dim ldb_id_un_compensador_reativo As Double = 0.0
        Dim ldb_id_situacao_eq_compensador_reativo As Double = 0.0
        Dim ldb_id_posicao_eq_compensador_reativo As Double = 0.0
        Dim li_abertura_carga As Integer = 0
        Dim ldb_tempo_religamento As Double = 0.0
        Dim ldb_id_tipo_capacidade_elo_fusivel As Double = 0.0
        Dim ldb_tipo_potencia_reativa As Double = 0.0
        Dim ldb_id_tipo_fase_conexao As Double = 0.0
        Dim li_qt_fases As Integer = 0
        Dim ldb_id_classe_tensao_nominal As Double = 0.0
        ' Taken once from the module-level conjunto elétrico id, so every imported row gets the
        ' same value.
        Dim ldb_id_conjunto_eletrico As Double = idbl_id_conjunto_eletrico
        Dim ldb_id_distribuidora As Double = 0.0
        Dim ldb_id_proprietario As Double = 0.0
        Dim ldb_id_subestacao As Double = 0.0
        Dim ldb_id_regiao As Double = 0.0
        Dim idbl_id_fabricante As Double = 0.0
        Dim idt_data_fabricacao As Date = Nothing
        Dim idt_data_compra As Date = Nothing
        Dim idt_data_instalacao As Date = Nothing
        Dim idt_data_movimentacao As Date = Nothing
        Dim idt_data_inspencao As Date = Nothing
        Dim idt_data_manutencao As Date = Nothing
        Dim li_codbnc As Integer = 0
        Dim ldb_id_material_almox As Double = 0.0

        ' The fixed type ids from here to 66 are all positive, so each insert writes them as
        ' numbers and never as NULL.
        Dim ldb_id_tipo_controle As Double = 1
        Dim ldb_id_tipo_instalacao As Double = 1
        Dim ldb_id_tipo_compensador_reativo As Double = 1
        Dim ldb_id_tipo_eq_compensador_reativo As Double = 1
        ' Overwritten with 1 inside the loop before every insert that uses it.
        Dim ldb_id_tipo_classe_tensao As Double = 3
        Dim ldb_id_tipo_tensao As Double = 1

        Dim ls_sql As String = ""
        Dim Rst_Oracle As New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Importando equipamento compensador reativo")
            '' SELECT [IDEQCAPACITOR], --> EQ_capacitor
            ''        [IDICAPACITORA], --> EQ_capacitor
            ''        [IDREGIAO], --> EQ_capacitor
            ''        [IDFABRICANTE], --> EQ_capacitor
            ''        [LOCALEQUIPTO], --> EQ_capacitor
            ''        [SERIAL], --> EQ_capacitor
            ''        [MODELO], --> EQ_capacitor
            ''        [DATA_FABRICACAO], --> EQ_capacitor
            ''        [DATA_INSTALACAO], --> EQ_capacitor
            ''        [POTENCIA], --> EQ_capacitor
            ''        [IDMATERIAL], --> EQ_capacitor
            ''        [ATIVO] --> EQ_capacitor
            '' FROM [EQ_capacitor] --> EQ_capacitor
            '' ORDER BY [IDEQCAPACITOR] ASC; --> EQ_capacitor
            ls_sql = "SELECT DISTINCT"
            ' DISTINCT together with ORDER BY IDEQCAPACITOR makes the inserts happen in ascending
            ' source id order.
            ls_sql &= "  S.IDEQCAPACITOR"
            ls_sql &= ", S.IDICAPACITORA"
            ls_sql &= ", S.IDREGIAO"
            ls_sql &= ", S.IDFABRICANTE"
            ls_sql &= ", S.LOCALEQUIPTO"
            ls_sql &= ", S.SERIAL"
            ls_sql &= ", S.MODELO"
            ' Both dates arrive as text in the fixed form YYYY-MM-DD HH24:MI:SS, and VB turns them
            ' back into Date values when they are assigned to the Date variables.
            ls_sql &= ", TO_CHAR(S.DATA_FABRICACAO,'YYYY-MM-DD HH24:MI:SS') DATA_FABRICACAO"
            ls_sql &= ", TO_CHAR(S.DATA_INSTALACAO,'YYYY-MM-DD HH24:MI:SS') DATA_INSTALACAO"
            ls_sql &= ", S.POTENCIA"
            ls_sql &= ", S.IDMATERIAL"
            ls_sql &= ", S.ATIVO"
            ' Reads from the E2 schema on the Oracle side, while the inserts go to the MySQL
            ' database named by Clas_Main.Integracao.BD_Falcon.
            ls_sql &= " FROM E2.EQ_CAPACITOR S"
            ls_sql &= " ORDER BY S.IDEQCAPACITOR ASC"
            ' Any failure here or in the query skips the whole import and returns False, and no
            ' MySQL transaction has been opened at that point.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                If Query_Consult_Oracle(ls_sql, Rst_Oracle, False, True) Then
                    With Rst_Oracle
                        ' When the recordset is not open, or when it holds no rows, the function
                        ' returns lb_Executou as True without any insert or transaction.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                ' Progress_Bars is called once here with 0 and the total record
                                ' count, and then once with 1 and 0 after each processed row.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                '' Transação inicio
                                Adodb_Connection.Execute("START TRANSACTION")

                                ' Each pass builds and runs four INSERT statements on
                                ' Adodb_Connection, and all of them belong to the single
                                ' transaction opened just above.
                                While Not .EOF

                                    ' IIf evaluates both branches, so each field is read twice. A
                                    ' null numeric field becomes 0 and a null text field becomes
                                    ' an empty string.
                                    ldb_id_eq_capacitor = IIf(IsDBNull(.Fields.Item("IDEQCAPACITOR").Value) = True, 0, .Fields.Item("IDEQCAPACITOR").Value)
                                    ldb_id_capacitor = IIf(IsDBNull(.Fields.Item("IDICAPACITORA").Value) = True, 0, .Fields.Item("IDICAPACITORA").Value)
                                    ldb_id_regiao_capacitor = IIf(IsDBNull(.Fields.Item("IDREGIAO").Value) = True, 0, .Fields.Item("IDREGIAO").Value)
                                    ls_id_fabricante_capacitor = IIf(IsDBNull(.Fields.Item("IDFABRICANTE").Value) = True, "", .Fields.Item("IDFABRICANTE").Value)
                                    ls_local_capacitor = IIf(IsDBNull(.Fields.Item("LOCALEQUIPTO").Value) = True, "", .Fields.Item("LOCALEQUIPTO").Value)
                                    ls_serial_capacitor = IIf(IsDBNull(.Fields.Item("SERIAL").Value) = True, "", .Fields.Item("SERIAL").Value)
                                    ls_modelo_capacitor = IIf(IsDBNull(.Fields.Item("MODELO").Value) = True, "", .Fields.Item("MODELO").Value)
                                    ' A null date becomes Nothing, which is the default Date
                                    ' value. The later `<> Nothing` checks turn that default into
                                    ' SQL NULL.
                                    ldt_data_fabricacao_capacitor = IIf(IsDBNull(.Fields.Item("DATA_FABRICACAO").Value) = True, Nothing, .Fields.Item("DATA_FABRICACAO").Value)
                                    ldt_data_insertacao_capacitor = IIf(IsDBNull(.Fields.Item("DATA_INSTALACAO").Value) = True, Nothing, .Fields.Item("DATA_INSTALACAO").Value)
                                    nodbl_potencia_capacitor = IIf(IsDBNull(.Fields.Item("POTENCIA").Value) = True, 0, .Fields.Item("POTENCIA").Value)
                                    nodbl_id_material_capacitor = IIf(IsDBNull(.Fields.Item("IDMATERIAL").Value) = True, 0, .Fields.Item("IDMATERIAL").Value)
                                    ' A null ATIVO counts as "S", so the imported row is active.
                                    ' Any other value except "S", for example "N", makes ativo 0.
                                    ls_ativo = IIf(IsDBNull(.Fields.Item("ATIVO").Value) = True, "S", .Fields.Item("ATIVO").Value)

                                    ' The source material id is replaced by its converted value
                                    ' here. A result of 0 or less is written as NULL in
                                    ' id_material_almox of the _dlo row.
                                    nodbl_id_material_capacitor = Get_Conversao_Material_Almox(nodbl_id_material_capacitor)
                                    ldb_id_tipo_classe_tensao = 1
                                    ' The manufacturer is resolved from its source code string.
                                    ' Only a positive result reaches the _dlo row; otherwise NULL
                                    ' is written.
                                    idbl_id_fabricante = Get_Fabricante(ls_id_fabricante_capacitor)
                                    ' Situation and position are both derived from the same
                                    ' LOCALEQUIPTO text, each through its own conversion table
                                    ' name.
                                    ldb_id_situacao_eq_compensador_reativo = Get_Sub_Tabelas_Conversao("situacao_eq_compensador_reativo", ls_local_capacitor, 1)
                                    ldb_id_posicao_eq_compensador_reativo = Get_Sub_Tabelas_Conversao("posicao_eq_compensador_reativo", ls_local_capacitor, 1)
                                    ' Maps the POTENCIA value to a reactive power type id. That id
                                    ' goes into the _del row, or NULL when the result is not
                                    ' positive.
                                    ldb_tipo_potencia_reativa = Get_Tipo_Potencia_Reativa_Pelo_Valor(nodbl_potencia_capacitor)

                                    '' ----------------------------------------------------------
                                    '' Tabela a ser incluida no MYSQL
                                    '' ----------------------------------------------------------
                                    '' INSERT INTO
                                    '' [eq_compensador_reativo] (
                                    '' `descricao`,
                                    '' `id_un_compensador_reativo`,
                                    '' `id_tipo_compensador_reativo`,
                                    '' `id_tipo_eq_compensador_reativo`,
                                    '' `id_situacao_eq_compensador_reativo`,
                                    '' `id_posicao_eq_compensador_reativo`,
                                    '' `id_tipo_controle`,
                                    '' `id_tipo_instalacao`,
                                    '' `abertura_carga`,
                                    '' `tempo_religamento`,
                                    '' `id_antigo`,
                                    '' `id_antigo_un_compensador_reativo`,
                                    '' `padrao`,
                                    '' `ativo`,
                                    '' `dt_cadastro`,
                                    '' `id_usuario`,
                                    '' `ds_usuario`,
                                    '' `data_hora_usuario`
                                    '' )
                                    ls_sql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo & " (`descricao`, `id_un_compensador_reativo`, `id_tipo_compensador_reativo`, `id_tipo_eq_compensador_reativo`, `id_situacao_eq_compensador_reativo`, `id_posicao_eq_compensador_reativo`, `id_tipo_controle`, `id_tipo_instalacao`, `abertura_carga`, `tempo_religamento`, `id_antigo`, `id_antigo_un_compensador_reativo`, `padrao`,`ativo`,`dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES("
                                    ' descricao is always quoted after passing through
                                    ' Set_String_MySql, so an empty value is stored as an empty
                                    ' string, not as NULL.
                                    ls_sql &= "'" & Clas_Main.Set_String_MySql(ls_descricao, False) & "',"
                                    ' Foreign-key ids follow the rule that only values above zero
                                    ' are written. For example, 0 gives NULL and 2 gives 2.
                                    ls_sql &= IIf(ldb_id_un_compensador_reativo > 0, ldb_id_un_compensador_reativo, "NULL") & ","
                                    ls_sql &= IIf(ldb_id_tipo_compensador_reativo > 0, ldb_id_tipo_compensador_reativo, "NULL") & ","
                                    ls_sql &= IIf(ldb_id_tipo_eq_compensador_reativo > 0, ldb_id_tipo_eq_compensador_reativo, "NULL") & ","
                                    ls_sql &= IIf(ldb_id_situacao_eq_compensador_reativo > 0, ldb_id_situacao_eq_compensador_reativo, "NULL") & ","
                                    ls_sql &= IIf(ldb_id_posicao_eq_compensador_reativo > 0, ldb_id_posicao_eq_compensador_reativo, "NULL") & ","
                                    ls_sql &= IIf(ldb_id_tipo_controle > 0, ldb_id_tipo_controle, "NULL") & ","
                                    ls_sql &= IIf(ldb_id_tipo_instalacao > 0, ldb_id_tipo_instalacao, "NULL") & ","
                                    ' abertura_carga and tempo_religamento skip the NULL mapping,
                                    ' so a value of 0 is written as a literal 0.
                                    ls_sql &= li_abertura_carga & ","
                                    ls_sql &= ldb_tempo_religamento & ","
                                    ' id_antigo keeps the source IDEQCAPACITOR, or 0 when that
                                    ' field was null.
                                    ls_sql &= ldb_id_eq_capacitor & ","
                                    ' id_antigo_un_compensador_reativo is built as
                                    ' capacitor-region text. For example, IDICAPACITORA 15 with
                                    ' IDREGIAO 3 gives '15-3', and a null region gives '15-0'. A
                                    ' capacitor id of 0 or less gives NULL.
                                    If ldb_id_capacitor > 0 Then
                                        ls_sql &= "'" & Clas_Main.Set_String_MySql(ldb_id_capacitor & "-" & ldb_id_regiao_capacitor, False) & "',"
                                    Else
                                        ls_sql &= "NULL,"
                                    End If
                                    ' Writes padrao as 0, ativo as 1 only for "S", and dt_cadastro
                                    ' from the MySQL server clock. No comma follows
                                    ' CURRENT_TIMESTAMP(), so the text added on the next line has
                                    ' to supply the comma and the three user columns left in the
                                    ' column list.
                                    ls_sql &= "0," & IIf(ls_ativo = "S", 1, 0) & ",CURRENT_TIMESTAMP()"
                                    ls_sql &= Set_User_Table_Name(User_Table_Insert, "") & ");"
                                    ' Must run before Get_Last_Insert_ID, because the companion
                                    ' rows below depend on the id that call reads back.
                                    Adodb_Connection.Execute(ls_sql)
                                    '' Capturar o ID do registro incluido
                                    ldb_id_eq_compensador_reativo = Get_Last_Insert_ID(CO_Table_Eq_Compensador_Reativo, "")

                                    '' ----------------------------------------------------------
                                    '' Tabela a ser incluida no MYSQL
                                    '' ----------------------------------------------------------
                                    '' INSERT INTO
                                    '' [eq_compensador_reativo_del](
                                    '' `id`,
                                    '' `id_tipo_classe_tensao`,
                                    '' `id_tipo_capacidade_elo_fusivel`,
                                    '' `id_tipo_potencia_reativa`,
                                    '' `id_tipo_tensao`,
                                    '' `id_tipo_fase_conexao`,
                                    '' `qt_fases`
                                    '' )
                                    ls_sql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo & "_del(`id`, `id_tipo_classe_tensao`, `id_tipo_capacidade_elo_fusivel`, `id_tipo_potencia_reativa`, `id_tipo_tensao`, `id_tipo_fase_conexao`, `qt_fases`) VALUES("
                                    ' The _del row shares the main row's id. For the same reason,
                                    ' the _dlo and _pat rows below must also be written after the
                                    ' main insert.
                                    ls_sql &= ldb_id_eq_compensador_reativo & ","
                                    ls_sql &= IIf(ldb_id_tipo_classe_tensao > 0, ldb_id_tipo_classe_tensao, "NULL") & ","
                                    ls_sql &= IIf(ldb_id_tipo_capacidade_elo_fusivel > 0, ldb_id_tipo_capacidade_elo_fusivel, "NULL") & ","
                                    ls_sql &= IIf(ldb_tipo_potencia_reativa > 0, ldb_tipo_potencia_reativa, "NULL") & ","
                                    ls_sql &= IIf(ldb_id_tipo_tensao > 0, ldb_id_tipo_tensao, "NULL") & ","
                                    ls_sql &= IIf(ldb_id_tipo_fase_conexao > 0, ldb_id_tipo_fase_conexao, "NULL") & ","
                                    ' qt_fases is written as a plain number, so 0 stays 0.
                                    ls_sql &= li_qt_fases & ");"
                                    Adodb_Connection.Execute(ls_sql)

                                    '' ----------------------------------------------------------
                                    '' Tabela a ser incluida no MYSQL
                                    '' ----------------------------------------------------------
                                    '' INSERT INTO
                                    '' [eq_compensador_reativo_dlo](
                                    '' `id`, 
                                    '' `id_distribuidora`, 
                                    '' `id_conjunto_eletrico`, 
                                    '' `id_subestacao`, 
                                    '' `id_alimentador`, 
                                    '' `id_proprietario`, 
                                    '' `id_regiao`, 
                                    '' `id_fabricante`,
                                    '' `modelo`,
                                    '' `nr_serie`,
                                    '' `dt_fabricacao`,
                                    '' `dt_compra`,
                                    '' `dt_instalacao`,
                                    '' `dt_movimentacao`,
                                    '' `dt_inspencao`,
                                    '' `dt_manutencao`,
                                    '' `codbnc`,
                                    '' `id_material_almox`
                                    '' )
                                    ls_sql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo & "_dlo(`id`,`id_distribuidora`,`id_conjunto_eletrico`,`id_subestacao`,`id_alimentador`,`id_proprietario`,`id_regiao`, `id_fabricante`,`modelo`,`nr_serie`,`dt_fabricacao`,`dt_compra`,`dt_instalacao`,`dt_movimentacao`,`dt_inspencao`,`dt_manutencao`,`codbnc`, `id_material_almox`) VALUES("
                                    ls_sql &= ldb_id_eq_compensador_reativo & ","
                                    ' Distributor and owner use the module-level idbl_ values, not
                                    ' the local ldb_ variables declared above, so they are the
                                    ' same for every row.
                                    ls_sql &= IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                                    ls_sql &= IIf(ldb_id_conjunto_eletrico > 0, ldb_id_conjunto_eletrico, "NULL") & ","
                                    ' id_subestacao and id_alimentador are always written as NULL.
                                    ls_sql &= "NULL" & ","
                                    ls_sql &= "NULL" & ","
                                    ls_sql &= IIf(idbl_id_proprietario > 0, idbl_id_proprietario, "NULL") & ","
                                    ls_sql &= IIf(ldb_id_regiao > 0, ldb_id_regiao, "NULL") & ","
                                    ls_sql &= IIf(idbl_id_fabricante > 0, idbl_id_fabricante, "NULL") & ","
                                    ls_sql &= "'" & Clas_Main.Set_String_MySql(ls_modelo_capacitor, False) & "',"
                                    ls_sql &= "'" & Clas_Main.Set_String_MySql(ls_serial_capacitor, False) & "',"
                                    ' Comparing with Nothing tests against the default Date. A
                                    ' null DATA_FABRICACAO therefore yields NULL, and any real
                                    ' date is formatted by Set_Date_MySql.
                                    If ldt_data_fabricacao_capacitor <> Nothing Then
                                        ls_sql &= "'" & Clas_Main.Set_Date_MySql(ldt_data_fabricacao_capacitor, True) & "',"
                                    Else
                                        ls_sql &= "NULL,"
                                    End If
                                    ' dt_compra is always NULL. The later dt_movimentacao,
                                    ' dt_inspencao, dt_manutencao and codbnc values are also
                                    ' always NULL.
                                    ls_sql &= "NULL,"
                                    ' DATA_INSTALACAO from the source fills dt_instalacao under
                                    ' the same default-Date rule as the manufacture date.
                                    If ldt_data_insertacao_capacitor <> Nothing Then
                                        ls_sql &= "'" & Clas_Main.Set_Date_MySql(ldt_data_insertacao_capacitor, True) & "',"
                                    Else
                                        ls_sql &= "NULL,"
                                    End If
                                    ls_sql &= "NULL,"
                                    ls_sql &= "NULL,"
                                    ls_sql &= "NULL,"
                                    ls_sql &= "NULL,"
                                    ls_sql &= IIf(nodbl_id_material_capacitor > 0, nodbl_id_material_capacitor, "NULL") & ");"
                                    Adodb_Connection.Execute(ls_sql)

                                    '' ----------------------------------------------------------
                                    '' Tabela a ser incluida no MYSQL
                                    '' ----------------------------------------------------------
                                    '' INSERT INTO
                                    '' [eq_compensador_reativo_pat] (
                                    '' `id`,
                                    '' `odi`,
                                    '' `ti`, 
                                    '' `ds_ti`,
                                    '' `cm`,
                                    '' `ds_cm`, 
                                    '' `tuc`, 
                                    '' `ds_tuc`,
                                    '' `a1`,
                                    '' `ds_a1`,
                                    '' `a2`,
                                    '' `ds_a2`,
                                    '' `a3`,
                                    '' `ds_a3`,
                                    '' `a4`,
                                    '' `ds_a4`,
                                    '' `a5`,
                                    '' `ds_a5`,
                                    '' `a6`,
                                    '' `ds_a6`,
                                    '' `uar`,
                                    '' `ds_uar`,
                                    '' `sc`,
                                    '' `ds_sc`,
                                    '' `dt_imobilizacao`,
                                    '' `dt_desativacao`
                                    '' )
                                    ls_sql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo & "_pat ( `id`, `odi`, `ti`, `ds_ti`, `cm`, `ds_cm`, `tuc`, `ds_tuc`, `a1`, `ds_a1`, `a2`, `ds_a2`, `a3`, `ds_a3`, `a4`, `ds_a4`, `a5`, `ds_a5`, `a6`, `ds_a6`, `uar`, `ds_uar`, `sc`, `ds_sc`, `dt_imobilizacao`, `dt_desativacao`) VALUES ("
                                    ' Apart from id, every _pat column gets the same fixed
                                    ' literals for every row, including both dates set to
                                    ' 1900-01-01.
                                    ls_sql &= ldb_id_eq_compensador_reativo & ",'7001','00',NULL,'999',NULL,'000',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'',NULL,'',NULL,'1900-01-01','1900-01-01');"
                                    Adodb_Connection.Execute(ls_sql)

                                    ' Advancing before the progress update keeps a Progress_Bars
                                    ' failure from causing the same row to be reprocessed, because
                                    ' control would already leave the loop through the Catch.
                                    .MoveNext()

                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While

                                '' Terminando a transação
                                Adodb_Connection.Execute("COMMIT")

                                ' The success message is shown only on the path where rows were
                                ' found and committed.
                                Seta_Avisos(txt_avisos, "[OK] Importação do equipamento compensador reativo finaliza.")

                                lb_Executou = True
                            End If
                            ' The recordset is closed only when it was open. The Finally block
                            ' still releases the reference in every case.
                            .Close()
                        End If
                    End With
                Else
                    ' A failed query returns False. The Oracle connection is still closed by the
                    ' Finally block.
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    lb_Executou = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                lb_Executou = False
            End If
            ' Because the Return sits inside Try, the Finally block still runs and disconnects
            ' Oracle before the caller gets the result.
            Return lb_Executou

        Catch ex As Exception

            ' The Oracle connection's last error is checked first, then MySQL's, then the
            ' exception message. ls_sql holds the last statement built, so the message points to
            ' the statement that was running at failure.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & ls_sql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & ls_sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & ls_sql)
            End If

            '' Desfazendo a transação
            Adodb_Connection.Execute("ROLLBACK")

            ' An exception always produces False, whatever rows were processed before it.
            Return False
        Finally
            ' Runs on every exit path, releasing the recordset and closing the Oracle connection.
            ' The MySQL connection is left open.
            Rst_Oracle = Nothing
            Disconnect_Oracle()
        End Try

    End Function

#End Region

End Module
