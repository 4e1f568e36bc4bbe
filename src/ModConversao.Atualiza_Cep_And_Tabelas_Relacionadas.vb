' Fills in denormalised columns by running MySQL multi-table UPDATE joins on the shared
' Adodb_Connection. They copy ids, siglas and descriptions from reference tables in the CEP
' database (Integracao.BD_Cep_Nss) or the Falcon database (Integracao.BD_Falcon) into tables the
' caller names. Each routine first posts a progress message through Seta_Avisos, then builds one
' SQL string and executes it, so any database error reaches the caller. Two routines instead walk
' a recordset row by row to number cidade zones and bairro books. Atualiza_Cep_Cidade_Zona must
' run before Atualiza_Cep_Bairro_Livro, because the book numbering reads the zona values it
' writes.
Imports ADODB
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModConversao

#Region "Tabela Cep - Parte 1"

    ''' <summary>
    ''' Sub rotina que vai atualizar o id_antigo do cep_distrito com o id_antigo da cidade
    ''' </summary>
    Public Sub Atualiza_Distrito(ByRef txt_avisos As TextBox)
        Dim LC_Comando As String = String.Empty

        ' The message is posted before the statement runs, so the text box shows which step was in
        ' progress if Execute throws.
        Seta_Avisos(txt_avisos, "Atualizando Cep_Distrito - Cidade")
        ' MySQL multi-table UPDATE syntax: the comma join with aliases a and b updates only
        ' distrito rows that find a matching cidade row, and all other rows keep their values.
        LC_Comando = "UPDATE " & Integracao.BD_Cep_Nss & ".`distrito` a, " & Integracao.BD_Cep_Nss & ".`cidade` b SET a.`id_antigo` = b.`id_antigo` "
        ' Matching on both id_uf and the city id ties each district to the one city it belongs to.
        LC_Comando &= " WHERE a.`id_uf` = b.`id_uf` "
        LC_Comando &= "   AND a.`id_cidade` = b.`id` "
        ' Cities without an id_antigo are excluded, so an existing district id_antigo is never
        ' overwritten with NULL.
        LC_Comando &= "   AND b.`id_antigo` IS NOT NULL "

        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar a coluna sigla e descricao da tabela dos locais password
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Cep_Uf(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Cep_Uf & " na tabela " & pTabela)
        ' pDataBase and pTabela are concatenated as given, so they must form a valid qualified
        ' table name, and the target must have id_uf, sg_uf and ds_uf columns. Target rows whose
        ' id_uf matches no uf row are left unchanged.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Cep_Nss & "." & CO_Table_Cep_Uf & " b SET a.`sg_uf` = b.`sigla`, a.`ds_uf` = b.`descricao` WHERE a.`id_uf` = b.`id`;"
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar a coluna descricao da tabela dos locais password
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Cep_Cidade(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Cep_Cidade & " na tabela " & pTabela)
        ' Only ds_cidade is refreshed; the target's id_cidade is the join key and is never
        ' changed.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Cep_Nss & "." & CO_Table_Cep_Cidade & " b SET a.`ds_cidade` = b.`descricao` WHERE a.`id_cidade` = b.`id`;"

        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar a coluna descricao da tabela dos locais password
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Cep_Distrito(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Cep_Distrito & " na tabela " & pTabela)
        ' Same pattern as the city update, keyed on id_distrito and writing ds_distrito.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Cep_Nss & "." & CO_Table_Cep_Distrito & " b SET a.`ds_distrito` = b.`descricao` WHERE a.`id_distrito` = b.`id`;"
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar a coluna descricao da tabela dos locais password
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Cep_Bairro(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Cep_Bairro & " na tabela " & pTabela)
        ' Same pattern, keyed on id_bairro and writing ds_bairro.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Cep_Nss & "." & CO_Table_Cep_Bairro & " b SET a.`ds_bairro` = b.`descricao` WHERE a.`id_bairro` = b.`id`;"
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar a coluna descricao da tabela dos locais password
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Cep_Logradouro(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Cep_Logradouro & " na tabela " & pTabela)
        ' Same pattern, keyed on id_logradouro and writing ds_logradouro.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Cep_Nss & "." & CO_Table_Cep_Logradouro & " b SET a.`ds_logradouro` = b.`descricao` WHERE a.`id_logradouro` = b.`id`;"
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar a coluna sigla e descricao da tabela dos locais password
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Cep_TpLogra(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Cep_TpLogra & " na tabela " & pTabela)
        ' Like the uf update, this writes both a sigla column and a description column, keyed on
        ' id_tplogra.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Cep_Nss & "." & CO_Table_Cep_TpLogra & " b SET a.`sg_tplogra` = b.`sigla`, a.`ds_tplogra` = b.`descricao` WHERE a.`id_tplogra` = b.`id`;"
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar a coluna zona da tabela da cidade
    ''' </summary>
    Public Sub Atualiza_Cep_Cidade_Zona(ByRef txt_avisos As TextBox)
        Dim LC_ID As Double = 0
        Dim LC_Zona As Integer = 0
        Dim LC_Comando As String = String.Empty
        Dim Rst As New ADODB.Recordset

        Seta_Avisos(txt_avisos, "Atualizando Cep_Cidade - Zona")
        ' The ORDER BY decides the numbering. For cities with id_antigo 5, 9 and 12, the zona
        ' values become 1, 2 and 3. Cities with a NULL id_antigo are not read, so their zona stays
        ' as it was.
        LC_Comando = "SELECT * FROM " & Integracao.BD_Cep_Nss & ".`cidade` WHERE `id_antigo` IS NOT NULL ORDER BY `id_antigo` ASC"

        Try
        ' The loop runs only when Query_Consult reports success and the recordset is open with at
        ' least one row. Otherwise the routine writes nothing.
        If Query_Consult(LC_Comando, Rst, True, True) Then
            With Rst
                If .State = ADODB.ObjectStateEnum.adStateOpen Then
                    If .RecordCount > 0 Then
                        While Not .EOF
                            ' A NULL id becomes 0, so the update for that row targets id 0.
                            LC_ID = IIf(IsDBNull(!id.Value), 0, !id.Value)
                            ' The counter goes up before it is used, so the first city gets zona
                            ' 1, never 0.
                            LC_Zona += 1
                            ' One UPDATE per row is sent on the shared connection while Rst stays
                            ' open over the same table.
                            LC_Comando = "UPDATE " & Integracao.BD_Cep_Nss & ".`cidade` SET `zona` = " & LC_Zona & " WHERE `id` = " & LC_ID
                            Adodb_Connection.Execute(LC_Comando)
                            ' MoveNext must stay inside the loop. Without it the loop would never
                            ' reach EOF.
                            .MoveNext()
                        End While
                    End If
                End If
            End With
        End If
        Finally
            ' Finally closes the recordset even when an UPDATE throws. The exception still
            ' propagates to the caller.
            If Rst.State = ADODB.ObjectStateEnum.adStateOpen Then Rst.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar a coluna livro da tabela bairro
    ''' </summary>
    Public Sub Atualiza_Cep_Bairro_Livro(ByRef txt_avisos As TextBox)
        Dim LC_ID As Double = 0
        Dim LC_ID_Cidade As Double = 0
        Dim LC_Zona As Integer = 0
        Dim LC_Zona_Compara As Integer = 0
        Dim LC_Livro As Integer = 0
        Dim LC_Comando As String = String.Empty
        Dim Rst As New ADODB.Recordset

        Seta_Avisos(txt_avisos, "Atualizando Cep_Bairro - Livro")
        ' Sorting by uf, then city, then id_antigo keeps all bairros of one city next to each
        ' other. The book counter depends on this, because it resets only at a change between
        ' consecutive rows.
        LC_Comando = "SELECT * FROM " & Integracao.BD_Cep_Nss & ".`bairro` WHERE `id_antigo` IS NOT NULL ORDER BY `id_uf` ASC, `id_cidade` ASC, `id_antigo` ASC"

        Try
        If Query_Consult(LC_Comando, Rst, True, True) Then
            With Rst
                If .State = ADODB.ObjectStateEnum.adStateOpen Then
                    If .RecordCount > 0 Then
                        While Not .EOF
                            LC_ID = IIf(IsDBNull(!id.Value), 0, !id.Value)
                            LC_ID_Cidade = IIf(IsDBNull(!id_cidade.Value), 0, !id_cidade.Value)
                            ' The city's zona is read fresh for each bairro, so the zona numbering
                            ' must already be in place.
                            LC_Zona = GetValorCampoTabela("zona", Integracao.BD_Cep_Nss & ".`cidade`", "`id` = " & LC_ID_Cidade, 0, False)
                            ' The counter restarts whenever the zona differs from the previous
                            ' row's zona. Example: city zona 1 with three bairros gets livro 1, 2,
                            ' 3; the next city, zona 2, restarts at 1. Consecutive cities that
                            ' share a zona value continue one sequence.
                            If LC_Zona <> LC_Zona_Compara Then : LC_Livro = 0 : End If
                            LC_Livro += 1
                            ' The bairro's id, read as 0 when NULL, picks the row that receives
                            ' the book number.
                            LC_Comando = "UPDATE " & Integracao.BD_Cep_Nss & ".`bairro` SET `livro` = " & LC_Livro & " WHERE `id` = " & LC_ID
                            Adodb_Connection.Execute(LC_Comando)
                            .MoveNext()
                            ' The comparison value is saved after MoveNext, which is harmless
                            ' because LC_Zona was already read from the previous row.
                            LC_Zona_Compara = LC_Zona
                        End While
                    End If
                End If
            End With
        End If
        Finally
            If Rst.State = ADODB.ObjectStateEnum.adStateOpen Then Rst.Close()
        End Try
    End Sub

#End Region 'OK

    ''' <summary>
    ''' Função que retorna o id_regiao que não deve ser importado para a empresa atual
    ''' </summary>
    Public Function Nao_Importar_IDREGIAO() As String
        Dim LC_Retorno As String = ""
        ' The sigla is lowercased before the substring test, so the match ignores the sigla's
        ' casing. A match yields the region id "99".
        If Empresa.Sigla.ToLower.Contains("alneto") Then LC_Retorno = "99"
        ' Without a match the function returns an empty string, and callers get no region id to
        ' exclude.
        Return LC_Retorno
    End Function

    ''' <summary>
    ''' Sub rotina que vai atualizar as tabelas de segmento_media_tensao com os dados
    ''' da tabela de conjunto_eletrico correte
    ''' </summary>
    Public Sub Atualiza_Tabelas_Conjunto_Eletrico_Pelo_Segmento_Media_Tensao(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String, Optional pCriterio As String = "")
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela de conjunto elétrico da tabela " & CO_Table_Segmento_Media_Tensao & " na tabela " & pTabela)
        ' Copies the conjunto elétrico id, sigla and description from segmento_media_tensao in the
        ' Falcon database into the named table.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Media_Tensao & " b SET a.`id_conjunto_eletrico` = b.`id_conjunto_eletrico` "
        LC_Comando &= ",a.`sg_conjunto_eletrico` = b.`sg_conjunto_eletrico` "
        LC_Comando &= ",a.`ds_conjunto_eletrico` = b.`ds_conjunto_eletrico` "
        ' A blank or whitespace-only criterion selects the default join, which matches the
        ' target's ponto notável and posição to the segment's first endpoint (the _1 columns).
        If pCriterio.Trim = "" Then
            LC_Comando &= "WHERE a.`id_ponto_notavel` = b.`id_ponto_notavel_1` AND a.`posicao` = b.`posicao_1`;"
        Else
            ' A custom criterion replaces the default join completely and must refer to aliases a
            ' and b. This variant also adds a filter so that segments without a conjunto elétrico
            ' never overwrite the target.
            LC_Comando &= "WHERE " & pCriterio & " AND b.`id_conjunto_eletrico` IS NOT NULL;"
        End If
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar as tabelas de segmento_media_tensao com os dados
    ''' da tabela de subestação correte
    ''' </summary>
    Public Sub Atualiza_Tabelas_Subestacao_Pelo_Segmento_Media_Tensao(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String, Optional pCriterio As String = "")
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela de subestação da tabela " & CO_Table_Segmento_Media_Tensao & " na tabela " & pTabela)
        ' Same structure as the conjunto elétrico routine, but for the subestação columns.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Media_Tensao & " b SET a.`id_subestacao` = b.`id_subestacao`"
        LC_Comando &= ",a.`sg_subestacao` = b.`sg_subestacao`"
        ' The trailing space separates the SET list from the WHERE clause appended next.
        LC_Comando &= ",a.`ds_subestacao` = b.`ds_subestacao` "
        If pCriterio.Trim = "" Then
            LC_Comando &= "WHERE a.`id_ponto_notavel` = b.`id_ponto_notavel_1` AND a.`posicao` = b.`posicao_1`;"
        Else
            ' Unlike the conjunto elétrico variant, no NULL filter is added here, so a custom
            ' criterion can copy NULL subestação values.
            LC_Comando &= "WHERE " & pCriterio & ";"
        End If
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar as tabelas de segmento_media_tensao com os dados
    ''' da tabela de alimentador correte
    ''' </summary>
    Public Sub Atualiza_Tabelas_Alimentador_Pelo_Segmento_Media_Tensao(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String, Optional pCriterio As String = "")
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela de alimentador da tabela " & CO_Table_Segmento_Media_Tensao & " na tabela " & pTabela)
        ' Alimentador counterpart of the two segment-based routines above, with the same default
        ' join and criterion handling.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Falcon & "." & CO_Table_Segmento_Media_Tensao & " b SET a.`id_alimentador` = b.`id_alimentador`"
        LC_Comando &= ",a.`sg_alimentador` = b.`sg_alimentador`"
        LC_Comando &= ",a.`ds_alimentador` = b.`ds_alimentador` "
        If pCriterio.Trim = "" Then
            LC_Comando &= "WHERE a.`id_ponto_notavel` = b.`id_ponto_notavel_1` AND a.`posicao` = b.`posicao_1`;"
        Else
            ' As in the subestação variant, a custom criterion gets no NULL filter.
            LC_Comando &= "WHERE " & pCriterio & ";"
        End If
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar as tabelas com o id_conjunto_eletrico correto do un_transformador
    ''' </summary>
    Public Sub Atualiza_Tabelas_Conjunto_Eletrico_Pelo_Un_Transformador(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String, Optional pCriterio As String = "")
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de conjunto elétrico da tabela " & CO_Table_Un_Transformador & "_dlo na tabela " & pTabela)
        ' The source is the constant's table name with "_dlo" appended.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_dlo b SET a.`id_conjunto_eletrico` = b.`id_conjunto_eletrico` "
        LC_Comando &= ",a.`sg_conjunto_eletrico` = b.`sg_conjunto_eletrico` "
        LC_Comando &= ",a.`ds_conjunto_eletrico` = b.`ds_conjunto_eletrico` "
        ' The default join runs the opposite way from the segment routines: the target's _1
        ' columns are matched to the transformer's plain id_ponto_notavel and posicao.
        If pCriterio.Trim = "" Then
            LC_Comando &= "WHERE a.`id_ponto_notavel_1` = b.`id_ponto_notavel` AND a.`posicao_1` = b.`posicao`;"
        Else
            ' A non-blank criterion replaces the whole join and gets no NULL filter.
            LC_Comando &= "WHERE " & pCriterio & ";"
        End If
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar as tabelas com o id_subestacao correto do un_transformador
    ''' </summary>
    Public Sub Atualiza_Tabelas_Subestacao_Pelo_Un_Transformador(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String, Optional pCriterio As String = "")
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de subestação da tabela " & CO_Table_Un_Transformador & "_dlo na tabela " & pTabela)
        ' Subestação counterpart of the transformer routine, with the same reversed default join
        ' over the _dlo table.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_dlo b SET a.`id_subestacao` = b.`id_subestacao`"
        LC_Comando &= ",a.`sg_subestacao` = b.`sg_subestacao`"
        LC_Comando &= ",a.`ds_subestacao` = b.`ds_subestacao` "
        If pCriterio.Trim = "" Then
            LC_Comando &= "WHERE a.`id_ponto_notavel_1` = b.`id_ponto_notavel` AND a.`posicao_1` = b.`posicao`;"
        Else
            LC_Comando &= "WHERE " & pCriterio & ";"
        End If
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar as tabelas com o id_alimentador correto do un_transformador
    ''' </summary>
    Public Sub Atualiza_Tabelas_Alimentador_Pelo_Un_Transformador(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String, Optional pCriterio As String = "")
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de alimentador da tabela " & CO_Table_Un_Transformador & "_dlo na tabela " & pTabela)
        ' Alimentador counterpart of the transformer routine, with the same reversed default join
        ' over the _dlo table.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_dlo b SET a.`id_alimentador` = b.`id_alimentador`"
        LC_Comando &= ",a.`sg_alimentador` = b.`sg_alimentador`"
        LC_Comando &= ",a.`ds_alimentador` = b.`ds_alimentador` "
        If pCriterio.Trim = "" Then
            LC_Comando &= "WHERE a.`id_ponto_notavel_1` = b.`id_ponto_notavel` AND a.`posicao_1` = b.`posicao`;"
        Else
            LC_Comando &= "WHERE " & pCriterio & ";"
        End If
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar as tabelas com a região correta do ponto_notavel
    ''' </summary>
    Public Sub Atualiza_Tabelas_Regiao_Pelo_Ponto_Notavel(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String, Optional pCriterio As String = "")
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de região da tabela " & CO_Table_Ponto_Notavel & " na tabela " & pTabela)
        ' Copies the região id, sigla and description from ponto_notavel into the named table.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel & " b SET a.`id_regiao` = b.`id_regiao`"
        LC_Comando &= ",a.`sg_regiao` = b.`sg_regiao`"
        LC_Comando &= ",a.`ds_regiao` = b.`ds_regiao` "
        If pCriterio.Trim = "" Then
            ' By default the target's id_ponto_notavel is matched to the ponto notável's own id.
            LC_Comando &= "WHERE a.`id_ponto_notavel` = b.`id`;"
        Else
            LC_Comando &= "WHERE " & pCriterio & ";"
        End If
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar os dados da tabela de un_seccionador na tabela informada
    ''' </summary>
    Public Sub Atualiza_Tabelas_Un_Seccionador_Pelo_Id_Antigo(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela de un_seccionador na tabela " & pTabela & " da tabela " & CO_Table_Un_Seccionador)
        ' Resolves the current un_seccionador id from the legacy key. Target rows whose
        ' id_antigo_un_seccionador equals the source id_antigo receive its id, instalação and
        ' description. The source rows must already carry id_antigo for any match to happen.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador & " b SET a.`id_un_seccionador` = b.`id`"
        LC_Comando &= ",a.`in_un_seccionador` = b.`instalacao`"
        LC_Comando &= ",a.`ds_un_seccionador` = b.`descricao` WHERE a.`id_antigo_un_seccionador` = b.`id_antigo`;"
        Adodb_Connection.Execute(LC_Comando)
    End Sub


    ''' <summary>
    ''' Sub rotina que vai atualizar os dados da tabela de un_compensador_reativo na tabela informada
    ''' </summary>
    Public Sub Atualiza_Tabelas_Un_Compensador_Reativo_Pelo_Id_Antigo(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da un_compensador_reativo na tabela " & pTabela & " da tabela " & CO_Table_Un_Compensador_Reativo)
        ' Same legacy-key resolution for compensador reativo: id, instalação and description are
        ' taken from the row with the matching id_antigo.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & " b SET a.`id_un_compensador_reativo` = b.`id`"
        LC_Comando &= ",a.`in_un_compensador_reativo` = b.`instalacao`"
        LC_Comando &= ",a.`ds_un_compensador_reativo` = b.`descricao` WHERE a.`id_antigo_un_compensador_reativo` = b.`id_antigo`;"
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar os dados da tabela de un_regulador na tabela informada
    ''' </summary>
    Public Sub Atualiza_Tabelas_Un_Regulador_Pelo_Id_Antigo(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da un_regulador na tabela " & pTabela & " da tabela " & CO_Table_Un_Regulador)
        ' Same legacy-key resolution for regulador.
        LC_Comando = "UPDATE " & pDataBase & "." & pTabela & " a, " & Integracao.BD_Falcon & "." & CO_Table_Un_Regulador & " b SET a.`id_un_regulador` = b.`id`"
        LC_Comando &= ",a.`in_un_regulador` = b.`instalacao`"
        LC_Comando &= ",a.`ds_un_regulador` = b.`descricao` WHERE a.`id_antigo_un_regulador` = b.`id_antigo`;"
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar o conjunto elétrico da tabela eq_regulador com o 
    ''' conjunto elétrico da tabela un_regulador
    ''' </summary>
    Public Sub Atualiza_Tabelas_Conjunto_Eletrico_Eq_Regulador_Un_Regulador(ByRef txt_avisos As TextBox)
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de conjunto elétrico da tabela " & CO_Table_Un_Regulador & "_dlo na tabela " & CO_Table_Eq_Regulador & "_dlo")
        ' A three-way join: c (eq_regulador without _dlo) is linked to a by the same id and
        ' supplies id_un_regulador to reach b. It relies on eq_regulador_dlo rows sharing ids with
        ' eq_regulador.
        LC_Comando = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Eq_Regulador & "_dlo a, " & Integracao.BD_Falcon & "." & CO_Table_Un_Regulador & "_dlo b, " & Integracao.BD_Falcon & "." & CO_Table_Eq_Regulador & " c SET a.`id_conjunto_eletrico` = b.`id_conjunto_eletrico` "
        LC_Comando &= ",a.`sg_conjunto_eletrico` = b.`sg_conjunto_eletrico` "
        LC_Comando &= ",a.`ds_conjunto_eletrico` = b.`ds_conjunto_eletrico` "
        ' Rows of a with no counterpart in c, or whose regulator unit has no _dlo row, are not
        ' updated.
        LC_Comando &= "WHERE c.`id_un_regulador` = b.`id` AND a.`id` = c.`id`;"
        Adodb_Connection.Execute(LC_Comando)
    End Sub

    ''' <summary>
    ''' Sub rotina que vai atualizar o conjunto elétrico da tabela eq_seccionador_dlo
    ''' baseado no id_conjunto_eletrico contido na tabela un_seccionador_dlo
    ''' </summary>
    Public Sub Atualiza_Tabelas_Conjunto_Eletrico_Eq_Seccionador_Un_Seccionador(ByRef txt_avisos As TextBox)
        Dim LC_Comando As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de conjunto elétrico da tabela " & CO_Table_Un_Seccionador & "_dlo na tabela " & CO_Table_Eq_Seccionador & "_dlo")
        ' Seccionador counterpart of the regulador routine. eq_seccionador links each
        ' eq_seccionador_dlo row, by shared id, to its un_seccionador_dlo row.
        LC_Comando = "UPDATE " & Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & "_dlo a, " & Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador & "_dlo b, " & Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & " c SET a.`id_conjunto_eletrico` = b.`id_conjunto_eletrico` "
        LC_Comando &= ",a.`sg_conjunto_eletrico` = b.`sg_conjunto_eletrico` "
        LC_Comando &= ",a.`ds_conjunto_eletrico` = b.`ds_conjunto_eletrico` "
        ' As with the regulador version, only rows present in all three tables are changed.
        LC_Comando &= "WHERE c.`id_un_seccionador` = b.`id` AND a.`id` = c.`id`;"
        Adodb_Connection.Execute(LC_Comando)
    End Sub

End Module
