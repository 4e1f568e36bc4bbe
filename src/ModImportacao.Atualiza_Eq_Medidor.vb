' Refreshes the meter-equipment data through sixteen steps run in a fixed order, updating the
' progress controls after each one. Fifteen steps call ModConversao sub-table routines with the
' same message box, Integracao.BD_Falcon and CO_Table_Eq_Medidor. The last step updates the meter
' descriptions. All four UI controls are passed in, and the routine keeps no state of its own.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports ADODB
Imports Microsoft.VisualBasic.FileIO
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel
Imports Falcon_Sys
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Erro
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Error
Imports Falcon_Sup.Mod_Data
Imports Falcon_Sup.Mod_String

Partial Public Module ModImportacao

#Region "Atualiza Eq Medidor"

    ''' <summary>
    ''' Each control is passed ByRef, but only the progress calls and the warnings box use them, and
    ''' none of them is reassigned here. Steps run one after another, and nothing here catches an
    ''' error, so a failing step stops the steps after it.
    ''' </summary>
    Public Sub Atualiza_Eq_Medidor(ByRef txt_avisos As TextBox,
                                   ByRef Barra_Progresso As ToolStripProgressBar,
                                   ByRef Percentural As ToolStripStatusLabel,
                                   ByRef Informativo As ToolStripStatusLabel)

        ' The 16 passed here matches the sixteen update calls below, and each of those calls is
        ' followed by a Progress_Bars call with 1. Adding or removing a step means changing this
        ' count too.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 16)

        ' Every sub-table call gets the same three arguments, so messages go to one box, all work
        ' uses one database handle, and every call targets the meter table.
        ModConversao.Atualiza_Sub_Tabela_Tipo_Unidade(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        ' Advances the progress by one after the first step, and the same pattern repeats after
        ' each later step.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Tipo_Eq_Medidor(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Fabricante(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Proprietario(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Situacao_Eq_Medidor(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Tipo_Fase_Conexao(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Tipo_Fases_Polos(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Grandeza_Medida_Eq_Medidor(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Modulo_Corte_Eq_Medidor(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Modulo_Display_Eq_Medidor(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Tipo_Comunicacao_Eq_Medidor(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Tipo_Tensao(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Tipo_Corrente_Nominal(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Tipo_Corrente_Maxima(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ModConversao.Atualiza_Sub_Tabela_Material_Almox(txt_avisos, Integracao.BD_Falcon, CO_Table_Eq_Medidor)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ' Unlike the earlier steps, this call gets only the warnings box. It runs after all
        ' fifteen sub-table passes.
        ModConversao.Atualiza_Descricao_Eq_Medidor(txt_avisos)

        ' This final advance brings the count to sixteen, matching the total set at the start.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

    End Sub

#End Region

End Module
