' Copies transformer-unit data onto the equipment tables that reference it, then runs the chain of
' lookup-table and relationship updates for transformer units while driving a status-bar progress
' display. The two linking routines share one pattern: open a transaction on the shared MySQL
' connection held by Clas_MySQL, run a single multi-table UPDATE, commit, and report each stage
' through Seta_Avisos. On any exception they report the error and roll back.
' Atualiza_Un_Transformador calls a fixed sequence of update routines against the database named
' in Clas_Main.Integracao.BD_Falcon, advancing the progress bar by one after each step.
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Sys
Imports ADODB
Imports System.ComponentModel


Partial Public Module ModImportacao

    ''' <summary>
    ''' Fills the transformer-unit id, installation and description on transformer equipment rows by
    ''' matching each row's old unit id to the unit table's old id, so the unit table must already
    ''' hold both its new ids and its old ids.
    ''' </summary>
    Public Sub Vincula_Eq_Transformador_Un_Transformador(ByRef txt_avisos As TextBox)

        Dim sSQL As String = ""
        Dim Registros As New ADODB.Recordset

        Try

            ' The update runs inside an explicit transaction on the shared connection, so a
            ' failure partway leaves the equipment table unchanged after the ROLLBACK in the
            ' handler.
            Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

            Seta_Avisos(txt_avisos, "Vinculando Equipamento na Unidade de Instalação")

            ' This is a MySQL multi-table UPDATE: `e` and `u` are joined through the WHERE clause,
            ' and only equipment rows with a matching old unit id get new values. Rows with no
            ' match keep whatever they held before.
            sSQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Transformador & " `e`, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Transformador & " `u` " +
                    "SET `e`.`id_un_transformador` = `u`.`id`, " +
                    "`e`.`in_un_transformador` = `u`.`instalacao`, " +
                    "`e`.`ds_un_transformador` = `u`.`descricao`  " +
                    "WHERE `e`.`id_antigo_un_transformador` = `u`.`id_antigo` "

            Clas_MySQL.Adodb_Connection.Execute(sSQL)

            Clas_MySQL.Adodb_Connection.Execute("COMMIT")

            Seta_Avisos(txt_avisos, "Vinculando Equipamento na Unidade de Instalação finalizado")

        Catch ex As Exception

            ' When ADODB has recorded provider errors, the last one in the collection is shown,
            ' since it usually carries the database message. Otherwise the .NET exception text is
            ' used. The SQL is appended in both cases so the failing statement can be seen.
            If Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sSQL)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sSQL)
            End If

            ' Undoes the transaction opened at the start of the Try block.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")

        Finally

            Registros = Nothing

        End Try

    End Sub

    ''' <summary>
    ''' Does the same linking as the transformer routine above, but writes the unit id, installation
    ''' and description onto the sectionalizer equipment table. The join on the old unit id and the
    ''' transaction handling are the same.
    ''' </summary>
    Public Sub Vincula_Eq_Seccionador_Un_Transformador(ByRef txt_avisos As TextBox)

        Dim sSQL As String = ""
        Dim Registros As New ADODB.Recordset

        Try

            Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

            Seta_Avisos(txt_avisos, "Vinculando Equipamento Seccionador na Unidade Transformador")

            ' The SET and WHERE clauses match the transformer version, so the sectionalizer table
            ' must have the same `id_un_transformador`, `in_un_transformador`,
            ' `ds_un_transformador` and `id_antigo_un_transformador` columns.
            sSQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Eq_Seccionador & " `e`, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Transformador & " `u` " +
                    "SET `e`.`id_un_transformador` = `u`.`id`, " +
                    "`e`.`in_un_transformador` = `u`.`instalacao`, " +
                    "`e`.`ds_un_transformador` = `u`.`descricao`  " +
                    "WHERE `e`.`id_antigo_un_transformador` = `u`.`id_antigo` "

            Clas_MySQL.Adodb_Connection.Execute(sSQL)

            Clas_MySQL.Adodb_Connection.Execute("COMMIT")

            Seta_Avisos(txt_avisos, "Vinculando Equipamento Seccionador na Unidade Transformador finalizado")

        Catch ex As Exception

            If Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & sSQL)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & sSQL)
            End If

            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")

        Finally

            Registros = Nothing

        End Try

    End Sub

    ''' <summary>
    ''' Runs the transformer-unit update steps one after another with no error handling of its own,
    ''' so each called routine is left to handle and report its own failures. The progress bar is
    ''' first set with 0 and 38, and then advanced with 1 and 0 after every step.
    ''' </summary>
    Public Sub Atualiza_Un_Transformador(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel)

        'Inicializando Progresso
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 38)

        ' There are exactly 38 step calls below, matching the 38 passed in the initializing call.
        ' Adding or removing a step means changing that number too, or the bar will stop short of
        ' or go past its end.
        Atualiza_Sub_Tabela_Tipo_Unidade(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Tabelas_Tipo_Transformador_Eq_Transformador_Un_Transformador(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Transformador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Unidade_Transformador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Posto_Transformacao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Configuracao_Circuito(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Situacao_Un_Transformador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' From this step on, the table argument is the unit table name with "_del" appended, not
        ' the base table name. Each routine therefore works on that suffixed table.
        Atualiza_Sub_Tabela_Tipo_Ligacao_Interna_Transformador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Primaria(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Secundaria(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Terciaria(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Corrente(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Capacidade_Elo_Fusivel(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Interrupcao_Assimetrica(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Tipo_Potencia_Aparente(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' The "_dlo" suffix is passed to every step through Atualiza_Sub_Tabela_Ponto_Notavel. The
        ' Pelo_Segmento_Media_Tensao and Pelo_Ponto_Notavel calls also get an empty final
        ' argument.
        Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' Each Atualiza_Tabelas_..._Pelo_... call runs just before the Atualiza_Sub_Tabela_...
        ' call for the same kind of data (electrical set, substation, feeder, region). Keep each
        ' pair together and in this order when changing the sequence.
        Atualiza_Tabelas_Conjunto_Eletrico_Pelo_Segmento_Media_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_dlo", "")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Conjunto_Eletrico(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Tabelas_Subestacao_Pelo_Segmento_Media_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_dlo", "")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Subestacao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Tabelas_Alimentador_Pelo_Segmento_Media_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_dlo", "")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Alimentador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Proprietario(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Tabelas_Regiao_Pelo_Ponto_Notavel(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_dlo", "")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Regiao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Sub_Tabela_Ponto_Notavel(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Un_Transformador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' These six steps take only the warnings box and update electrical set, substation and
        ' feeder data for transformer and sectionalizer equipment tied to transformer units. They
        ' run after the Sub_Tabela steps above.
        Atualiza_Tabelas_Conjunto_Eletrico_Eq_Transformador_Un_Transformador(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Tabelas_Subestacao_Eq_Transformador_Un_Transformador(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Tabelas_Alimentador_Eq_Transformador_Un_Transformador(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Tabelas_Conjunto_Eletrico_Eq_Seccionador_Un_Transformador(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Tabelas_Subestacao_Eq_Seccionador_Un_Transformador(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Tabelas_Alimentador_Eq_Seccionador_Un_Transformador(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)


        ' These three steps cover sectionalizer equipment linked to reactive compensator units.
        ' They sit inside this transformer-unit sequence and count toward the 38 progress steps.
        Atualiza_Tabelas_Conjunto_Eletrico_Eq_Seccionador_Un_Compensador_Reativo(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Tabelas_Subestacao_Eq_Seccionador_Un_Compensador_Reativo(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Tabelas_Alimentador_Eq_Seccionador_Un_Compensador_Reativo(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' Updates the links among transformer units, sectionalizer units and medium-voltage
        ' segments.
        Atualiza_Tabelas_Un_Transformador_Un_Seccionador_Segmento_Media_Tensao(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' The last two steps update installation-type data for sectionalizers and then
        ' transformers within transformer units. The final progress call brings the count to 38.
        Atualiza_Tabelas_Tipo_Instalacao_Eq_Seccionador_Un_Transformador(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Atualiza_Tabelas_Tipo_Instalacao_Eq_Transformador_Un_Transformador(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

    End Sub

End Module
