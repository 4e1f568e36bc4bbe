' Links regulator equipment and sectioning-switch equipment rows to their regulator unit rows, and
' runs the refresh sequence for regulator unit data during an import. Each linking routine runs
' one multi-table UPDATE inside an explicit transaction on the shared Clas_MySQL ADODB connection.
' It matches rows on the old identifier kept from the source data and reports its start, end or
' error to the given text box. The refresh routine calls a fixed chain of helpers against the
' regulator unit table and its "_del" and "_dlo" variants, advancing the status-bar progress after
' each one.
Imports Falcon_Sup
Imports Falcon_Dic

Partial Public Module ModImportacao

    ''' <summary>
    ''' Copies id, instalacao and descricao from the unit row onto each regulator equipment row
    ''' whose id_antigo_un_regulador equals that unit's id_antigo. Equipment rows with no matching
    ''' unit are left unchanged.
    ''' </summary>
    Public Sub Vincula_Eq_Regulador_Un_Regulador(ByRef txt_avisos As TextBox)

        Dim S_Sql As String = ""

        Dim adodb_recordset As New ADODB.Recordset

        Try

            ' The transaction is opened as SQL text on the shared connection, so the COMMIT or
            ' ROLLBACK sent below applies to this UPDATE.
            Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

            Seta_Avisos(txt_avisos, "Vinculando Equipamento na Unidade de Instalação")

            ' The comma join with a WHERE condition makes this a MySQL multi-table UPDATE that
            ' acts as an inner join. If two unit rows share one id_antigo, the equipment row takes
            ' its values from one of them, and which one is not defined.
            S_Sql = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Regulador & " `e`, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Regulador & " `u` SET `e`.`id_un_regulador` = `u`.`id`, `e`.`in_un_regulador` = `u`.`instalacao`, `e`.`ds_un_regulador` = `u`.`descricao`  WHERE `e`.`id_antigo_un_regulador` = `u`.`id_antigo` "

            Clas_MySQL.Adodb_Connection.Execute(S_Sql)

            ' COMMIT is reached only when the UPDATE raised no exception.
            Clas_MySQL.Adodb_Connection.Execute("COMMIT")

            Seta_Avisos(txt_avisos, "Vinculando Equipamento na Unidade de Instalação finalizado")

        Catch ex As Exception

            With Clas_MySQL.Adodb_Connection

                ' The connection's Errors collection holds provider errors, and its last entry is
                ' reported. The SQL text is appended so the failing statement can be rerun by
                ' hand. With no provider error, the .NET exception message is shown instead.
                If .Errors.Count > 0 Then

                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & S_Sql)

                Else

                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & S_Sql)

                End If

            End With

            ' ROLLBACK is sent only after the error has been reported, and it undoes any rows the
            ' failed UPDATE had already changed.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")

        Finally

            adodb_recordset = Nothing

        End Try

    End Sub

    ''' <summary>
    ''' Uses the same linking rule and the same three copied columns as the regulator routine, but
    ''' updates the sectioning-switch equipment table. Only the target table and the messages
    ''' differ.
    ''' </summary>
    Public Sub Vincula_Eq_Seccionador_Un_Regulador(ByRef txt_avisos As TextBox)

        Dim S_Sql As String = ""

        Dim adodb_recordset As New ADODB.Recordset

        Try

            Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

            Seta_Avisos(txt_avisos, "Vinculando Equipamento Seccionador na Unidade Regulador")

            S_Sql = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Seccionador & " `e`, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Regulador & " `u` SET `e`.`id_un_regulador` = `u`.`id`, `e`.`in_un_regulador` = `u`.`instalacao`, `e`.`ds_un_regulador` = `u`.`descricao`  WHERE `e`.`id_antigo_un_regulador` = `u`.`id_antigo` "

            Clas_MySQL.Adodb_Connection.Execute(S_Sql)

            Clas_MySQL.Adodb_Connection.Execute("COMMIT")

            Seta_Avisos(txt_avisos, "Vinculando Equipamento Seccionador na Unidade Regulador finalizado")

        Catch ex As Exception

            With Clas_MySQL.Adodb_Connection

                If .Errors.Count > 0 Then

                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbCrLf & "SQL: " & S_Sql)

                Else

                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & S_Sql)

                End If

            End With

            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")

        Finally

            adodb_recordset = Nothing

        End Try

    End Sub

    ''' <summary>
    ''' Each helper call is followed by one progress step, so the order below is also the order in
    ''' which the bar advances.
    ''' </summary>
    Public Sub Atualiza_Un_Regulador(ByRef txt_avisos As TextBox, _
                                     ByRef Barra_Progresso As ToolStripProgressBar, _
                                     ByRef Percentural As ToolStripStatusLabel, _
                                     ByRef Informativo As ToolStripStatusLabel)

        ' The 29 passed here equals the number of later calls that pass 1, one after each step, so
        ' the bar ends at 29. Adding or removing a step means changing this total to match.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 29)

        ' The first four steps refresh lookups on the regulator unit table itself.
        Atualiza_Sub_Tabela_Tipo_Grupo_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Tipo_Unidade(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Situacao_Un_Regulador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Tipo_Operacao_Regulador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ' From here on, the table name carries the "_del" suffix, so these steps work on that
        ' variant table.
        Atualiza_Sub_Tabela_Tipo_Potencia_Aparente(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_del")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Tipo_Classe_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_del")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Tipo_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_del")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Tipo_Corrente(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_del")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Tipo_Fase_Conexao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_del")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Tipo_Ligacao_Regulador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_del")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ' This helper is called twice, once with "_primario" and once with "_secundario", to cover
        ' both sides of the current ratio. The power-ratio steps below follow the same pattern.
        Atualiza_Sub_Tabela_Relacao_Corrente(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_del", "_primario")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Relacao_Corrente(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_del", "_secundario")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Relacao_Potencia(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_del", "_primario")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Relacao_Potencia(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_del", "_secundario")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Tipo_Temporizador_Regulador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_del")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ' From here on, the "_dlo" variant of the regulator unit table is used.
        Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_dlo")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ' The join condition is passed in as text and links a.id_ponto_notavel_2 to
        ' b.id_ponto_notavel_1. The electrical set, substation and feeder steps all pass the same
        ' condition.
        Atualiza_Tabelas_Conjunto_Eletrico_Pelo_Segmento_Media_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_dlo", "a.`id_ponto_notavel_2` = b.`id_ponto_notavel_1`")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Tabelas_Subestacao_Pelo_Segmento_Media_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_dlo", "a.`id_ponto_notavel_2` = b.`id_ponto_notavel_1`")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Tabelas_Alimentador_Pelo_Segmento_Media_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_dlo", "a.`id_ponto_notavel_2` = b.`id_ponto_notavel_1`")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Proprietario(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_dlo")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Regiao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_dlo")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Ponto_Notavel_Carga(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_dlo")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Sub_Tabela_Ponto_Notavel_Fonte(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Regulador & "_dlo")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ' Unlike the earlier steps, this one receives the regulator equipment table, not the unit
        ' table.
        Atualiza_Tabelas_Un_Regulador_Pelo_Id_Antigo(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ' The last five steps take only the text box, so the tables they touch are chosen inside
        ' those helpers.
        Atualiza_Tabelas_Conjunto_Eletrico_Eq_Regulador_Un_Regulador(txt_avisos)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Tabelas_Subestacao_Eq_Regulador_Un_Regulador(txt_avisos)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Tabelas_Alimentador_Eq_Regulador_Un_Regulador(txt_avisos)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Atualiza_Tabelas_Tipo_Instalacao_Eq_Regulador_Un_Regulador(txt_avisos)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ' This step handles sectioning-switch equipment against regulator units, and it is
        ' followed by the 29th and final progress increment.
        Atualiza_Tabelas_Tipo_Instalacao_Eq_Seccionador_Un_Regulador(txt_avisos)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

    End Sub


End Module
