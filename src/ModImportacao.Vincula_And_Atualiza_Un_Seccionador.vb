' Fills in the links and lookup columns of the sectioning-unit tables in the Falcon database
' during import, writing status messages to a text box through Seta_Avisos.
' Vincula_Eq_Seccionador_Un_Seccionador copies unit data onto equipment rows whose old unit id
' matches, using one multi-table UPDATE inside a transaction. Atualiza_Un_Seccionador runs a fixed
' sequence of sub-table updates against CO_Table_Un_Seccionador and its "_del" and "_dlo"
' companions, advancing the status-bar progress after each step.
Imports System.Runtime.InteropServices.Marshal
Imports ADODB
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head

Partial Public Module ModImportacao

#Region "Tratamento das Unidades de Seccionamento (Libxxx)"

    ''' <summary>
    ''' Equipment rows are matched to units by comparing e.id_antigo_un_seccionador with
    ''' u.id_antigo, and the unit's id, instalacao and descricao are copied in; for example, an
    ''' equipment row holding 42 and a unit with id_antigo 42 and id 7 ends with id_un_seccionador
    ''' 7. Rows with no matching unit are left unchanged.
    ''' </summary>
    Public Sub Vincula_Eq_Seccionador_Un_Seccionador(ByRef txt_avisos As TextBox)
        ' Declared outside the Try so the Catch can include whatever statement had been built; if
        ' the failure happens before the UPDATE is assembled, the message carries no SQL.
        Dim SQL As String = ""
        Dim Tab_Aux As Recordset = New Recordset
        Try
            ' The explicit transaction lets the Catch roll back a partially applied UPDATE, so
            ' equipment rows are never left half linked.
            Adodb_Connection.Execute("START TRANSACTION")
            Seta_Avisos(txt_avisos, "Vinculando Equipamento na Unidade de Instalação")
            SQL = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & " `e`, " & _
                               Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador & " `u` " & _
                  "SET `e`.`id_un_seccionador` = `u`.`id`, " & _
                      "`e`.`in_un_seccionador` = `u`.`instalacao`, " & _
                      "`e`.`ds_un_seccionador` = `u`.`descricao`  " & _
                  "WHERE `e`.`id_antigo_un_seccionador` = `u`.`id_antigo` "
            Adodb_Connection.Execute(SQL)
            Adodb_Connection.Execute("COMMIT")
            Seta_Avisos(txt_avisos, "Vinculando Equipamento na Unidade de Instalação finalizado")
        Catch ex As Exception
            ' When the connection's Errors collection has entries, the last one's Description is
            ' reported instead of the .NET exception text.
            If Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL)
            End If
            ' Runs after the error is shown, undoing everything since START TRANSACTION.
            Adodb_Connection.Execute("ROLLBACK")
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Each step is a separate call with no Try here, so an exception escaping any callee stops
    ''' every step after it. The order is fixed: lookups on the base table, then the "_del" table,
    ''' then the "_dlo" table, then old-id resolution and the equipment/unit links.
    ''' </summary>
    Public Sub Atualiza_Un_Seccionador(ByRef txt_avisos As TextBox, _
                                       ByRef Barra_Progresso As ToolStripProgressBar, _
                                       ByRef Percentural As ToolStripStatusLabel, _
                                       ByRef Informativo As ToolStripStatusLabel)

        ' The initial call passes 27 in its fifth parameter; every later call passes only the
        ' three status controls, advancing the indicator once per step.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, , 27)

        ' These first six updates target CO_Table_Un_Seccionador itself.
        Atualiza_Sub_Tabela_Tipo_Grupo_Tensao(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Sub_Tabela_Tipo_Unidade(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Sub_Tabela_Situacao_Un_Seccionador(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Sub_Tabela_Tipo_Posicao_Normal_Operacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Sub_Tabela_Tipo_Posicao_Estado_Operacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Sub_Tabela_Un_Transformador(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        '2.1.3.06
        Atualiza_Sub_Tabela_Tipo_Classe_Tensao(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        '2.1.3.07
        Atualiza_Sub_Tabela_Tipo_Meio_Isolante(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        '2.1.3.08
        Atualiza_Sub_Tabela_Tipo_Capacidade_Elo_Fusivel(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        '2.1.3.09
        Atualiza_Sub_Tabela_Tipo_Corrente(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        ' Lookups from here through Tipo_Fase_Conexao read from the "_del" companion table.
        Atualiza_Sub_Tabela_Interrupcao_Assimetrica(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Sub_Tabela_Tipo_Bypass(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        '2.1.9.05
        Atualiza_Sub_Tabela_Tipo_Fase_Conexao(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        ' From here, steps use the "_dlo" companion table.
        Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        ' The condition string is passed through unchanged: it pairs row a's id_ponto_notavel_2
        ' and posicao_2 with row b's id_ponto_notavel_1 and posicao_1. The same string is reused
        ' for the subestacao and alimentador calls that follow.
        Atualiza_Tabelas_Conjunto_Eletrico_Pelo_Segmento_Media_Tensao(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_dlo", "a.`id_ponto_notavel_2` = b.`id_ponto_notavel_1` AND a.`posicao_2` = b.`posicao_1`")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Tabelas_Subestacao_Pelo_Segmento_Media_Tensao(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_dlo", "a.`id_ponto_notavel_2` = b.`id_ponto_notavel_1` AND a.`posicao_2` = b.`posicao_1`")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Tabelas_Alimentador_Pelo_Segmento_Media_Tensao(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_dlo", "a.`id_ponto_notavel_2` = b.`id_ponto_notavel_1` AND a.`posicao_2` = b.`posicao_1`")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        '2.1.9.14
        Atualiza_Sub_Tabela_Proprietario(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        '2.1.9.17
        Atualiza_Sub_Tabela_Regiao(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Sub_Tabela_Ponto_Notavel_Carga(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Sub_Tabela_Ponto_Notavel_Fonte(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        ' The same routine is called again further down with CO_Table_Alimentador, after the three
        ' Eq_Seccionador_Un_Seccionador updates.
        Atualiza_Tabelas_Un_Seccionador_Pelo_Id_Antigo(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        ' These three updates take only the text box, with no database or table argument.
        Atualiza_Tabelas_Conjunto_Eletrico_Eq_Seccionador_Un_Seccionador(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Tabelas_Subestacao_Eq_Seccionador_Un_Seccionador(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Tabelas_Alimentador_Eq_Seccionador_Un_Seccionador(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Tabelas_Un_Seccionador_Pelo_Id_Antigo(txt_avisos, Integracao.BD_Falcon, CO_Table_Alimentador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        Atualiza_Tabelas_Tipo_Instalacao_Eq_Seccionador_Un_Seccionador(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

        '2.3.2.02
        Atualiza_Sub_Tabela_Tipo_Controle(txt_avisos, Integracao.BD_Falcon, CO_Table_Un_Seccionador & "_del")
        ' The last step returns to the "_del" table for the Tipo_Controle lookup.
        Progress_Bars(Barra_Progresso, Percentural, Informativo)

    End Sub

#End Region

End Module
