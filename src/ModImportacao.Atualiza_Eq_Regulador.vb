' Refreshes, in a fixed sequence, each lookup and domain sub-table tied to the regulator equipment
' table, then the Descricao key field, and advances the status-bar progress after every step.
' Every table step gets the same warnings text box, the database object at
' Clas_Main.Integracao.BD_Falcon, and a table name built from Clas_Objetos.CO_Table_Eq_Regulador.
' The name is used as is for unit, type, situation and position, with "_del" appended for the
' electrical-rating lookups and "_dlo" for the domain tables. The steps run one after another with
' no checks between them, and the Descricao update comes last.
Imports Falcon_Dic
Imports Falcon_Sup

Partial Public Module ModImportacao


    ''' <summary>
    ''' The four parameters are ByRef but are only passed along. txt_avisos goes to every update
    ''' step, while the progress bar and the two status labels go only to Progress_Bars.
    ''' </summary>
    Sub Atualiza_Eq_Regulador(ByRef txt_avisos As TextBox,
                              ByRef Barra_Progresso As ToolStripProgressBar,
                              ByRef Percentural As ToolStripStatusLabel,
                              ByRef Informativo As ToolStripStatusLabel)


        '###################################################################################################################

        '1) TABELA "EQ_REGULADOR"

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 20)

        '1.1 UNIDADE DE MEDIDA

        Atualiza_Sub_Tabela_Un_Regulador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador)

        ' Every later Progress_Bars call with arguments 1, 0 follows exactly one update step.
        ' There are twenty such calls, matching the 20 given in the opening call, so adding or
        ' removing a step means changing that figure to keep the two counts equal.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '1.2 TIPO DO EQUIPAMENTO

        Atualiza_Sub_Tabela_Tipo_Eq_Regulador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '1.3 SITUAÇÃO DO EQUIPAMENTO

        Atualiza_Sub_Tabela_Situacao_Eq_Regulador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '1.4 POSIÇÃO NORMAL

        Atualiza_Sub_Tabela_Posicao_Eq_Regulador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador)

        ' This closes section 1, where all four steps use the unsuffixed regulator table name.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '###################################################################################################################

        '2) TABELA "EQ_REGULADOR" ==> "EQ_REGULADOR_DEL"

        '2.1 TIPO DE CLASSE DE TENSÃO

        Atualiza_Sub_Tabela_Tipo_Classe_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_del")

        ' Each step in section 2 (2.1 to 2.8) uses the same table name with "_del" appended.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '2.2 TIPO DE POTÊNCIA APARENTE

        Atualiza_Sub_Tabela_Tipo_Potencia_Aparente(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_del")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '2.3 TIPO DE CORRENTE

        Atualiza_Sub_Tabela_Tipo_Corrente(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_del")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '2.4 DEFINIÇÃO DE FASES E POLOS

        Atualiza_Sub_Tabela_Tipo_Fases_Polos(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_del")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '2.5 TIPOS DE FASE DE CONEXÃO PRIMÁRIA

        Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Primaria(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_del")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '2.6 TIPOS DE FASE DE CONEXÃO SECUNDÁRIA

        Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Secundaria(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_del")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '2.7 ATUALIZAÇÃO DA RELAÇÃO DE CORRENTE

        Atualiza_Sub_Tabela_Relacao_Corrente(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_del", "")

        ' The Relacao_Corrente step and the Relacao_Potencia step that follows are the only steps
        ' given a fourth argument. Both receive an empty string.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '2.8 ATUALIZAÇÃO DA RELAÇÃO DE POTÊNCIA

        Atualiza_Sub_Tabela_Relacao_Potencia(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_del", "")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '###################################################################################################################

        '3) TABELAS DE DOMÍNIO

        '3.1.1 TABELA DO DOMÍNIO "DISTRIBUIDORA"

        Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_dlo")

        ' The seven domain-table steps in 3.1 use the table name with "_dlo" appended instead of
        ' "_del".
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '3.1.2 TABELA DO DOMÍNIO "CONJUNTO_ELÉTRICO"

        Atualiza_Sub_Tabela_Conjunto_Eletrico(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_dlo")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '3.1.3 TABELA DO DOMÍNIO "SUBESTACAO"

        Atualiza_Sub_Tabela_Subestacao(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_dlo")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '3.1.4 TABELA DO DOMÍNIO "ALIMENTADOR"

        Atualiza_Sub_Tabela_Alimentador(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_dlo")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '3.1.5 TABELA DO DOMÍNIO "PROPRIETÁRIO"

        Atualiza_Sub_Tabela_Proprietario(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_dlo")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '3.1.6 TABELA DO DOMÍNIO "FABRICANTE"

        Atualiza_Sub_Tabela_Fabricante(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_dlo")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '3.1.7 TABELA DO DOMÍNIO "MATERIAL_ALMOX"

        Atualiza_Sub_Tabela_Material_Almox(txt_avisos, Clas_Main.Integracao.BD_Falcon, Clas_Objetos.CO_Table_Eq_Regulador & "_dlo")

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        '3.2 CAMPO-CHAVE "DESCRICAO"

        Atualiza_Descricao_Eq_Regulador(txt_avisos)

        ' The Descricao update just above receives only the warnings box, not the database object
        ' or a table name. This last increment is the twentieth, reaching the total set at the
        ' start.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

    End Sub

End Module
