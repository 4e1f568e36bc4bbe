' Brings the low-voltage segment table in the Falcon database up to date after an import by
' running sixteen sub-table and related-table updates in a fixed order. Each update receives the
' same warnings text box, the shared database handle `Integracao.BD_Falcon` and the table constant
' `CO_Table_Segmento_Baixa_Tensao`. A progress-bar call comes before every update and one more
' follows the last, so the status strip advances step by step as the work proceeds.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main

Partial Public Module ModImportacao

    ''' <summary>
    ''' The three status-strip controls are only handed on to `Progress_Bars`, and the text box only
    ''' to the update routines; none of the parameters is reassigned here.
    ''' </summary>
    Public Sub Atualiza_Segmento_Baixa_Tensao(ByRef txt_avisos As TextBox,
                                              ByRef Barra_Progresso As ToolStripProgressBar,
                                              ByRef Percentural As ToolStripStatusLabel,
                                              ByRef Informativo As ToolStripStatusLabel)

        'atualiza os dados de tipo das Barras
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 16)
        ' The first progress call passes 0 and 16, and 16 equals the number of later progress
        ' calls passing 1 and 0: fifteen before the following updates and one after the last.
        ' Adding or removing a step should keep these two counts in step.
        Call ModConversao.Atualiza_Sub_Tabela_Tipo_Natureza_Segmento(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao)
        'atualiza os dados de tipo Jumper de segmento
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call ModConversao.Atualiza_Sub_Tabela_Tipo_Jumper_Segmento(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao)
        'atualiza os dados de tipo Trecho de segmento
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call ModConversao.Atualiza_Sub_Tabela_Tipo_Trecho_Segmento(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao)

        '------------------------------------------------------------------------------------------------------------
        'atualiza os condutores de segmento
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' From here the updates move from segment type data to conductor, connection, owner,
        ' region and notable-point references of the same table.
        Call ModConversao.Atualiza_Sub_Tabela_Segmento_Condutor(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao)
        'atualiza os dados de tipo Conexao
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call ModConversao.Atualiza_Sub_Tabela_Tipo_Fase_Conexao(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao)
        'atualiza Proprietario
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call ModConversao.Atualiza_Sub_Tabela_Proprietario(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao)
        'atualiza Regiao
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call ModConversao.Atualiza_Sub_Tabela_Regiao(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao)
        'atualiza o ponto notavel 1
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call ModConversao.Atualiza_Sub_Tabela_Ponto_Notavel_1(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao)
        'atualiza o ponto notavel 2
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call ModConversao.Atualiza_Sub_Tabela_Ponto_Notavel_2(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao)
        'atualiza o distribuidora
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call ModConversao.Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao)

        '------------------------------------------------------------------------------------------------------------
        'atualiza a unidade transformadora
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' The three updates that follow relate rows through the `id_un_transformador` column, so
        ' they are placed after this transformer-unit update.
        Call ModConversao.Atualiza_Sub_Tabela_Un_Transformador(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao)
        'atualiza o conjunto eletrico pela unidade transformadora
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' The last argument is a SQL join condition with backtick-quoted identifiers, matching the
        ' segment row's `id_un_transformador` against the `id` of the other table; the same
        ' condition is passed to the substation and feeder updates below.
        Call ModConversao.Atualiza_Tabelas_Conjunto_Eletrico_Pelo_Un_Transformador(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao, "a.`id_un_transformador` = b.`id`")
        'atualiza a subestacao pela unidade transformadora
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' Uses the same transformer-unit join as the electrical-set update above, this time for
        ' the substation reference.
        Call ModConversao.Atualiza_Tabelas_Subestacao_Pelo_Un_Transformador(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao, "a.`id_un_transformador` = b.`id`")
        'atualiza o alimentador pela unidade transformadora
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' Uses the same transformer-unit join for the feeder reference, the last of the three
        ' steps that go through the transformer unit.
        Call ModConversao.Atualiza_Tabelas_Alimentador_Pelo_Un_Transformador(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao, "a.`id_un_transformador` = b.`id`")
        'atualiza o tipo de instalacao
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call ModConversao.Atualiza_Sub_Tabela_Tipo_Instalacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao)
        'atualiza o tipo de fases e polos
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call ModConversao.Atualiza_Sub_Tabela_Tipo_Fases_Polos(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Baixa_Tensao)
        ' This final advance has no update after it, so the sixteenth step is counted only once
        ' the phase and pole update has returned.
        Call Falcon_Sup.Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
    End Sub


End Module
