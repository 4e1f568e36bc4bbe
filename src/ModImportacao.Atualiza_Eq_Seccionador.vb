' Refreshes the lookup sub-tables tied to the seccionador equipment table in the Falcon database,
' one routine per sub-table, and then updates the equipment descriptions. The controls received
' from the caller are handed on unchanged: the warnings text box goes to every update routine, and
' the three status-strip controls go to Progress_Bars between steps. The calls run strictly in
' sequence on the same database reference, so a later step always sees the results of the earlier
' ones.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModImportacao
    ''' <summary>
    ''' Every parameter is ByRef, but this routine never reassigns them; it only forwards them.
    ''' Steps are called in sequence with no error handling here, so an exception in one step stops
    ''' all the steps after it.
    ''' </summary>
    Public Sub Atualiza_Eq_Seccionador(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel)

        ' The 27 passed here equals the number of update calls below, 10 on the plain table name,
        ' 9 on the "_del" name, 7 on the "_dlo" name and the final description update. Each of
        ' those calls is followed by a Progress_Bars call with 1 and 0, so a step added or removed
        ' should be matched by a change to this count.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 27)
        ' The first ten steps pass the table name constant exactly as defined, with no suffix.
        Call Atualiza_Sub_Tabela_Tipo_Local_Eq_Seccionador(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Un_Seccionador(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Un_Transformador(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Un_Compensador_Reativo(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Un_Regulador(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Eq_Seccionador(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Seccionador(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' Unlike its neighbours, this routine takes a fourth argument, passed here as an empty
        ' string.
        Call Atualiza_Sub_Tabela_Relacao_Corrente(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador, "")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Situacao_Eq_Seccionador(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Posicao_Eq_Seccionador(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' From here through the fase conexao step, nine routines receive the table name with
        ' "_del" appended rather than the bare name.
        Call Atualiza_Sub_Tabela_Tipo_Classe_Tensao(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Meio_Isolante(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Capacidade_Elo_Fusivel(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Capacidade_Interrupcao(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Corrente(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Interrupcao_Assimetrica(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Controle(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Fases_Polos(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Fase_Conexao(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' The next seven routines, from distribuidora through material almox, receive the table
        ' name with "_dlo" appended.
        Call Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Conjunto_Eletrico(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Subestacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Alimentador(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Proprietario(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Fabricante(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Material_Almox(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Seccionador & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' Takes only the warnings box, with no database or table argument, and runs only after all
        ' 26 sub-table updates have been called.
        Call Atualiza_Descricao_Eq_Seccionador(txt_avisos)
        ' This is the 27th and last step call, which brings the step calls level with the count of
        ' 27 set at the start.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)


    End Sub


End Module
