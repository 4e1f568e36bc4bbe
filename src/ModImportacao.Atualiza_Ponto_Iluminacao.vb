Imports System.Windows.Forms
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModImportacao

#Region "PONTO DE ILUMINAÇÃO"
    ''' <summary>
    ''' Refreshes every lookup table used by street-lighting points, one step at a time, against the
    ''' same database, Integracao.BD_Falcon, and the same warnings text box.
    ''' </summary>
    Public Sub Atualiza_Ponto_Iluminacao(ByRef txt_avisos As System.Windows.Forms.TextBox, ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar, ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel, ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel)
        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 28)

        'ATUALIZA A SUB TABELA TIPO GRUPO TENSAO DA TABELA PONTO DE ILUMINAÇÃO
        Call Atualiza_Sub_Tabela_Tipo_Grupo_Tensao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao)

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A SUB TABELA TIPO CLASSE DA TABELA PONTO DE ILUMINAÇÃO
        Call Atualiza_Sub_Tabela_Tipo_Classe(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao)

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A SUB TABELA TIPO CLASSE SUB DA TABELA PONTO DE ILUMINAÇÃO
        Call Atualiza_Sub_Tabela_Tipo_Classe_Sub(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao)

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A SUB TABELA TIPO GRUPO TARIFARIO DA TABELA PONTO DE ILUMINAÇÃO
        Call Atualiza_Sub_Tabela_Tipo_Grupo_Tarifario(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao)

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A SUB TABELA SITUACAO DA TABELA PONTO DE ILUMINAÇÃO
        Call Atualiza_Sub_Tabela_Situacao_Ponto_Iluminacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao)

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A SUB TABELA TIPO POSICAO PONTO ILUMINACAO
        Call Atualiza_Sub_Tabela_Posicao_Ponto_Iluminacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao)

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA DE TIPO FASE CONEXAO
        Call Atualiza_Sub_Tabela_Tipo_Fase_Conexao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_del")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA DE TIPO TENSAO 
        Call Atualiza_Sub_Tabela_Tipo_Tensao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_del")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA AS TABELAS DE TIPO EQ. PARTIDA
        Call Atualiza_Sub_Tabela_Tipo_Eq_Partida_Iluminacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_del")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA DE TIPO POTENCIA ILUMINACAO
        Call Atualiza_Sub_Tabela_Tipo_Potencia_Iluminacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_del")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA TIPO CONTROLE ILUMINACAO
        Call Atualiza_Sub_Tabela_Tipo_Controle_Iluminacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_del")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA DE TIPO LAMPADA
        Call Atualiza_Sub_Tabela_Tipo_Lampada(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_del")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA DE TIPO BRACO
        Call Atualiza_Sub_Tabela_Tipo_Braco_Luminaria(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_del")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA DE TIPO LUMINARIA
        Call Atualiza_Sub_Tabela_Tipo_Luminaria(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_del")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA DE DISTRIBUIDORA
        Call Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_dlo")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA DE CONJUNTO ELETRICO
        Call Atualiza_Sub_Tabela_Conjunto_Eletrico(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_dlo")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA DE SUBESTACAO
        Call Atualiza_Sub_Tabela_Subestacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_dlo")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA DE ALIMENTADOR (CIRCUITO DE MEDIA TENSAO)
        Call Atualiza_Sub_Tabela_Alimentador(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_dlo")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA DE UN_TRANSFORMADOR(TRANSFORMADOR)
        Call Atualiza_Sub_Tabela_Un_Transformador(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_dlo")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA DE PROPRIETARIO
        Call Atualiza_Sub_Tabela_Proprietario(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_dlo")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A SUB TABELA REGIAO
        Call Atualiza_Sub_Tabela_Regiao(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_dlo")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA DE PONTO NOTAVEL (CORREIO)
        Call Atualiza_Sub_Tabela_Ponto_Notavel(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_dlo")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A SUB TABELA CEP UF
        Call Atualiza_Sub_Tabela_Cep_Uf(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_dlo")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A SUB TABELA CEP CIDADE
        Call Atualiza_Sub_Tabela_Cep_Cidade(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_dlo")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A SUB TABELA CEP DISTRITO
        Call Atualiza_Sub_Tabela_Cep_Distrito(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_dlo")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A SUB TABELA BAIRRO DLO DA TABELA PONTO DE ILUMINAÇÃO
        Call Atualiza_Sub_Tabela_Cep_Bairro(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_dlo")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A SUB TABELA LOGRADOURO DLO DA TABELA PONTO DE ILUMINAÇÃO
        Call Atualiza_Sub_Tabela_Cep_Logradouro(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao & "_dlo")

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A SUB TABELA TIPO SISTEMA ATENDIMENTO
        Call Atualiza_Sub_Tabela_Tipo_Sistema_Atendimento(txt_avisos, Integracao.BD_Falcon, CO_Table_Ponto_Iluminacao)

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        'ATUALIZA A TABELA TIPO TENSAO
        Call Atualiza_Tipo_Tensao_Ponto_Iluminacao_Un_Transformador(txt_avisos)

        'CARREGA A BARRA DE PROGRESSO
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
    End Sub
#End Region

End Module
