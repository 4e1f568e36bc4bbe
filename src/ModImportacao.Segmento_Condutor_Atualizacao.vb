' Refreshes a conductor-segment table in the Integracao.BD_Falcon database and derives a code
' string for each segment from lookup-table siglas. Atualiza_Segmento_Condutor runs a fixed
' sequence of sub-table updates on CO_Table_Segmento_Condutor and advances the progress bar after
' each one. It then builds the segment siglas and rebuilds the companion insulator table from the
' segment ids. The updates share Adodb_Connection and the database name, and they run strictly in
' the order they are called.
Imports System.Data.OleDb
Imports ADODB
Imports System
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sys.ModDic
Imports Microsoft.VisualBasic

Imports Falcon_Rel
Partial Public Module ModImportacao
    ''' <summary>
    ''' Looks up a sigla for each id with GetValorCampoTabela and joins them as formation sigla,
    ''' phase count, "#", then a segment part. Formation is looked up for ids above 0, but bitola
    ''' and material only for ids above 1, so id 1 leaves that sigla empty. Example with formation
    ''' sigla F, qtd_fases 3, phase bitola B, neutral bitola N, neutral material M and phase
    ''' material P: case 5 returns "F3#3x(1xB+NM)P".
    ''' </summary>
    Private Function Get_Sigla_Segmento_Condutor(ByVal id_formacao As Double, ByVal id_bitola_fas As Double, ByVal id_bitola_neu As Double, ByVal id_material_fas As Double, ByVal id_material_neu As Double, ByVal qtd_fases As Integer) As String
        Dim sg_formacao As String = ""
        Dim sg_bitola_fas As String = ""
        Dim sg_bitola_neu As String = ""
        Dim sg_material_fas As String = ""
        Dim sg_material_neu As String = ""
        Dim aux As String = ""
        Dim sg_segmento_cond As String = ""
        If id_formacao > 0 Then sg_formacao = GetValorCampoTabela("sigla", "condutor_formacao", "id=" & id_formacao, "SG", False)
        If id_bitola_fas > 1 Then sg_bitola_fas = GetValorCampoTabela("sigla", "condutor_bitola", "id=" & id_bitola_fas, "", False)
        If id_bitola_neu > 1 Then sg_bitola_neu = GetValorCampoTabela("sigla", "condutor_bitola", "id=" & id_bitola_neu, "", False)
        If id_material_fas > 1 Then sg_material_fas = GetValorCampoTabela("sigla", "condutor_material", "id=" & id_material_fas, "", False)
        If id_material_neu > 1 Then sg_material_neu = GetValorCampoTabela("sigla", "condutor_material", "id=" & id_material_neu, "", False)
        ' For formation 1 no case builds a segment part, so the result is only formation sigla,
        ' phase count and "#".
        Select Case id_formacao
            Case 1
                'rede pré cabeada não tem segmento, apenas subestações
            Case 3 '2x8

                ' A neutral bitola id of 1 marks a segment with no neutral, and the leading
                ' multiplier then counts one more conductor group. With the letters above, this
                ' gives "2x(1xB)P" without a neutral and "1x(1xB+NM)P" with one.
                If id_bitola_neu = 1 Then
                    sg_segmento_cond = "2x(1x" & sg_bitola_fas & ")" & sg_material_fas

                Else
                    sg_segmento_cond = "1x(1x" & sg_bitola_fas & "+" & sg_bitola_neu & sg_material_neu & ")" & sg_material_fas

                End If

            Case 4
                'converte 3x8
                If id_bitola_neu = 1 Then
                    sg_segmento_cond = "3x(1x" & sg_bitola_fas & ")" & sg_material_fas

                Else
                    sg_segmento_cond = "2x(1x" & sg_bitola_fas & "+" & sg_bitola_neu & sg_material_neu & ")" & sg_material_fas
                End If

            ' Always includes the neutral part, even when its siglas are empty, which yields
            ' "3x(1xB+)P".
            Case 5
                sg_segmento_cond = "3x(1x" & sg_bitola_fas & "+" & sg_bitola_neu & sg_material_neu & ")" & sg_material_fas
            Case Else

                ' The neutral part is added only when the neutral material sigla is not blank. For
                ' example, B, N, M, P gives "B(NM)P", but with no material it gives "BP".
                sg_segmento_cond = sg_bitola_fas & IIf(sg_material_neu.Trim <> "", "(" & sg_bitola_neu & sg_material_neu & ")", "") & sg_material_fas

        End Select
        Return sg_formacao & qtd_fases & "#" & sg_segmento_cond

    End Function
    ''' <summary>
    ''' Rebuilds the insulator table with exactly one row per segment row, copying the segment id.
    ''' Every other column is filled with the "not informed" or "not applicable" defaults shown in
    ''' the SELECT. It must run after the segment table is populated.
    ''' </summary>
    Private Sub Insert_Segmento_Condutor_Iso()
        Dim sql As String = "'"


        ' Deleting all rows first stops a rerun from leaving old rows or ids from a previous
        ' import beside the new ones.
        sql = "DELETE FROM " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Condutor_Iso & ";"
        Adodb_Connection.Execute(sql)

        sql = "ALTER TABLE " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Condutor_Iso & " AUTO_INCREMENT = 1;"
        Adodb_Connection.Execute(sql)

        sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Condutor_Iso & "( `id`, `id_tipo_classe_tensao`, `vl_tipo_classe_tensao`,`ds_tipo_classe_tensao`,`id_tipo_conjunto_isoladores`, `sg_tipo_conjunto_isoladores`,`ds_tipo_conjunto_isoladores`,`id_tipo_material_isoladores`,`sg_tipo_material_isoladores`,`ds_tipo_material_isoladores`,`id_tipo_composicao_isoladores`,`sg_tipo_composicao_isoladores`,`ds_tipo_composicao_isoladores`) (" & _
"SELECT `id`, 1, 0.00, 'Não informado',1, 'NA', 'Não se aplica',1,'NA','Não se aplica',1,'NA','Não se aplica' FROM " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Condutor & ")"
        Adodb_Connection.Execute(sql)


    End Sub


    ''' <summary>
    ''' The initial call passes 20, which equals the number of later Progress_Bars calls, each of
    ''' which passes 1. Adding or removing a step means changing that 20 too.
    ''' </summary>
    Public Sub Atualiza_Segmento_Condutor(ByRef txt_avisos As System.Windows.Forms.TextBox,
 ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar,
 ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel,
 ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel)

        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 20)

        Call Atualiza_Sub_Tabela_Tipo_Condutor(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Geometria(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Formacao(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Material_Fase_1(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Material_Fase_2(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Material_Fase_3(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Material_Neutro(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Isolacao_Fase_1(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Isolacao_Fase_2(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Isolacao_Fase_3(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Isolacao_Neutro(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Bitola_Fase_1(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Bitola_Fase_2(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Bitola_Fase_3(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Condutor_Bitola_Neutro(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' Builds the segment siglas only after all formation, material, isolation and bitola
        ' sub-tables have been updated, so the lookups see current values.
        Call Monta_Segmento_Condutor_Sigla(txt_avisos)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        ' Placed after the segment rows are complete, because it copies their ids; the steps that
        ' follow update the segment table again.
        Insert_Segmento_Condutor_Iso()
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Material_Almox_Fase(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

        Call Atualiza_Sub_Tabela_Material_Almox_Neutro(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Call Atualiza_Sub_Tabela_Tipo_Classe_Tensao(txt_avisos, Integracao.BD_Falcon, CO_Table_Segmento_Condutor)
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

    End Sub
End Module
