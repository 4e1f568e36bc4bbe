' Copies classification fields between related unit and equipment tables for reactive
' compensators, transformers and switches, all in the database named by Integracao.BD_Falcon. Each
' routine concatenates SQL text and runs it on the shared Adodb_Connection, most as one
' multi-table UPDATE that joins a plain table to its "_del" or "_dlo" companion on a shared id.
' The two longer routines walk recordsets opened by Query_Consult and issue one or more UPDATEs
' per row. Progress messages and errors are sent to the caller's TextBox through Seta_Avisos.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL

Partial Public Module ModConversao
    ''' <summary>
    ''' Copies the fuse-link capacity id, sigla and description from each compensator unit's "_del"
    ''' row to the "_del" rows of its equipment. Nothing is caught here, so a failing statement
    ''' raises to the caller.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Capacidade_Elo_Fusivel_Eq_Compensador_Reativo_Del(ByRef txt_avisos As TextBox)
        Dim Sql_Upd As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_capacidade_elo_fusivel da tabela " & CO_Table_Un_Compensador_Reativo & "_del na tabela " & CO_Table_Eq_Compensador_Reativo & "_del")

        ' The plain equipment table c is the bridge: it holds id_un_compensador_reativo, and a is
        ' matched to c on id. Only equipment present in both the plain and "_del" tables, whose
        ' unit also has a "_del" row, is changed.
        Sql_Upd = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo & "_del a," &
            " " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_del b," &
            " " & Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo & " c" &
            " SET " &
            " a.`id_tipo_capacidade_elo_fusivel` = b.`id_tipo_capacidade_elo_fusivel`," &
            "a.`sg_tipo_capacidade_elo_fusivel` = b.`sg_tipo_capacidade_elo_fusivel`," &
            "a.`ds_tipo_capacidade_elo_fusivel` = b.`ds_tipo_capacidade_elo_fusivel`" &
            " WHERE c.`id_un_compensador_reativo` = b.`id`" &
            "AND a.`id` = c.`id`"

        Adodb_Connection.Execute(Sql_Upd)
    End Sub
    ''' <summary>
    ''' Copies control type id, sigla and description from the plain compensator unit table to every
    ''' plain equipment row that points at that unit. Equipment whose unit id matches no unit is
    ''' left untouched.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Controle_Eq_Compensador_Reativo(ByRef txt_avisos As TextBox)
        Dim Sql_Upd As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_tensao da tabela " & CO_Table_Un_Compensador_Reativo & " na tabela " & CO_Table_Eq_Compensador_Reativo)

        Sql_Upd = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & " a," &
                " " & Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo & " b" &
                " SET " &
                " b.`id_tipo_controle` = a.`id_tipo_controle`," &
                "b.`sg_tipo_controle` = a.`sg_tipo_controle`," &
                "b.`ds_tipo_controle` = a.`ds_tipo_controle`" &
                " WHERE b.`id_un_compensador_reativo` = a.`id` "

        Adodb_Connection.Execute(Sql_Upd)
    End Sub
    ''' <summary>
    ''' Assigns an installation type by the unit's region in the "_dlo" unit table. Region 2 gets
    ''' type id 8 and region 3 gets type id 9, while units in any other region keep their current
    ''' values.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Instalacao_Eq_Compensador_Reativo(ByRef txt_avisos As TextBox)
        Dim Sql_Upd As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_instalacao da tabela " & CO_Table_Tipo_Instalacao & " conforme a região na tabela " & CO_Table_Un_Compensador_Reativo & "_dlo na tabela " & CO_Table_Eq_Compensador_Reativo)

        ' Sigla and description come from scalar subqueries on the installation type table, so
        ' they always match the id written beside them. If that id is absent from the table, both
        ' subqueries yield NULL.
        Sql_Upd = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_dlo a," &
                " " & Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo & " b" &
                " SET " &
                " b.`id_tipo_instalacao` = 8 ," &
                "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8)," &
                "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8)" &
                " WHERE b.`id_un_compensador_reativo` = a.`id`" &
                " AND a.`id_regiao` = 2"

        Adodb_Connection.Execute(Sql_Upd)

        ' Region 3 is handled by a second statement identical apart from its two numbers. The
        ' regions do not overlap, so the two statements can run in either order.
        Sql_Upd = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_dlo a," &
                " " & Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo & " b" &
                " SET " &
                " b.`id_tipo_instalacao` = 9 ," &
                "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9)," &
                "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9)" &
                " WHERE b.`id_un_compensador_reativo` = a.`id`" &
                " AND a.`id_regiao` = 3"

        Adodb_Connection.Execute(Sql_Upd)
    End Sub
    ''' <summary>
    ''' For each transformer unit in the view, finds the smallest phase-connection id among the
    ''' low-voltage segments that touch its notable point. From that and the transformer type it
    ''' derives secondary and tertiary phase connections, then writes them to the unit and equipment
    ''' tables. After the loop it fills tertiary voltages and refreshes the dependent lookup
    ''' columns. There is no transaction, so updates already executed stay in place if a later row
    ''' fails.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Transformador_Tipo_Fase_Conexao_Secundaria_Un_Transformador_Eq_Transformador_Segmento_Baixa_Tensao(ByRef txt_avisos As TextBox)
        Dim Id_Un_Transformador As Double = 0
        Dim Id_Ponto_Notavel As Double = 0
        Dim Id_Tipo_Fase_Conexao_Mono As Double = 0
        Dim Id_Tipo_Fase_Conexao_Bi As Double = 0
        Dim Id_Tipo_Fase_Conexao_Tri As Double = 0
        Dim Counter As Integer = 0
        Dim Id_Tipo_Fase_Conexao_Secundaria As Double = 0
        Dim Id_Tipo_Fase_Conexao_Terciaria As Double = 0
        Dim Sql_Upd As String = String.Empty
        Dim Rst_Un_Trafo As New ADODB.Recordset,
            Rst_Fase_Conexao As New ADODB.Recordset

        Try
            'atualiza campos da tabela _del
            Sql_Upd = "SELECT *" &
                    "   FROM `" & Integracao.BD_Falcon.Replace("`", "") & "`.`" & CO_View_Un_Transformador.Replace("`", "") & "`"

            ' The outer recordset stays open for the whole loop while Rst_Fase_Conexao is reopened
            ' once for each unit inside it.
            If Query_Consult(Sql_Upd, Rst_Un_Trafo, True, True) Then
                With Rst_Un_Trafo
                    If .State = ADODB.ObjectStateEnum.adStateOpen Then
                        If .RecordCount > 0 Then
                            While Not .EOF
                                'verifica o se é monofasico, bifasico, trifasico...
                                Id_Un_Transformador = IIf(IsDBNull(.Fields("id").Value), 0, .Fields("id").Value)
                                ' Segments touching the notable point at either end are matched, and a
                                ' null id becomes 0.
                                Id_Ponto_Notavel = IIf(IsDBNull(.Fields("id_ponto_notavel").Value), 0, .Fields("id_ponto_notavel").Value)
                                'pega o menor tipo de fase conexão (id), para ser a conexão secundaria
                                Id_Tipo_Fase_Conexao_Tri = IIf(IsDBNull(.Fields("id_tipo_transformador").Value), 0, .Fields("id_tipo_transformador").Value)
                                ' Id_Tipo_Fase_Conexao_Mono keeps the running minimum, starting
                                ' from the sentinel 99. Only a segment value above 0 and below 99
                                ' replaces it, so a unit with no matching segments keeps 99.
                                Id_Tipo_Fase_Conexao_Mono = 99

                                Sql_Upd = "SELECT *" &
                                        "   FROM `" & Integracao.BD_Falcon.Replace("`", "") & "`.`" & CO_Table_Segmento_Baixa_Tensao.Replace("`", "") & "`" &
                                        "  WHERE `id_ponto_notavel_1` = " & Id_Ponto_Notavel &
                                        " OR `id_ponto_notavel_2` = " & Id_Ponto_Notavel
                                If Query_Consult(Sql_Upd, Rst_Fase_Conexao, True, True) Then
                                    With Rst_Fase_Conexao
                                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                                            If .RecordCount > 0 Then
                                                While Not .EOF
                                                    ' Id_Tipo_Fase_Conexao_Bi holds each segment's phase
                                                    ' id in turn, with NULL read as 0, and a 0 never
                                                    ' wins the minimum.
                                                    Id_Tipo_Fase_Conexao_Bi = IIf(IsDBNull(.Fields("id_tipo_fase_conexao").Value), 0, .Fields("id_tipo_fase_conexao").Value)
                                                    If Id_Tipo_Fase_Conexao_Bi > 0 AndAlso Id_Tipo_Fase_Conexao_Bi < Id_Tipo_Fase_Conexao_Mono Then
                                                        Id_Tipo_Fase_Conexao_Mono = Id_Tipo_Fase_Conexao_Bi
                                                    End If

                                                    .MoveNext()
                                                End While
                                            End If
                                            ' Closing here leaves the shared segment recordset
                                            ' ready to be opened again for the next unit.
                                            .Close()
                                        End If
                                    End With
                                End If

                                'trata a fase conexão para aquele determinado id_un_trafo
                                Select Case Id_Tipo_Fase_Conexao_Tri
                                    ' Type 2 branch. Segment minimum 7 falls outside 13–18, so the
                                    ' type becomes 5 with secondary 13 and tertiary 14. A minimum
                                    ' of 15 keeps type 2 with secondary 13 and no tertiary. The
                                    ' sentinel 99 also lands outside 13–18, so a unit with no
                                    ' segments is reclassified to type 5.
                                    Case 2 'bifasico
                                        'se o tipo_fase_conexao_bi != 13 ou 14 ou 15 ou 16 ou 17 ou 18 atualizar tipo_fase_conexao para AB (bifasico tambem)
                                        If Id_Tipo_Fase_Conexao_Mono <> 13 AndAlso Id_Tipo_Fase_Conexao_Mono <> 14 AndAlso Id_Tipo_Fase_Conexao_Mono <> 15 AndAlso Id_Tipo_Fase_Conexao_Mono <> 16 AndAlso Id_Tipo_Fase_Conexao_Mono <> 17 AndAlso Id_Tipo_Fase_Conexao_Mono <> 18 Then
                                            Id_Tipo_Fase_Conexao_Tri = 5
                                            Id_Tipo_Fase_Conexao_Secundaria = 13
                                            Id_Tipo_Fase_Conexao_Terciaria = 14
                                        Else
                                            'se o tipo_fase_conexao_bi é 13 ou 14 ou 15 ou 16 ou 17 ou 18 deixa a fase conexão secundaria como sendo 13 (diretamente com o transformador)
                                            Id_Tipo_Fase_Conexao_Secundaria = 13
                                            Id_Tipo_Fase_Conexao_Terciaria = 0
                                        End If
                                    ' Type 3 always gets secondary 13 and tertiary 14, whatever
                                    ' the segments hold.
                                    Case 3 'trifasico
                                        Id_Tipo_Fase_Conexao_Secundaria = 13
                                        Id_Tipo_Fase_Conexao_Terciaria = 14
                                    ' Type 4 gets secondary 2 and no tertiary.
                                    Case 4 'monofasico
                                        Id_Tipo_Fase_Conexao_Secundaria = 2
                                        Id_Tipo_Fase_Conexao_Terciaria = 0
                                    ' Any other type, including a NULL read as 0, clears both
                                    ' values. This also stops the previous unit's values from
                                    ' carrying over.
                                    Case Else
                                        Id_Tipo_Fase_Conexao_Secundaria = 0
                                        Id_Tipo_Fase_Conexao_Terciaria = 0
                                End Select

                                'atualiza o tipo_fase_conexao_secundaria, tipo_fase_conexao_terciaria
                                Sql_Upd = "UPDATE `" & Integracao.BD_Falcon.Replace("`", "") & "`.`" & CO_Table_Un_Transformador.Replace("`", "") & "_del`" &
                                        " SET " &
                                        " `id_tipo_fase_conexao_secundaria` = " & IIf(Id_Tipo_Fase_Conexao_Secundaria > 0, Id_Tipo_Fase_Conexao_Secundaria, "NULL") &
                                        ", `id_tipo_fase_conexao_terciaria` = " & IIf(Id_Tipo_Fase_Conexao_Terciaria > 0, Id_Tipo_Fase_Conexao_Terciaria, "NULL") &
                                        " WHERE `id` = " & Id_Un_Transformador
                                ' IIf turns a 0 into the literal NULL, so secondary or tertiary
                                ' columns are cleared rather than set to 0.
                                Adodb_Connection.Execute(Sql_Upd)

                                'atualiza o id_tipo_transformador na tabela "un_transformador"
                                Sql_Upd = "UPDATE `" & Integracao.BD_Falcon.Replace("`", "") & "`.`" & CO_Table_Un_Transformador.Replace("`", "") & "`" &
                                        " SET " &
                                        " `id_tipo_transformador` = " & IIf(Id_Tipo_Fase_Conexao_Tri > 0, Id_Tipo_Fase_Conexao_Tri, "NULL") &
                                        " WHERE `id` = " & Id_Un_Transformador
                                ' The type written back is the possibly recomputed one, so a type
                                ' 2 unit reclassified above is stored as 5, and a 0 becomes NULL.
                                Adodb_Connection.Execute(Sql_Upd)

                                ' t1 is the plain equipment table and links each equipment id to
                                ' its unit. t2 (equipment "_del") takes primary phase and x1–x3
                                ' from the unit's "_del" row t3, plus the secondary and tertiary
                                ' values computed above, while t1 receives the transformer type.
                                Sql_Upd = "UPDATE `" & Integracao.BD_Falcon.Replace("`", "") & "`.`" & CO_Table_Un_Transformador.Replace("`", "") & "_del` `t3`" &
                                    "     , `" & Integracao.BD_Falcon.Replace("`", "") & "`.`" & CO_Table_Eq_Transformador.Replace("`", "") & "` `t1`" &
                                    "     , `" & Integracao.BD_Falcon.Replace("`", "") & "`.`" & CO_Table_Eq_Transformador.Replace("`", "") & "_del` `t2`" &
                                    " SET " &
                                    " `t2`.`id_tipo_fase_conexao_primaria` = `t3`.`id_tipo_fase_conexao_primaria`" &
                                    ", `t2`.`id_tipo_fase_conexao_secundaria` = " & IIf(Id_Tipo_Fase_Conexao_Secundaria > 0, Id_Tipo_Fase_Conexao_Secundaria, "NULL") &
                                    ", `t2`.`id_tipo_fase_conexao_terciaria` = " & IIf(Id_Tipo_Fase_Conexao_Terciaria > 0, Id_Tipo_Fase_Conexao_Terciaria, "NULL") &
                                    ", `t1`.`id_tipo_transformador` = " & IIf(Id_Tipo_Fase_Conexao_Tri > 0, Id_Tipo_Fase_Conexao_Tri, "NULL") &
                                    ", `t2`.`x1` = `t3`.`x1`, `t2`.`x2` = `t3`.`x2`, `t2`.`x3` = `t3`.`x3`" &
                                    " WHERE `t1`.`id` = `t2`.`id` " &
                                    "   AND `t3`.`id` = `t1`.`id_un_transformador` " &
                                    "   AND `t1`.`id_un_transformador` = " & Id_Un_Transformador
                                ' The join needs matching rows in the plain equipment, equipment
                                ' "_del" and unit "_del" tables, and equipment missing any of them
                                ' is skipped.
                                Adodb_Connection.Execute(Sql_Upd)

                                ' This MoveNext acts on Rst_Un_Trafo, because the inner With block
                                ' has already ended.
                                .MoveNext()
                            End While
                        End If
                        .Close()
                    End If
                End With
            End If

            ' Runs once after the loop over the whole equipment "_del" table. Every row with a
            ' tertiary phase gets its tertiary voltage set equal to its secondary voltage,
            ' including rows not touched in this run.
            Sql_Upd = "UPDATE `" & Integracao.BD_Falcon.Replace("`", "") & "`.`" & CO_Table_Eq_Transformador.Replace("`", "") & "_del`" &
                " SET " &
                "      `id_tipo_tensao_terciaria` = `id_tipo_tensao_secundaria`" &
                " WHERE `id_tipo_fase_conexao_terciaria` IS NOT NULL"
            Adodb_Connection.Execute(Sql_Upd)

            ' These refreshes run only after every id has been written, and each one receives the
            ' database name and the plain or "_del" table to update.
            Atualiza_Sub_Tabela_Tipo_Transformador(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Transformador) 'tabela "tipo_transformador"
            Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Secundaria(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Transformador & "_del") 'tabela "fase_conexao"
            Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Terciaria(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Transformador & "_del") '"tabela fase_conexao"
            Atualiza_Sub_Tabela_Tipo_Transformador(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Transformador) 'tabela "tipo_transformador"
            Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Primaria(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del")
            Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Secundaria(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del") '"tabela fase_conexao"
            Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Terciaria(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del") '"tabela fase_conexao"
            Atualiza_Sub_Tabela_Tipo_Tensao_Terciaria(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del") '"tabela tipo_tensao"

        Catch ex As Exception
            ' Sql_Upd holds the last statement built, which is the failing UPDATE or the SELECT in
            ' progress. Rows after the failure are not processed.
            Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & Sql_Upd)
        End Try
    End Sub
    ''' <summary>
    ''' Copies voltage type id, value and description from compensator unit "_del" rows to equipment
    ''' "_del" rows, using the same three-table bridge through the plain equipment table as the
    ''' fuse-link routine.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Tensao_Eq_Compensador_Reativo_Del(ByRef txt_avisos As TextBox)
        Dim Sql_Upd As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_tensao da tabela " & CO_Table_Un_Compensador_Reativo & "_del na tabela " & CO_Table_Eq_Compensador_Reativo & "_del")

        Sql_Upd = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo & "_del a," &
            " " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_del b," &
            " " & Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo & " c" &
            " SET " &
            " a.`id_tipo_tensao` = b.`id_tipo_tensao`," &
            "a.`vl_tipo_tensao` = b.`vl_tipo_tensao`," &
            "a.`ds_tipo_tensao` = b.`ds_tipo_tensao`" &
            " WHERE c.`id_un_compensador_reativo` = b.`id`" &
            " AND a.`id` = c.`id`"

        Adodb_Connection.Execute(Sql_Upd)
    End Sub
    ''' <summary>
    ''' Gives the equipment of each compensator unit phases A, B, C in rotation, ordered by
    ''' equipment id, and numbers them from 1 in codbnc. A unit with equipment 10, 11, 12 and 13
    ''' gets phases A, B, C, A and codbnc 1, 2, 3, 4.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Fase_Conexao_Eq_Compensador_Reativo_Del(ByRef txt_avisos As TextBox)
        Dim Id_Un_Compensador_Reativo As Double = 0
        Dim Id_Eq_Compensador_Reativo As Double = 0
        ' Three slots, indexes 0 to 2, that map the rotation counter to the phase ids for siglas
        ' A, B and C.
        Dim Id_Tipo_FaseV(2) As Double
        Dim Counter As Integer = 0
        Dim Counter_Eqs As Integer = 0
        Dim Sql As String = String.Empty
        Dim Rst_Un_Compensador_Reativo As New ADODB.Recordset,
            Rst_Un_Compensador_Terminal As New ADODB.Recordset

        ' All writes in this routine are issued after this START TRANSACTION, and the Catch block
        ' sends ROLLBACK on the same connection.
        Adodb_Connection.Execute("START TRANSACTION")

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_fase_conexao da tabela " & CO_Table_Un_Compensador_Reativo & "_del na tabela " & CO_Table_Eq_Compensador_Reativo & "_del")

        Try
            'atualiza campos da tabela _del
            Sql = "SELECT a.`id`" &
                " FROM " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & " a, " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_del b" &
                " WHERE b.`id` = a.`id`" &
                " ORDER BY `id` ASC"

            If Query_Consult(Sql, Rst_Un_Compensador_Reativo, True, True) Then
                With Rst_Un_Compensador_Reativo
                    If .State = ADODB.ObjectStateEnum.adStateOpen Then
                        If .RecordCount > 0 Then
                            While Not .EOF
                                Id_Un_Compensador_Reativo = IIf(IsDBNull(.Fields("id").Value), 0, .Fields("id").Value)

                                Id_Tipo_FaseV(0) = Get_Tipo_Fase_Conexao_Pela_Sigla("A")
                                Id_Tipo_FaseV(1) = Get_Tipo_Fase_Conexao_Pela_Sigla("B")
                                Id_Tipo_FaseV(2) = Get_Tipo_Fase_Conexao_Pela_Sigla("C")

                                ' Both counters restart for every unit, so each unit's equipment
                                ' begins at phase A and codbnc 1.
                                Counter = 0
                                Counter_Eqs = 0

                                Sql = "SELECT *" &
                                        " FROM " & Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo &
                                        " WHERE `id_un_compensador_reativo` = " & Id_Un_Compensador_Reativo &
                                        " ORDER BY `id` ASC"

                                If Query_Consult(Sql, Rst_Un_Compensador_Terminal, True, True) Then
                                    With Rst_Un_Compensador_Terminal
                                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                                            If .RecordCount > 0 Then
                                                While Not .EOF
                                                    Id_Eq_Compensador_Reativo = IIf(IsDBNull(.Fields("id").Value), 0, .Fields("id").Value)

                                                    'atualizar o tipo_fase_conexao para os eqs (A, B, C em sequência)
                                                    Sql = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo & "_del" &
                                                            " SET `id_tipo_fase_conexao` = " & Id_Tipo_FaseV(Counter) &
                                                            " WHERE `id` = " & Id_Eq_Compensador_Reativo
                                                    Adodb_Connection.Execute(Sql)

                                                    '####atualizar o codbnc
                                                    Sql = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo & "_dlo" &
                                                            " SET `codbnc` = " & Counter_Eqs + 1 &
                                                            " WHERE `id` = " & Id_Eq_Compensador_Reativo
                                                    Adodb_Connection.Execute(Sql)

                                                    .MoveNext()

                                                    ' Counter cycles 0, 1, 2 to index the phase array,
                                                    ' while Counter_Eqs keeps growing to number every
                                                    ' piece of equipment of the unit.
                                                    Counter += 1
                                                    Counter_Eqs += 1

                                                    'seta o counter para não ultrapassar o possível
                                                    If Counter > 2 Then Counter = 0
                                                End While
                                            End If
                                            .Close()
                                        End If
                                    End With
                                End If

                                ' This MoveNext advances the unit recordset, because the inner
                                ' With block has already ended.
                                .MoveNext()
                            End While
                        End If
                        .Close()
                    End If
                End With
            End If
        Catch ex As Exception
            ' The connection's Errors collection is checked first, and its last entry's
            ' description is shown when there is one. Otherwise the .NET exception message is
            ' used, together with the last SQL built.
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & Sql)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & Sql)
                End If
            End With
            Adodb_Connection.Execute("ROLLBACK")
        Finally
            ' The references are dropped here on both paths, but the recordsets were closed only
            ' on the normal path.
            Rst_Un_Compensador_Reativo = Nothing
            Rst_Un_Compensador_Terminal = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Copies electrical set id, sigla and description from compensator unit "_dlo" rows to switch
    ''' "_dlo" rows. The plain switch table bridges each switch id to its unit, so only switches
    ''' present in both the plain and "_dlo" tables are updated.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Conjunto_Eletrico_Eq_Seccionador_Un_Compensador_Reativo(ByRef txt_avisos As TextBox)
        Dim Sql_Upd As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de conjunto elétrico da tabela " & CO_Table_Un_Compensador_Reativo & "_dlo na tabela " & CO_Table_Eq_Seccionador & "_dlo")

        Sql_Upd = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & "_dlo a," &
                " " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_dlo b," &
                " " & Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & " c" &
                " SET a.`id_conjunto_eletrico` = b.`id_conjunto_eletrico` ," &
                "a.`sg_conjunto_eletrico` = b.`sg_conjunto_eletrico` ," &
                "a.`ds_conjunto_eletrico` = b.`ds_conjunto_eletrico`" &
                " WHERE c.`id_un_compensador_reativo` = b.`id`" &
                " AND a.`id` = c.`id`;"

        Adodb_Connection.Execute(Sql_Upd)
    End Sub
End Module
