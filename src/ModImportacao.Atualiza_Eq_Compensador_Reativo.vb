' Runs the import for one equipment table as a fixed sequence of eighteen steps against
' Integracao.BD_Falcon, and reports progress after each one. Seventeen sub-table routines each get
' the warnings TextBox, the database and a table name built from CO_Table_Eq_Compensador_Reativo.
' The name is used bare for the first five, with "_del" appended for the next five and with "_dlo"
' for the last seven. A final description update then runs with only the warnings box. The three
' status-bar controls go to Progress_Bars around every step, so the order of the calls sets the
' order of the progress readout.
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModImportacao

    ''' <summary>
    ''' Of the parameters, only txt_avisos reaches the update routines. The progress bar and the two
    ''' status labels are only ever passed on to Progress_Bars.
    ''' </summary>
    Public Sub Atualiza_Eq_Compensador_Reativo(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel)

        ' The opening call passes 0 and 18. Eighteen is the number of later Progress_Bars calls
        ' that each pass 1, so adding or removing a step means changing this total too.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 18)

        '***************** Primeira sub-tabela *********************
        Atualiza_Sub_Tabela_Un_Compensador_Reativo(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo)
        ' No result from the step is checked here. The next step runs whatever the previous one
        ' wrote to txt_avisos.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Segunda sub-tabela *********************
        Atualiza_Sub_Tabela_Tipo_Compensador_Reativo(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Terceira sub-tabela *********************
        Atualiza_Sub_Tabela_Situacao_Eq_Compensador_Reativo(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Quarta sub-tabela *********************
        Atualiza_Sub_Tabela_Posicao_Eq_Compensador_Reativo(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Quinta sub-tabela *********************
        Atualiza_Sub_Tabela_Tipo_Eq_Compensador_Reativo(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Sexta sub-tabela *********************
        Atualiza_Sub_Tabela_Tipo_Classe_Tensao(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Sétima sub-tabela *********************
        Atualiza_Sub_Tabela_Tipo_Capacidade_Elo_Fusivel(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Oitava sub-tabela *********************
        Atualiza_Sub_Tabela_Tipo_Potencia_Reativa(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Nona sub-tabela *********************
        Atualiza_Sub_Tabela_Tipo_Tensao(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Décima sub-tabela *********************
        Atualiza_Sub_Tabela_Tipo_Fase_Conexao(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo & "_del")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Décima primeira sub-tabela *********************
        Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Décima segunda sub-tabela *********************
        Atualiza_Sub_Tabela_Conjunto_Eletrico(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Décima terceira sub-tabela *********************
        Atualiza_Sub_Tabela_Subestacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Décima quarta sub-tabela *********************
        Atualiza_Sub_Tabela_Alimentador(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Décima quinta sub-tabela *********************
        Atualiza_Sub_Tabela_Proprietario(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Décima sexta sub-tabela *********************
        Atualiza_Sub_Tabela_Fabricante(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Décima sétima sub-tabela *********************
        Atualiza_Sub_Tabela_Material_Almox(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Compensador_Reativo & "_dlo")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '***************** Última sub-tabela *********************
        Atualiza_Descricao_Eq_Compensador_Reativo(txt_avisos)
        ' This is the eighteenth increment of 1, which brings the count up to the total of 18
        ' given at the start.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

    End Sub

End Module
