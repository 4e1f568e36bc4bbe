' Refreshes the lookup data tied to the medium-voltage segment table in the BD_Falcon database
' through a fixed series of ModConversao calls. A single public routine runs them one after
' another and advances a status-bar progress indicator after each step. Every step gets the same
' warnings text box and the database object from clas_main.integracao. The steps have no error
' handling, so a failing step ends the whole run.
Imports Falcon_Sup
Imports Falcon_Dic

Partial Public Module ModImportacao

    ''' <summary>
    ''' The progress bar, percentage label and info label are only handed to Progress_Bars and are
    ''' never reassigned here, so passing them ByRef has no visible effect in this routine.
    ''' </summary>
    Public Sub Atualiza_Segmento_Media_Tensao(ByRef txt_avisos As System.Windows.Forms.TextBox, ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar, ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel, ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel)
        '================================================================
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 17)
        ' The sub-table refreshes from here on all take the segment table and the warnings box, so
        ' any messages a step writes go to the same control.
        Call ModConversao.Atualiza_Sub_Tabela_Tipo_Natureza_Segmento(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Tipo_Jumper_Segmento(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Tipo_Trecho_Segmento(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Segmento_Condutor(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Tipo_Fase_Conexao(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Proprietario(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Regiao(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Ponto_Notavel_1(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Ponto_Notavel_2(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Distribuidora(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Conjunto_Eletrico(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Subestacao(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Alimentador(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Un_Seccionador(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        ' This step differs from the others: it works on the notable-point table and passes a join
        ' condition that matches a point's id to the segment's id_ponto_notavel_1 column. It runs
        ' after both notable-point refreshes and the electrical-set refresh.
        Call ModConversao.Atualiza_Tabelas_Conjunto_Eletrico_Pelo_Segmento_Media_Tensao(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Ponto_Notavel, "a.`id` = b.`id_ponto_notavel_1`")
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call ModConversao.Atualiza_Sub_Tabela_Tipo_Instalacao(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        ' This is the last step. After its increment the bar has taken 17 steps of 1 from its
        ' start value of 0.
        Call ModConversao.Atualiza_Sub_Tabela_Tipo_Fases_Polos(txt_avisos, clas_main.integracao.BD_Falcon, Clas_Objetos.CO_Table_Segmento_Media_Tensao)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
    End Sub

End Module
