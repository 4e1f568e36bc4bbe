' Refreshes consumer-unit data and derives account numbers for a zone/book pair.
' Atualiza_Un_Consumidor runs a fixed sequence of sub-table updates against
' Clas_Main.Integracao.BD_Falcon. It first updates the consumer-unit table, then its "_dlo"
' companion, then a few multi-table updates. It reports each step to the caller's progress widgets
' and passes the warnings textbox to every update. Get_Zona_Livro_Conta reads the largest existing
' account number for a zone and book from MySQL and returns the next one as a six-digit string.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports ADODB

Imports Falcon_Sup
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Mod_Head

Partial Public Module ModImportacao

#Region "Utilitárias"

    ''' <summary>
    ''' Returns the next account number for the given zone and book, zero-padded to six digits. If
    ''' zona or livro is not numeric, no query runs and the result is "000001". The same happens
    ''' when the query fails or the recordset is not open. Example: zona "7", livro "3" and a
    ''' highest stored conta of 41 give "000042".
    ''' </summary>
    Private Function Get_Zona_Livro_Conta(ByVal table_name As String, ByVal zona As String, ByVal livro As String) As String
        Dim wconta As Integer = 1
        Dim sSql As String = ""

        Dim rstLeitura As Recordset = New Recordset

        ' Both values go through Convert.ToInt64 and are then re-padded, so "7" and "007" match
        ' the same zone. Right keeps only the last 3 digits for zona and the last 2 for livro. A
        ' zone of 1234 is therefore searched as '234'.
        If IsNumeric(zona) And IsNumeric(livro) Then

            ' Adding 0 to `conta` makes MySQL compare the values as numbers. Without it, the
            ' maximum of '9' and '10' would be '9' by text order.
            sSql = "SELECT MAX(`conta`+0) `conta` " & _
                   "FROM " & table_name & " " & _
                   "WHERE `zona` = '" & Right(StrDup(3, "0") & Convert.ToInt64(zona), 3) & "'" & _
                   "    AND livro = '" & Right(StrDup(2, "0") & Convert.ToInt64(livro), 2) & "'"

            ' wconta starts at 1, so any path that skips the read still returns "000001".
            If Clas_MySQL.Query_Consult(sSql, rstLeitura, True, True) Then
                With rstLeitura
                    If .State = ADODB.ObjectStateEnum.adStateOpen Then
                        ' MAX always yields one row. That row holds NULL when no record has this
                        ' zone and book, so NULL counts as 0 and the result becomes 1.
                        If .RecordCount > 0 Then
                            'conta 
                            wconta = IIf(IsDBNull(.Fields("conta").Value), 0, .Fields("conta").Value)
                            wconta += 1
                        End If
                        ' The recordset is closed only when it was opened. A failed query leaves
                        ' nothing to close.
                        .Close()
                    End If
                End With
            End If
        End If

        ' Pads to six characters and keeps the rightmost six. A count of 1234567 would come back
        ' as "234567".
        Return (Right(StrDup(6, "0") & wconta, 6))

    End Function

#End Region

#Region "Download do cadastro de Un_Consumidores"

    Public Sub Atualiza_Un_Consumidor(ByRef txt_avisos As Windows.Forms.TextBox, _
                                      ByRef Barra_Progresso As ToolStripProgressBar, _
                                      ByRef Percentural As ToolStripStatusLabel, _
                                      ByRef Informativo As ToolStripStatusLabel)

        ' The 26 passed here matches the 26 later calls that pass 1, one after each update step.
        ' Adding or removing a step should change this total so the two stay consistent.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 26)
        '[Un_Consumidor]
        Atualiza_Sub_Tabela_Tipo_Fase_Conexao(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor)            'tipo_fase_conexao
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' Each of these base-table updates gets the same database handle and the
        ' CO_Table_Un_Consumidor table name. Only the sub-table being refreshed differs.
        Atualiza_Sub_Tabela_Tipo_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor)                'tipo_tensao
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Grupo_Tensao(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor)         'tipo_grupo_tensao
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Classe(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor)                'tipo_classe
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Classe_Sub(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor)             'tipo_classe_sub
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Grupo_Tarifario(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor)       'tipo_grupo_tarifario
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Situacao_Un_Consumidor(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor)        'situacao
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Posicao_Un_Consumidor(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor)         'nivel_sensibilidade
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Unidade_Consumidor(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor)         'tipo_unidade_consumidor
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Posto_Horario(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor)      'tipo_posto_horario
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Tipo_Vip(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor)        'tipo_vip
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        '[Un_Consumidor_dlo]
        Atualiza_Sub_Tabela_Distribuidora(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor & "_dlo")                  'id_distribuidora
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' These calls, starting with the distribuidora one above, pass the table name with "_dlo"
        ' appended. Through the Cep_Logradouro step, they target the companion table instead of
        ' the base table.
        Atualiza_Sub_Tabela_Conjunto_Eletrico(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor & "_dlo")                 'id_conjunto_eletrico
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Subestacao(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor & "_dlo")                 'id_subestação
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Alimentador(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor & "_dlo")                 'id_alimentador
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Un_Transformador(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor & "_dlo")                 'id_transformador
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Regiao(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor & "_dlo")                 'id_regiao
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Ponto_Notavel(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor & "_dlo")                 'id_ponto_notavel
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Cep_Uf(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor & "_dlo")                 'cep_uf
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Cep_Cidade(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor & "_dlo")               'cep_cidade
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Cep_Distrito(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor & "_dlo")                'cep_distrito
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Cep_Bairro(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor & "_dlo")                'cep_bairro
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        Atualiza_Sub_Tabela_Cep_Logradouro(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor & "_dlo")              'cep_logradouro
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        '[Un_Consumidor]
        '[Un_Consumidor_dlo]
        Atualiza_Tabelas_Un_Consumidor_Un_Seccionador_Un_Transformador(txt_avisos)                  '| Un_Consumidor | Un_Seccionador | Un_Transformador |
        ' The combined update takes only the warnings textbox. It receives no database or table
        ' name, unlike the sub-table updates before it.
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        '[Un_Consumidor]
        Atualiza_Tabelas_Tipo_Instalacao_Eq_Medidor_Un_Consumidor(txt_avisos)                          'tipo_instalacao, eq_medidor  
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        ' The service-system sub-table runs last, after the multi-table updates. It works on the
        ' base table again, not the "_dlo" one.
        Atualiza_Sub_Tabela_Tipo_Sistema_Atendimento(txt_avisos, Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor)      'tipo_sistema_atendimento
        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
        '=====[Un_Consumidor]
    End Sub

#End Region

End Module
