Imports Falcon_Sup
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModImportacao

#Region "Atualizando Integridade dos Objetos"
    ''' <summary>
    ''' Refreshes each lookup table that transformer records refer to, one after another, against
    ''' the BD_Falcon connection in Clas_Main.Integracao. Warnings go to txt_avisos, and the status
    ''' bar advances after each update.
    ''' </summary>
    Public Sub Atualiza_Eq_Transformador(ByRef txt_avisos As TextBox,
                                         ByRef Barra_Progresso As ToolStripProgressBar,
                                         ByRef Percentural As ToolStripStatusLabel,
                                         ByRef Informativo As ToolStripStatusLabel)

        ' Starts the bar at 0, with 28 passed as the second figure. Every later call passes 1 once
        ' a sub-table update has returned.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 28)
        'Atualizando Sub-Tabelas
        'Unidade
        ModConversao.Atualiza_Sub_Tabela_Un_Transformador(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador)
        ' Progress advances only after the update call returns, so the bar counts finished steps
        ' rather than the one still running.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Ligacao
        ModConversao.Atualiza_Sub_Tabela_Tipo_Ligacao_Transformador(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador)
        ' Each update receives the same txt_avisos box, so warnings from every sub-table go to one
        ' place in the order the calls are made. Reordering steps changes that order and what the
        ' bar shows at each point.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Ligacao_Interna
        ModConversao.Atualiza_Sub_Tabela_Tipo_Ligacao_Interna_Transformador(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador)
        ' Clas_Main.Integracao.BD_Falcon is read again at each call site, so every step uses
        ' whatever connection object Integracao holds when that step starts, not one captured at
        ' entry.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Ligacao_Nucleo
        ModConversao.Atualiza_Sub_Tabela_Tipo_Ligacao_Nucleo(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador)
        ' Nothing here catches errors. If any update throws, the exception leaves this sub, the
        ' remaining updates and their Progress_Bars calls are skipped, and the bar stays at the
        ' number of steps already finished.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Ligacao_Ventilacao
        ModConversao.Atualiza_Sub_Tabela_Tipo_Ligacao_Ventilacao(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador)
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Tap
        ModConversao.Atualiza_Sub_Tabela_Tipo_Tap(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador)
        ' Worked trace: after the start call with 0, the Unidade, Tipo_Ligacao,
        ' Tipo_Ligacao_Interna, Tipo_Ligacao_Nucleo, Tipo_Ligacao_Ventilacao and Tipo_Tap updates
        ' have each been followed by a call with 1, so six increments have been passed when this
        ' line runs.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Situacao_Eq_Transformador
        ModConversao.Atualiza_Sub_Tabela_Situacao_Eq_Transformador(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador)
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Posicao_Eq_Transformador
        ModConversao.Atualiza_Sub_Tabela_Posicao_Eq_Transformador(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador)
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Tap_Nivel
        ModConversao.Atualiza_Sub_Tabela_Tipo_Tap_Nivel(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador)
        ' Tipo_Tap_Nivel closes the opening run of nine updates that pass the plain
        ' CO_Table_Eq_Transformador name. The next update is the first to pass a suffixed name.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Classe_Tensao
        ModConversao.Atualiza_Sub_Tabela_Tipo_Classe_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del")
        ' From Tipo_Classe_Tensao through Perdas_Trafo, nine updates in a row pass
        ' CO_Table_Eq_Transformador & "_del" instead of the plain name. Changing or dropping the
        ' suffix changes which table name those updates are handed.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Potencia_Aparente
        ModConversao.Atualiza_Sub_Tabela_Tipo_Potencia_Aparente(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del")
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Tensao_Primaria
        ModConversao.Atualiza_Sub_Tabela_Tipo_Tensao_Primaria(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del")
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Tensao_Secundaria
        ModConversao.Atualiza_Sub_Tabela_Tipo_Tensao_Secundaria(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del")
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Tensao_Terciaria
        ModConversao.Atualiza_Sub_Tabela_Tipo_Tensao_Terciaria(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del")
        ' The tension updates run primary, secondary, then tertiary, and the phase-connection
        ' updates below follow the same order. All six pass the "_del" name.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Fase_Conexao_Primaria
        ModConversao.Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Primaria(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del")
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Fase_Conexao_Secundaria
        ModConversao.Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Secundaria(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del")
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Fase_Conexao_Terciaria
        ModConversao.Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Terciaria(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del")
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Perda_Trafo
        ModConversao.Atualiza_Sub_Tabela_Perdas_Trafo(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del")
        ' Perdas_Trafo is the last update in the "_del" run. The next update switches to a
        ' different suffix.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Distribuidora
        ModConversao.Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_dlo")
        ' From Distribuidora through Material_Almox, seven updates in a row pass
        ' CO_Table_Eq_Transformador & "_dlo". This is the only suffix these seven receive.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Conjunto_Eletrico
        ModConversao.Atualiza_Sub_Tabela_Conjunto_Eletrico(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_dlo")
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Subestação
        ModConversao.Atualiza_Sub_Tabela_Subestacao(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_dlo")
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Alimentador
        ModConversao.Atualiza_Sub_Tabela_Alimentador(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_dlo")
        ' Alimentador follows Distribuidora, Conjunto_Eletrico and Subestacao here, so warnings
        ' for those four sub-tables reach txt_avisos in that sequence.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Proprietario
        ModConversao.Atualiza_Sub_Tabela_Proprietario(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_dlo")
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Fabricante
        ModConversao.Atualiza_Sub_Tabela_Fabricante(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_dlo")
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Material_Almox
        ModConversao.Atualiza_Sub_Tabela_Material_Almox(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_dlo")
        ' Material_Almox ends the "_dlo" run. Every call after this point passes either the plain
        ' name or "_del".
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Transformador
        ModConversao.Atualiza_Sub_Tabela_Tipo_Transformador(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador)
        ' Tipo_Transformador goes back to the plain CO_Table_Eq_Transformador name, between the
        ' "_dlo" run and the two "_del" steps that follow.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Protecao
        ModConversao.Atualiza_Sub_Tabela_Tipo_Protecao(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del")
        ' Tipo_Protecao and the Tipo_Fases_Polos step below pass CO_Table_Eq_Transformador &
        ' "_del" again, like the run from Tipo_Classe_Tensao to Perdas_Trafo.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Fases_Polos
        ModConversao.Atualiza_Sub_Tabela_Tipo_Fases_Polos(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador & "_del")
        ' Tipo_Fases_Polos is the last "_del" step before the final update, which passes the plain
        ' name.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        'Tipo_Instalacao
        ModConversao.Atualiza_Sub_Tabela_Tipo_Instalacao_Eq_Transformador(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Eq_Transformador)
        ' This is the final progress call. After Tipo_Instalacao_Eq_Transformador, which passes
        ' the plain table name, the sub returns without setting the status labels any further, so
        ' whatever Progress_Bars shows after this increment stays on screen.
        Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

    End Sub

#End Region


End Module
