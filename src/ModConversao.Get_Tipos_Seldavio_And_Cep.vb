Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos

Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mensagens
Imports Falcon_Sup.ModuloSistema

Partial Public Module ModConversao

#Region "Get`s..."

  ''' <summary>
  ''' Função que retorna o valor na tabela Tipo_Tensao
  ''' </summary>
  Public Function Get_Valor_Tipo_Tensao(ByVal pId_Tipo_Tensao As Double) As Double

    Get_Valor_Tipo_Tensao = GetValorCampoTabela("`valor`", Integracao.BD_Falcon & "." & CO_Table_Tipo_Tensao, "`id` = " & Set_Double_MySql(pId_Tipo_Tensao), 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna a chave primária na tabela Tipo_Tensao
  ''' </summary>
  Public Function Get_Tipo_Tensao_Pelo_Valor(ByVal pId_Seldavio As Double) As Double

    ' This is a reverse lookup that needs an exact match on valor, with 0 when no row has that
    ' value.
    Get_Tipo_Tensao_Pelo_Valor = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Tipo_Tensao, "`valor` = " & Set_Double_MySql(pId_Seldavio), 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna a chave primária na tabela Tipo_Classe_Tensao
  ''' </summary>
  Public Function Get_Tipo_Classe_Tensao_Pelo_Valor(ByVal pId_Seldavio As Double) As Double

    Get_Tipo_Classe_Tensao_Pelo_Valor = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Tipo_Classe_Tensao, "`valor` = " & Set_Double_MySql(pId_Seldavio), 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o padrão na tabela Tipo_Funcao_Alimentador
  ''' </summary>
  Public Function Get_Tipo_Funcao_Alimentador_Padrao() As Double

    ' This takes the row flagged padrao = 1, with 0 when no row is flagged.
    Get_Tipo_Funcao_Alimentador_Padrao = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Tipo_Funcao_Alimentador, "`padrao` = 1", 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o padrão na tabela Situacao_Alimentador
  ''' </summary>
  Public Function Get_Situacao_Alimentador_Padrao() As Double

    Get_Situacao_Alimentador_Padrao = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Situacao_Alimentador, "`padrao` = 1", 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o padrão na tabela Situacao_Subestacao
  ''' </summary>
  Public Function Get_Situacao_Subestacao_Padrao() As Double

    Get_Situacao_Subestacao_Padrao = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Situacao_Subestacao, "`padrao` = 1", 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o padrão na tabela Tipo_Barramento
  ''' </summary>
  Public Function Get_Tipo_Barramento_Padrao() As Double

    Get_Tipo_Barramento_Padrao = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Tipo_Barramento, "`padrao` = 1", 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o padrão na tabela Tipo_Material_Barramento
  ''' </summary>
  Public Function Get_Tipo_Material_Barramento_Padrao() As Double

    Get_Tipo_Material_Barramento_Padrao = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Tipo_Material_Barramento, "`padrao` = 1", 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o padrão na tabela Tipo_Isolacao_Barramento
  ''' </summary>
  Public Function Get_Tipo_Isolacao_Barramento_Padrao() As Double

    Get_Tipo_Isolacao_Barramento_Padrao = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Tipo_Isolacao_Barramento, "`padrao` = 1", 0, False)

  End Function


  ''' <summary>
  ''' Função que retorna a chave primária na tabela Tipo_Potencia_Reativa
  ''' </summary>
  Public Function Get_Tipo_Potencia_Reativa_Pelo_Valor(ByVal pId_Seldavio As Double) As Double

    Get_Tipo_Potencia_Reativa_Pelo_Valor = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Tipo_Potencia_Reativa, "`valor` = " & Set_Double_MySql(pId_Seldavio), 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna a chave primária na tabela Tipo_Fase_Conexao
  ''' </summary>
  Public Function Get_Tipo_Fase_Conexao_Pela_Sigla(ByVal pSigla As String) As Double

    ' The id found here is the key that Get_Qt_Fases and Get_Qt_Fios expect.
    Get_Tipo_Fase_Conexao_Pela_Sigla = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Tipo_Fase_Conexao, "`sigla` = '" & Set_String_MySql(pSigla, False) & "'", 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o valor correspondente ao campo Falcon correspondente a uma tabela que está cadastrada na correspondecia.  
  ''' </summary>
  Public Function Get_Sub_Tabelas_Conversao(ByVal pTabela As String, ByVal pCriterio As String, ByVal pVlr_Padrao As Object) As Object

    Dim sCriterio As String = ""
    Dim sCriterio_where As String = ""

    ' A numeric code is matched by value, not by text. The stored code has its commas turned into
    ' dots and "+0" makes MySQL compare it as a number, so a stored "12,0" or "12" both match an
    ' input of 12.
    If IsNumeric(pCriterio) Then
      sCriterio = Replace(Convert.ToDouble(pCriterio), ".", ",")

      sCriterio_where = "(replace(id_useall,',','.')+0) = " & Set_Double_MySql(Convert.ToDouble(pCriterio))

    Else
      ' A code that is not numeric must match the stored text exactly.
      sCriterio_where = "`id_useall` = '" & Set_String_MySql(pCriterio, False) & "'"
    End If

    ' The conversion table is named cv_<pTabela>_u in the conversao_nss schema. Backticks are
    ' stripped from pTabela so the name stays inside one quoted identifier. pVlr_Padrao is passed
    ' through as the fallback argument.
    Get_Sub_Tabelas_Conversao = GetValorCampoTabela("`id_falcon`", "`conversao_nss`.`cv_" & pTabela.Replace("`", "") & "_u`", sCriterio_where, pVlr_Padrao, False)

  End Function

  ''' <summary>
  ''' Função que retorna o valor correspondente ao cadastro da região  
  ''' </summary>
  Public Function Get_Regiao(ByVal pRegiao As String) As Double

    ' Only the first character after trimming is checked, and the check is case-sensitive: "R"
    ' gives 3, "U" gives 2, and anything else gives 1, including an empty string. A Nothing
    ' argument throws at Trim.
    If Left(pRegiao.Trim, 1) = "R" Then
      Return 3

    ElseIf Left(pRegiao.Trim, 1) = "U" Then
      Return 2
    Else
      Return 1
    End If

  End Function

  ''' <summary>
  ''' Função que retorna a chave primária de uma característica, usando a chave antiga.
  ''' </summary>
  Public Function Get_Caracteristica_Seldavio(ByVal pId As String, ByVal pVlr_Padrao As Object) As Object

    ' A characteristic is found by its old abbreviation, not by a numeric old id.
    Get_Caracteristica_Seldavio = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Caracteristica, "`id_antigo_sigla` = '" & Set_String_MySql(pId, False) & "'", pVlr_Padrao, False)

  End Function

  ''' <summary>
  ''' Função que retorna o id do interrupcao assimetrica
  ''' </summary>
  Public Function Get_Interrupcao_Assimetrica(ByVal pValor As Double) As Double

    Get_Interrupcao_Assimetrica = 0

    ' Zero is passed as the fallback and then tested, so a zero id counts as no match for this
    ' value.
    Get_Interrupcao_Assimetrica = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Interrupcao_Assimetrica, "`valor` = " & Set_Double_MySql(pValor), 0, False)

    If Get_Interrupcao_Assimetrica = 0 Then
      ' With no row for the value, the row flagged padrao = 1 is used. Its fallback is 1 rather
      ' than 0, so this function does not return 0 from this branch.
      Get_Interrupcao_Assimetrica = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Interrupcao_Assimetrica, "`padrao` = 1", 1, False)
    End If

  End Function


  Public Function Get_Fabricante(ByVal pValor As String) As Double

    Get_Fabricante = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Fabricante, "`sigla` = '" & Set_String_MySql(pValor, False) & "'", 0, False)

  End Function

  Public Function Get_Qt_Fases(ByVal pId As Double) As Integer
    ' The fallback is 1, so a missing connection type counts as single-phase.
    Return GetValorCampoTabela("`qt_fases`", Integracao.BD_Falcon & "." & CO_Table_Tipo_Fase_Conexao, "`id` = " & CStr(pId), 1, False)
  End Function

  Public Function Get_Qt_Fios(ByVal pId As Double) As Integer
    Return GetValorCampoTabela("`qt_fios`", Integracao.BD_Falcon & "." & CO_Table_Tipo_Fase_Conexao, "`id` = " & CStr(pId), 1, False)
  End Function

  ''' <summary>
  ''' Função que retorna a chave primária do conjunto elétrico
  ''' </summary>
  Public Function Get_Conjunto_Eletrico_Seldavio(ByVal pId_Seldavio As Double) As Double

    ' This old id is numeric and is concatenated unquoted. Substations and transformer units use
    ' quoted text codes instead.
    Get_Conjunto_Eletrico_Seldavio = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Conjunto_Eletrico, "`id_antigo` = " & CStr(pId_Seldavio), 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna a chave primária da tabela subestação
  ''' </summary>
  Public Function Get_Subestacao_Seldavio(ByVal pId_Seldavio As String) As Double

    Get_Subestacao_Seldavio = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Subestacao, "`id_antigo` = '" & Set_String_MySql(pId_Seldavio, False) & "'", 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna a chave primária da tabela barramento 
  ''' </summary>
  Public Function Get_Barramento_Seldavio(ByVal pId_Seldavio As Double, pId_Subestacao_Seldavio As String) As Double

    ' The old busbar code is matched together with the old substation code, so both must be given
    ' exactly as they were stored.
    Get_Barramento_Seldavio = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Barramento, "`id_antigo` = " & CStr(pId_Seldavio) & " AND `id_antigo_subestacao` = '" & Set_String_MySql(pId_Subestacao_Seldavio, False) & "'", 0, False)

  End Function


  ''' <summary>
  ''' Função que retorna a chave primária do alimentador
  ''' </summary>
  Public Function Get_Alimentador_Seldavio(ByVal pId_Seldavio As Double, pId_Barramento_Seldavio As Double, ByVal pId_Subestacao_Seldavio As String) As Double

    ' A feeder is identified by three old codes at once: its own, its busbar's and its
    ' substation's. All three must match the stored row.
    Get_Alimentador_Seldavio = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Alimentador, "`id_antigo` = " & CStr(pId_Seldavio) & " AND `id_antigo_barramento` = " & CStr(pId_Barramento_Seldavio) & " AND `id_antigo_subestacao` = '" & Set_String_MySql(pId_Subestacao_Seldavio, False) & "'", 0, False)

  End Function

  Public Function Get_Poligonal(ByVal pId_Seldavio As Double) As Double

    Get_Poligonal = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Poligonal, "`id_antigo` = " & CStr(pId_Seldavio), 0, False)

  End Function

  Public Function Get_Ponto_Notavel(ByVal pId_Seldavio As Double) As Double

    Get_Ponto_Notavel = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel, "`id_antigo` = " & CStr(pId_Seldavio), 0, False)

  End Function

  Public Function Get_Ponto_Notavel_Subestacao(ByVal pId As Double) As Double

    ' This takes the substation's new id, not its old code.
    Get_Ponto_Notavel_Subestacao = GetValorCampoTabela("`id_ponto_notavel`", Integracao.BD_Falcon & "." & CO_Table_Subestacao, "`id` = " & CStr(pId), 0, False)

  End Function

  Public Function Get_Ponto_Notavel_Regiao(ByVal pId As Double) As Double

    Get_Ponto_Notavel_Regiao = GetValorCampoTabela("`id_regiao`", Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel, "`id` = " & CStr(pId), 0, False)

  End Function

  Public Function Get_Ponto_Notavel_Tipo_Instalacao(ByVal pId As Double) As Double

    Get_Ponto_Notavel_Tipo_Instalacao = GetValorCampoTabela("`id_tipo_instalacao`", Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel, "`id` = " & CStr(pId), 0, False)

  End Function

  Public Function Get_Un_Seccionador_Seldavio(ByVal pId_Seldavio As String) As Double

    Get_Un_Seccionador_Seldavio = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador, "`id_antigo` = '" & Set_String_MySql(pId_Seldavio, False) & "'", 0, False)

  End Function

  Public Function Get_Un_Transformador_Seldavio(ByVal pId_Seldavio As String) As Double

    Get_Un_Transformador_Seldavio = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Un_Transformador, "`id_antigo` = '" & Set_String_MySql(pId_Seldavio, False) & "'", 0, False)

  End Function

  Public Function Get_Perdas_Trafo(ByVal pId_Faixa As Double, ByVal pId_Tipo_Potencia_Aparente As Double, ByVal pQt_Fases As Integer) As Double

    ' The ids and phase count are joined as plain text with no MySql formatting, so they are
    ' expected to be whole numbers.
    Get_Perdas_Trafo = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & CO_Table_Perdas_Trafo, "`id_faixa_tensao` = " & pId_Faixa & " AND `id_tipo_potencia_aparente` = " & pId_Tipo_Potencia_Aparente & " AND `qt_fases` = " & pQt_Fases, 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o id do conjunto elétrico de uma unidade transformadora DLO a partir de uma unidade transformadora
  ''' </summary>
  Public Function Get_Id_Conjunto_Eletrico_Un_Transformador(ByVal pId As Double) As Double

    Get_Id_Conjunto_Eletrico_Un_Transformador = 0

    ' This reads the _dlo companion of the transformer unit table, keyed by the transformer unit's
    ' new id.
    Get_Id_Conjunto_Eletrico_Un_Transformador = GetValorCampoTabela("`id_conjunto_eletrico`", Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_dlo", "`id` = " & pId, 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o id da subestação de uma unidade transformadora DLO a partir de uma unidade transformadora
  ''' </summary>
  Public Function Get_Id_Subestacao_Un_Transformador(ByVal pId As Double) As Double

    Get_Id_Subestacao_Un_Transformador = 0

    Get_Id_Subestacao_Un_Transformador = GetValorCampoTabela("`id_subestacao`", Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_dlo", "`id` = " & pId, 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o id do alimentador de uma unidade transformadora DLO a partir de uma unidade transformadora
  ''' </summary>
  Public Function Get_id_alimentador_Un_Transformador(ByVal pId As Double) As Double

    Get_id_alimentador_Un_Transformador = 0

    Get_id_alimentador_Un_Transformador = GetValorCampoTabela("`id_alimentador`", Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_dlo", "`id` = " & pId, 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o id do conjunto elétrico de um segmento de baixa tensão a partir de um ponto notável
  ''' </summary>
  Public Function Get_Id_Conjunto_Eletrico_Segmento_Baixa_Tensao(ByVal pId_Ponto_Notavel As Double, pPosicao As Integer) As Double

    Get_Id_Conjunto_Eletrico_Segmento_Baixa_Tensao = 0

    ' Only the first end of a segment, point 1 at position 1, is searched. A segment that reaches
    ' the point only at its other end is not found.
    Get_Id_Conjunto_Eletrico_Segmento_Baixa_Tensao = GetValorCampoTabela("`id_conjunto_eletrico`", Integracao.BD_Falcon & "." & CO_Table_Segmento_Baixa_Tensao, "`id_ponto_notavel_1` = " & pId_Ponto_Notavel & " AND `posicao_1` = " & pPosicao, 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o id da subestação de um segmento de baixa tensão a partir de um ponto notável
  ''' </summary>
  Public Function Get_Id_Subestacao_Segmento_Baixa_Tensao(ByVal pId_Ponto_Notavel As Double, pPosicao As Integer) As Double

    Get_Id_Subestacao_Segmento_Baixa_Tensao = 0

    Get_Id_Subestacao_Segmento_Baixa_Tensao = GetValorCampoTabela("`id_subestacao`", Integracao.BD_Falcon & "." & CO_Table_Segmento_Baixa_Tensao, "`id_ponto_notavel_1` = " & pId_Ponto_Notavel & " AND `posicao_1` = " & pPosicao, 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o id do alimentador de um segmento de baixa tensão a partir de um ponto notável
  ''' </summary>
  Public Function Get_id_alimentador_Segmento_Baixa_Tensao(ByVal pId_Ponto_Notavel As Double, pPosicao As Integer) As Double

    Get_id_alimentador_Segmento_Baixa_Tensao = 0

    Get_id_alimentador_Segmento_Baixa_Tensao = GetValorCampoTabela("`id_alimentador`", Integracao.BD_Falcon & "." & CO_Table_Segmento_Baixa_Tensao, "`id_ponto_notavel_1` = " & pId_Ponto_Notavel & " AND `posicao_1` = " & pPosicao, 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o id do unidade transformadora de um segmento de baixa tensão a partir de um ponto notável
  ''' </summary>
  Public Function Get_Id_Un_Transformador_Segmento_Baixa_Tensao(ByVal pId_Ponto_Notavel As Double, pPosicao As Integer) As Double

    Get_Id_Un_Transformador_Segmento_Baixa_Tensao = 0

    Get_Id_Un_Transformador_Segmento_Baixa_Tensao = GetValorCampoTabela("`id_un_transformador`", Integracao.BD_Falcon & "." & CO_Table_Segmento_Baixa_Tensao, "`id_ponto_notavel_1` = " & pId_Ponto_Notavel & " AND `posicao_1` = " & pPosicao, 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o id do ponto notável de uma unidade transformadora DLO a partir de uma unidade transformadora
  ''' </summary>
  Public Function Get_Id_Ponto_Notavel_Un_Transformador(ByVal pId_Un_Transformador As Double) As Double

    Get_Id_Ponto_Notavel_Un_Transformador = GetValorCampoTabela("`id_ponto_notavel`", Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_dlo", "`id` = " & pId_Un_Transformador, 0, False)

  End Function

  ''' <summary>
  ''' Função que retorna o id do Segmento de Condutor pelo ID Antigo
  ''' </summary>
  Public Function Get_Segmento_Condutor(ByVal pId_Seldavio As String) As Double

    ' This is the same conversion-table layout that Get_Sub_Tabelas_Conversao reads. Here the code
    ' is always compared as text, so a numeric code written with a different decimal form will not
    ' match.
    Get_Segmento_Condutor = GetValorCampoTabela("`id_falcon`", "`conversao_nss`.`cv_segmento_condutor_u`", "`id_useall` = '" & Set_String_MySql(pId_Seldavio, False) & "'", 0, False)

  End Function

#Region "Cep"

  ''' <summary>
  ''' No return type is declared, so the result is an Object. The state is found by its
  ''' abbreviation, with 0 as the fallback.
  ''' </summary>
  Public Function Get_Uf_Sigla(ByVal pSeldavio As String)
    Return GetValorCampoTabela("`id`", Integracao.BD_Cep_Nss & ".`uf`", "`sigla` = '" & Set_String_MySql(pSeldavio, False) & "'", 0, False)
  End Function


  Public Function Get_Uf(ByVal pId As Double, ByVal pId_Padrao As Double)
    ' This looks up the state of the city whose old id is pId. pId_Padrao is passed as the
    ' fallback.
    Return GetValorCampoTabela("`id_uf`", Integracao.BD_Cep_Nss & ".`cidade`", "`id_antigo` = " & CStr(pId), pId_Padrao, False)
  End Function

  Public Function Get_Cidade_Id_Possivel(ByVal pId_UF As Double, ByVal pDescricao As String, ByVal pId_Seldavio As Double)
    ' A city with the same state and name is accepted only if it has no old id yet or already
    ' carries this one. A city already tied to a different old id is never reused.
    Return GetValorCampoTabela("`id`", Integracao.BD_Cep_Nss & ".`cidade`", "`id_uf` = " & CStr(pId_UF) & " AND `descricao` = '" & Set_String_MySql(pDescricao, False) & "' AND (`id_antigo` IS NULL OR `id_antigo` = " & CStr(pId_Seldavio) & ")", 0, True)
  End Function

  Public Function Get_Cidade(ByVal pId_Seldavio As Double, ByVal pId_UF As Double, ByVal pId_Padrao As Double)
    ' The old city id is matched only within the given state, through the join on u.
    Return GetValorCampoTabela("c.`id`", Integracao.BD_Cep_Nss & ".`cidade` c, " & Integracao.BD_Cep_Nss & ".`uf` u", "c.`id_uf` = u.`id` AND c.`id_antigo` = " & CStr(pId_Seldavio) & " AND u.`id` = " & CStr(pId_UF), pId_Padrao, False)
  End Function


  Public Function Get_Distrito(ByVal pId_Seldavio As Double, ByVal pId_Uf As Double, ByVal pId_Padrao As Double)
    Return GetValorCampoTabela("d.`id`", Integracao.BD_Cep_Nss & ".`distrito` d, " & Integracao.BD_Cep_Nss & ".`cidade` c, " & Integracao.BD_Cep_Nss & ".`uf` u", "d.`id_cidade` = c.`id` AND d.`id_uf` = c.`id_uf` AND d.`id_uf` = u.`id` AND c.`id_uf` = u.`id` AND d.`id_antigo` = " & CStr(pId_Seldavio) & " AND c.`id_antigo` = " & CStr(pId_Seldavio) & " AND u.`id` = " & CStr(pId_Uf), pId_Padrao, False)
  End Function

  Public Function Get_Bairro_Id_Possivel(ByVal pId_UF As Double, ByVal pDescricao As String, ByVal pId_Seldavio As Double, ByVal pId_Cidade As Double, pId_Distrito As Double)
    ' This follows the same rule as Get_Cidade_Id_Possivel, narrowed to one state, city and
    ' district. A neighbourhood already tied to another old id is not reused.
    Return GetValorCampoTabela("`id`", Integracao.BD_Cep_Nss & ".`bairro`", "`id_uf` = " & CStr(pId_UF) & " AND `id_cidade` = " & CStr(pId_Cidade) & " AND `id_distrito` = " & CStr(pId_Distrito) & " AND `descricao` = '" & Set_String_MySql(pDescricao, False) & "' AND (`id_antigo` IS NULL OR `id_antigo` = " & CStr(pId_Seldavio) & ")", 0, True)
  End Function

  Public Function Get_Bairro(ByVal pId_Seldavio As Double, ByVal pId_Seldavio_Distrito As Double, ByVal pId_Seldavio_Cidade As Double, ByVal pId_Uf As Double, ByVal pId_Padrao As Double)


    ' The state is given by its new id, while the neighbourhood, district and city are given by
    ' old ids. Each level must be joined to the next one up, so an old id under the wrong parent
    ' finds nothing.
    Return GetValorCampoTabela("b.`id`", Integracao.BD_Cep_Nss & ".`bairro` b, " & Integracao.BD_Cep_Nss & ".`distrito` d, " & Integracao.BD_Cep_Nss & ".`cidade` c, " & Integracao.BD_Cep_Nss & ".`uf` u", "b.`id_distrito` = d.`id` AND b.`id_cidade` = d.`id_cidade` AND b.`id_uf` = d.`id_uf` AND b.`id_cidade` = c.`id` AND b.`id_uf` = c.`id_uf` AND b.`id_uf` = u.`id` AND d.`id_cidade` = c.`id` AND d.`id_uf` = c.`id_uf` AND d.`id_uf` = u.`id` AND c.`id_uf` = u.`id` AND b.`id_antigo` = " & CStr(pId_Seldavio) & " AND d.`id_antigo` = " & CStr(pId_Seldavio_Distrito) & " AND c.`id_antigo` = " & CStr(pId_Seldavio_Cidade) & " AND u.`id` = " & CStr(pId_Uf), pId_Padrao, False)
  End Function

  Public Function Get_Logradouro(ByVal pId_Rua As Double, ByVal pId_Bairro As Double, ByVal pId_Distrito As Double, ByVal pId_Cidade As Double, ByVal pId_Uf As Double, ByVal pId_Padrao As Double) As Object
    ' A street is resolved through the whole chain of state, city, district and neighbourhood.
    ' Every old id must belong to the parent given with it, and the state is matched by its new
    ' id.
    Return GetValorCampoTabela("l.`id`", Integracao.BD_Cep_Nss & ".`logradouro` l, " & Integracao.BD_Cep_Nss & ".`bairro` b, " & Integracao.BD_Cep_Nss & ".`distrito` d, " & Integracao.BD_Cep_Nss & ".`cidade` c, " & Integracao.BD_Cep_Nss & ".`uf` u", "l.`id_bairro` = b.`id` AND l.`id_distrito` = b.`id_distrito` AND l.`id_cidade` = b.`id_cidade` AND l.`id_uf` = b.`id_uf` AND l.`id_distrito` = d.`id` AND l.`id_cidade` = d.`id_cidade` AND l.`id_uf` = d.`id_uf` AND l.`id_cidade` = c.`id` AND l.`id_uf` = c.`id_uf` AND l.`id_uf` = u.`id` AND b.`id_distrito` = d.`id` AND b.`id_cidade` = d.`id_cidade` AND b.`id_uf` = d.`id_uf` AND b.`id_cidade` = c.`id` AND b.`id_uf` = c.`id_uf` AND b.`id_uf` = u.`id` AND d.`id_cidade` = c.`id` AND d.`id_uf` = c.`id_uf` AND d.`id_uf` = u.`id` AND c.`id_uf` = u.`id` AND l.`id_antigo` = " & CStr(pId_Rua) & " AND b.`id_antigo` = " & CStr(pId_Bairro) & " AND d.`id_antigo` = " & CStr(pId_Distrito) & " AND c.`id_antigo` = " & CStr(pId_Cidade) & " AND u.`id` = " & CStr(pId_Uf), pId_Padrao, False)
  End Function

#End Region 'Cep

#End Region 'Get`s..

End Module
