' Builds the SQL text for code/description lookup lists, picked by a type key. The one function
' strips backticks from the key and lowercases it, then checks its Select Case labels in order.
' Most labels come from Clas_Objetos constants; a few are literal strings. Each non-empty query
' returns exactly two columns, IDITEM and DESCRICAO, read either from E2 schema tables or from
' constant rows unioned from DUAL. Nothing is run against a database here and no state is kept; a
' key that matches no label returns an empty string.
Imports Falcon_Dic

Partial Public Module ModConversao


#Region "Conversão de Tabelas"

    ''' <summary>
    ''' Returns the query text for one lookup list. Callers can run any result the same way and read
    ''' IDITEM and DESCRICAO from it. The subtipo argument is not read in the body, so only tipo
    ''' chooses the query.
    ''' </summary>
    Public Function Get_Query_Converte_Tabelas(ByVal tipo As String, Optional ByVal subtipo As String = "") As String

        ' Strips backticks and lowercases the key before any label is compared, so "`ABC`" and
        ' "abc" reach the same case. If tipo is Nothing, Replace raises NullReferenceException
        ' before any case is tried. Labels are checked top to bottom and the first match returns.
        ' If two labels ever give the same text, only the earlier one can be reached.
        Select Case tipo.Replace("`", "").ToLower
            ' Each constant gets the same backtick stripping and lowercasing as the key, so a
            ' constant stored in quoted form still matches an unquoted key.
            Case Clas_Objetos.CO_Table_Condutor_Formacao.Replace("`", "").ToLower
                Return "SELECT DISTINCT " &
                           "T.IDFORMACAOCABO " &
                               "IDITEM, " &
                               "T.DESCRICAO " &
                           "FROM " &
                               "E2.FORMACAO_CABO T " &
                           "ORDER BY T.IDFORMACAOCABO ASC"

            ' Conductor arrangement list, keyed by IDDISPOSICAO and sorted by that column.
            Case Clas_Objetos.CO_Table_Condutor_Geometria.Replace("`", "").ToLower
                Return "SELECT DISTINCT " &
                            "T.IDDISPOSICAO " &
                                "IDITEM, " &
                                "T.DESCRICAO " &
                        "FROM " &
                            "E2.DISPOSICAO T " &
                        "ORDER BY T.IDDISPOSICAO ASC"

            ' Adding zero in ORDER BY makes the database compare IDISOLACAO as a number. Values
            ' then sort 2, 9, 10 instead of the text order 10, 2, 9.
            Case Clas_Objetos.CO_Table_Condutor_Isolacao.Replace("`", "").ToLower
                Return "SELECT DISTINCT " &
                            "T.IDISOLACAO " &
                                "IDITEM, " &
                                "T.DESCRICAO " &
                        "FROM " &
                            "E2.ISOLACAO_CABO T " &
                        "ORDER BY T.IDISOLACAO+0 ASC"

            ' Conductor material list, sorted by its id with no numeric cast, so ordering follows
            ' the column's own type.
            Case Clas_Objetos.CO_Table_Condutor_Material.Replace("`", "").ToLower
                Return "SELECT DISTINCT " &
                            "T.IDMATERIALCABO " &
                                "IDITEM, " &
                                "T.DESCRICAO " &
                        "FROM " &
                            "E2.MATERIAL_CABO T " &
                        "ORDER BY T.IDMATERIALCABO ASC"

            ' Several labels reuse one constant plus a suffix, so one constant can select
            ' different lists. The EXISTS filter keeps only gauges that some TIPOCONDUTOR row uses
            ' as its phase gauge, so unused gauges never appear.
            Case Clas_Objetos.CO_Table_Condutor_Bitola.Replace("`", "") & "_fase".ToLower
                Return "SELECT DISTINCT " &
                            "T.IDBITOLACABO " &
                                "IDITEM, " &
                                "T.DESCRICAO " &
                        "FROM " &
                            "E2.BITOLA_CABO T " &
                        "WHERE EXISTS(" &
                            "SELECT 1 FROM TIPOCONDUTOR B " &
                                "WHERE " &
                                    "B.IDBITOLA_FASE = T.IDBITOLACABO" &
                        ") ORDER BY T.IDBITOLACABO ASC"

            ' Same gauge table as the phase case. The EXISTS test here checks the neutral column,
            ' so the two lists can differ even though both read BITOLA_CABO.
            Case Clas_Objetos.CO_Table_Condutor_Bitola.Replace("`", "") & "_neutro".ToLower
                Return "SELECT DISTINCT " &
                            "T.IDBITOLACABO " &
                                "IDITEM, " &
                                "T.DESCRICAO " &
                        "FROM " &
                            "E2.BITOLA_CABO T " &
                        "WHERE EXISTS(" &
                            "SELECT 1 FROM TIPOCONDUTOR B " &
                                "WHERE " &
                                    "B.IDBITOLA_NEUTRO = T.IDBITOLACABO" &
                        ") ORDER BY IDBITOLACABO ASC"

            ' The comma join repeats each item once per CARACPOSTES row that points at its table.
            ' DISTINCT collapses those repeats into one row per item, so the list has no
            ' duplicates however many poles share a table.
            Case Clas_Objetos.CO_Table_Estrutura_Tipo.Replace("`", "").ToLower
                Return "SELECT DISTINCT " &
                            "T.IDITEM, " &
                            "T.DESCRICAO " &
                        "FROM " &
                            "E2.BDGD_TABELAS_ITENS10 T, " &
                            "E2.CARACPOSTES C " &
                        "WHERE T.IDTABELA = C.IDTABEST_BDGD10 ORDER BY T.IDITEM ASC"

            ' Same join-and-DISTINCT pattern as the structure type list, but the link goes through
            ' the material table column of CARACPOSTES.
            Case Clas_Objetos.CO_Table_Estrutura_Material.Replace("`", "").ToLower
                Return "SELECT DISTINCT " &
                           "T.IDITEM, " &
                           "T.DESCRICAO " &
                       "FROM " &
                           "E2.BDGD_TABELAS_ITENS10 T, " &
                           "E2.CARACPOSTES C " &
                       "WHERE T.IDTABELA = C.IDTABMAT_BDGD10 ORDER BY T.IDITEM ASC"

            ' Uses the height table column. The +0 in ORDER BY sorts IDITEM numerically, so a
            ' height of 9 comes before 12.
            Case Clas_Objetos.CO_Table_Estrutura_Altura.Replace("`", "").ToLower
                Return "SELECT DISTINCT " &
                            "T.IDITEM, " &
                            "T.DESCRICAO " &
                        "FROM " &
                            "E2.BDGD_TABELAS_ITENS10 T, " &
                            "E2.CARACPOSTES C " &
                        "WHERE T.IDTABELA = C.IDTABALTURA_BDGD10 ORDER BY T.IDITEM+0 ASC"

            ' Uses the effort table column, also sorted numerically through +0.
            Case Clas_Objetos.CO_Table_Estrutura_Esforco.Replace("`", "").ToLower
                Return "SELECT DISTINCT " &
                            "T.IDITEM, " &
                           "T.DESCRICAO " &
                       "FROM " &
                           "E2.BDGD_TABELAS_ITENS10 T, " &
                           "E2.CARACPOSTES C " &
                       "WHERE T.IDTABELA = C.IDTABESF_BDGD10 ORDER BY T.IDITEM+0 ASC"

            ' The list is built inline: each SELECT on DUAL gives one constant row, and UNION
            ' stacks them. UNION also removes duplicate rows. With no ORDER BY, the row order is
            ' left to the database.
            Case Clas_Objetos.CO_Table_Posicao_Eq_Compensador_Reativo.Replace("`", "").ToLower
                Return "SELECT 'A' IDITEM,'Almoxarifado' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'R' IDITEM,'Rede' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'P' IDITEM,'Em Projeto' DESCRICAO FROM DUAL"

            ' Returns the same three inline rows (A, R, P) as the reactive compensator position
            ' list.
            Case Clas_Objetos.CO_Table_Posicao_Eq_Transformador.Replace("`", "").ToLower
                Return "SELECT 'A' IDITEM,'Almoxarifado' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'R' IDITEM,'Rede' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'P' IDITEM,'Em Projeto' DESCRICAO FROM DUAL"

            ' Owners come straight from PROPRIETARIOS, deduplicated and sorted by id.
            Case Clas_Objetos.CO_Table_Proprietario.Replace("`", "").ToLower
                Return "SELECT DISTINCT IDPROPRIETARIO IDITEM, DESCRICAO FROM E2.PROPRIETARIOS ORDER BY IDPROPRIETARIO ASC"

            ' Same three inline rows as the position lists. The trailing space inside the string
            ' does not change the rows returned.
            Case Clas_Objetos.CO_Table_Situacao_Eq_Compensador_Reativo.Replace("`", "").ToLower
                Return "SELECT 'A' IDITEM,'Almoxarifado' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'R' IDITEM,'Rede' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'P' IDITEM,'Em Projeto' DESCRICAO FROM DUAL "

            Case Clas_Objetos.CO_Table_Situacao_Eq_Transformador.Replace("`", "").ToLower
                Return "SELECT 'A' IDITEM,'Almoxarifado' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'R' IDITEM,'Rede' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'P' IDITEM,'Em Projeto' DESCRICAO FROM DUAL"

            ' For these current ratio lists, IDITEM and DESCRICAO hold the same column, so the
            ' label shown is the stored value itself.
            Case Clas_Objetos.CO_Table_Relacao_Corrente.Replace("`", "") & "_Eq_Regulador".ToLower
                Return "SELECT DISTINCT " &
                            "T.RELACAO_TC IDITEM, " &
                            "T.RELACAO_TC DESCRICAO " &
                       "FROM E2.EQ_REGULADOR T ORDER BY RELACAO_TC ASC"
            ' Reads the primary current column from IREGULADORA, deduplicated and sorted.
            Case Clas_Objetos.CO_Table_Relacao_Corrente.Replace("`", "") & "_Primario_Regulador".ToLower
                Return "SELECT DISTINCT " &
                            "T.TC_PRIMARIO IDITEM, " &
                            "T.TC_PRIMARIO DESCRICAO " &
                       "FROM E2.IREGULADORA T ORDER BY TC_PRIMARIO ASC"
            ' Reads the secondary current column from IREGULADORA, deduplicated and sorted.
            Case Clas_Objetos.CO_Table_Relacao_Corrente.Replace("`", "") & "_Secundario_Regulador".ToLower
                Return "SELECT DISTINCT " &
                            "T.TC_SECUNDARIO IDITEM, " &
                            "T.TC_SECUNDARIO DESCRICAO " &
                       "FROM E2.IREGULADORA T ORDER BY TC_SECUNDARIO ASC"

            ' Potential ratio list for the regulator equipment, taken from
            ' EQ_REGULADOR.PRIMARIO_TP, with value and label equal.
            Case Clas_Objetos.CO_Table_Relacao_Potencia.Replace("`", "") & "_Eq_Regulador".ToLower
                Return "SELECT DISTINCT " &
                            "T.PRIMARIO_TP IDITEM, " &
                            "T.PRIMARIO_TP DESCRICAO " &
                       "FROM E2.EQ_REGULADOR T ORDER BY PRIMARIO_TP ASC"
            ' Primary potential values from IREGULADORA, with value and label equal.
            Case Clas_Objetos.CO_Table_Relacao_Potencia.Replace("`", "") & "_Primario_Regulador".ToLower
                Return "SELECT DISTINCT " &
                            "T.TP_PRIMARIO IDITEM, " &
                            "T.TP_PRIMARIO DESCRICAO " &
                       "FROM E2.IREGULADORA T ORDER BY TP_PRIMARIO ASC"
            ' Secondary potential values from IREGULADORA, with value and label equal.
            Case Clas_Objetos.CO_Table_Relacao_Potencia.Replace("`", "") & "_Secundario_Regulador".ToLower
                Return "SELECT DISTINCT " &
                            "T.TP_SECUNDARIO IDITEM, " &
                            "T.TP_SECUNDARIO DESCRICAO " &
                       "FROM E2.IREGULADORA T ORDER BY TP_SECUNDARIO ASC"

            ' Lighting kit list, sorted by kit id.
            Case Clas_Objetos.CO_Table_Tipo_Braco_Luminaria.Replace("`", "").ToLower
                Return "SELECT DISTINCT IDKITILUMINACAO IDITEM,  DESCRICAO FROM E2.KIT_ILUMINACAO ORDER BY IDKITILUMINACAO ASC"

            ' Inline bypass options; the two-letter codes are the stored values and the text is
            ' the label.
            Case Clas_Objetos.CO_Table_Tipo_ByPass.Replace("`", "").ToLower
                Return "SELECT 'ND' IDITEM, 'Nenhuma' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'CF' IDITEM, 'Chave Fusível' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'CS' IDITEM, 'Chave Faca' DESCRICAO FROM DUAL"

            ' Reads the fixed item table 27 of BDGD_TABELAS_ITENS10. It has no +0 here, so
            ' ordering follows the IDITEM column type rather than forcing numbers.
            Case Clas_Objetos.CO_Table_Tipo_Capacidade_Elo_Fusivel.Replace("`", "").ToLower
                Return "SELECT DISTINCT " &
                            "T.IDITEM, " &
                            "T.DESCRICAO " &
                       "FROM " &
                           "E2.BDGD_TABELAS_ITENS10 T " &
                       "WHERE " &
                           "T.IDTABELA = 27 " &
                       "ORDER BY T.IDITEM ASC"

            ' Neither DISTINCT nor ORDER BY is used, so rows come back in whatever order the
            ' database gives.
            Case Clas_Objetos.CO_Table_Tipo_Classe.Replace("`", "").ToLower
                Return "SELECT IDCLASSE IDITEM, NOME DESCRICAO FROM E2.CLASSE"

            ' IDITEM joins class and subclass ids with a dash: class 2, subclass 5 gives "2-5",
            ' and the description is "class name - subclass name". The EXISTS test keeps only
            ' pairs that some UC row actually uses, and the sort is by class, then subclass.
            Case Clas_Objetos.CO_Table_Tipo_Classe_Sub.Replace("`", "").ToLower
                Return "SELECT " +
                              "(SUBCLASSE.IDCLASSE || '-' || SUBCLASSE.IDSUBCLASSE) IDITEM, " +
                              "(CLASSE.NOME || ' - ' || SUBCLASSE.NOME) DESCRICAO " +
                       "FROM E2.SUBCLASSE, E2.CLASSE " +
                       "WHERE SUBCLASSE.IDCLASSE = CLASSE.IDCLASSE " +
                       "AND EXISTS(SELECT 1 FROM E2.UC WHERE UC.IDCLASSE = SUBCLASSE.IDCLASSE AND UC.IDSUBCLASSE = SUBCLASSE.IDSUBCLASSE) " +
                       "ORDER BY SUBCLASSE.IDCLASSE ASC, SUBCLASSE.IDSUBCLASSE ASC"

            ' Voltage class list from fixed item table 18, sorted numerically through +0.
            Case Clas_Objetos.CO_Table_Tipo_Classe_Tensao.Replace("`", "").ToLower
                Return "SELECT DISTINCT T.IDITEM, T.DESCRICAO FROM E2.BDGD_TABELAS_ITENS10 T WHERE T.IDTABELA = 18 ORDER BY T.IDITEM+0 ASC"
            ' This suffix returns the same SQL as the regulator equipment potential ratio list.
            Case Clas_Objetos.CO_Table_Tipo_Classe_Tensao.Replace("`", "") & "_Eq_Regulador".ToLower
                Return "SELECT DISTINCT " &
                            "T.PRIMARIO_TP IDITEM, " &
                            "T.PRIMARIO_TP DESCRICAO " &
                       "FROM E2.EQ_REGULADOR T ORDER BY PRIMARIO_TP ASC"
            ' This suffix returns the same SQL as the primary regulator potential ratio list.
            Case Clas_Objetos.CO_Table_Tipo_Classe_Tensao.Replace("`", "") & "_Un_Regulador".ToLower
                Return "SELECT DISTINCT " &
                            "T.TP_PRIMARIO IDITEM, " &
                            "T.TP_PRIMARIO DESCRICAO " &
                       "FROM E2.IREGULADORA T ORDER BY TP_PRIMARIO ASC"

            ' The ids are quoted, so IDITEM comes back as text ('1' to '4'), not as numbers.
            Case Clas_Objetos.CO_Table_Tipo_Compensador_Reativo.Replace("`", "").ToLower
                Return "SELECT '1' IDITEM,'Direto' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT '2' IDITEM,'Por Tempo' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT '3' IDITEM,'Tensão' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT '4' IDITEM,'Tempo / Tensão' DESCRICAO FROM DUAL"

            ' Control types come from PAT_TABELAS_ITENS, fixed table 6, with IDCODIGO used as the
            ' item id.
            Case Clas_Objetos.CO_Table_Tipo_Controle.Replace("`", "").ToLower
                Return "SELECT IDCODIGO IDITEM, DESCRICAO FROM E2.PAT_TABELAS_ITENS WHERE IDTABELA = 6"

            Case Clas_Objetos.CO_Table_Tipo_Controle_Iluminacao.Replace("`", "").ToLower
                Return "SELECT 'I' IDITEM,'Individual' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'G' IDITEM,'Grupo' DESCRICAO FROM DUAL"

            ' Current list from fixed item table 32, sorted numerically through +0.
            Case Clas_Objetos.CO_Table_Tipo_Corrente.Replace("`", "").ToLower
                Return "SELECT DISTINCT " &
                            "T.IDITEM, " &
                            "T.DESCRICAO " &
                       "FROM E2.BDGD_TABELAS_ITENS10 T " &
                       "WHERE T.IDTABELA = 32 " &
                       "ORDER BY T.IDITEM+0 ASC"
            ' The description adds the unit to the value: a stored 200 shows as "200 (A)". IDITEM
            ' keeps the bare value.
            Case Clas_Objetos.CO_Table_Tipo_Corrente.Replace("`", "") & "_chave".ToLower
                Return "SELECT DISTINCT " &
                            "CORRENTE_CHAVE IDITEM, " &
                            "(CORRENTE_CHAVE || ' (A)') DESCRICAO " &
                       "FROM E2.ITRANSFOR ORDER BY CORRENTE_CHAVE ASC"
            ' Meter nominal currents are deduplicated but not sorted.
            Case Clas_Objetos.CO_Table_Tipo_Corrente.Replace("`", "") & "_medidor".ToLower
                Return "SELECT DISTINCT " &
                            "CORRENTE_NOMINAL IDITEM, " &
                            "CORRENTE_NOMINAL DESCRICAO " &
                       "FROM E2.MEDIDORES"
            ' Same primary current query as the primary regulator current-ratio case.
            Case Clas_Objetos.CO_Table_Tipo_Corrente.Replace("`", "") & "_Un_Regulador".ToLower
                Return "SELECT DISTINCT " &
                            "T.TC_PRIMARIO IDITEM, " &
                            "T.TC_PRIMARIO DESCRICAO " &
                       "FROM E2.IREGULADORA T ORDER BY TC_PRIMARIO ASC"

            ' Sectionalizer types are deduplicated and returned unsorted.
            Case Clas_Objetos.CO_Table_Tipo_Eq_Seccionador.Replace("`", "").ToLower
                Return "SELECT DISTINCT IDTIPOSECCIONADOR IDITEM, DESCRICAO FROM E2.TIPOS_SECCIONADORES"

            ' Four inline starter types. The trailing empty string adds nothing to the SQL.
            Case Clas_Objetos.CO_Table_Tipo_Eq_Partida_Iluminacao.Replace("`", "").ToLower
                Return "SELECT 'R' IDITEM,'Reator' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'A' IDITEM,'Autotransformador' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'N' IDITEM,'Não identificado' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'D' IDITEM,'Driver' DESCRICAO FROM DUAL " &
                       ""

            ' Phase connection list from fixed item table 19, with no ORDER BY.
            Case Clas_Objetos.CO_Table_Tipo_Fase_Conexao.Replace("`", "").ToLower
                Return "SELECT DISTINCT T.IDITEM, T.DESCRICAO FROM E2.BDGD_TABELAS_ITENS10 T WHERE T.IDTABELA = 19"

            ' Only tariffs referenced by at least one UC row are listed.
            Case Clas_Objetos.CO_Table_Tipo_Grupo_Tarifario.Replace("`", "").ToLower
                Return "SELECT IDTARIFA IDITEM, NOME DESCRICAO FROM E2.TARIFAS WHERE EXISTS(SELECT 1 FROM E2.UC WHERE UC.IDTARIFA = TARIFAS.IDTARIFA)"

            ' Same four inline rows (N, C, F, A) as the segment stretch type list.
            Case Clas_Objetos.CO_Table_Tipo_Jumper_Segmento.Replace("`", "").ToLower
                Return "SELECT 'N' IDITEM, 'Nenhum' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'C' IDITEM, 'Carga' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'F' IDITEM, 'Fonte' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'A' IDITEM, 'Ambos' DESCRICAO FROM DUAL"

            ' Lamp types are sorted by id.
            Case Clas_Objetos.CO_Table_Tipo_Lampada.Replace("`", "").ToLower
                Return "SELECT DISTINCT IDTIPOLAMPADA IDITEM, DESCRICAO FROM E2.TIPOS_LAMPADAS ORDER BY IDTIPOLAMPADA ASC"

            ' These ids are unquoted numeric literals, so IDITEM here is a number, unlike the
            ' quoted inline lists.
            Case Clas_Objetos.CO_Table_Tipo_Ligacao_Regulador.Replace("`", "").ToLower
                Return "SELECT 1 IDITEM, 'Monofásico de Tensão' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 2 IDITEM, 'Trifásico Booster' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 3 IDITEM, 'Delta aberto Booster' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 4 IDITEM, 'Delta fechado Booster' DESCRICAO FROM DUAL " &
                       "UNION " &
                        "SELECT 5 IDITEM, 'Estrela aterrado' DESCRICAO FROM DUAL"

            ' Connection list taken from LIGACAO_EQUIPTO and sorted by id.
            Case Clas_Objetos.CO_Table_Tipo_Ligacao_Transformador.Replace("`", "").ToLower
                Return "SELECT DISTINCT IDLIGACAOEQUIPTO IDITEM,  DESCRICAO FROM E2.LIGACAO_EQUIPTO ORDER BY IDLIGACAOEQUIPTO ASC"

            ' Same SQL as the transformer connection list, so both keys show the same rows.
            Case Clas_Objetos.CO_Table_Tipo_Ligacao_Interna_Transformador.Replace("`", "").ToLower
                Return "SELECT DISTINCT IDLIGACAOEQUIPTO IDITEM,  DESCRICAO FROM E2.LIGACAO_EQUIPTO ORDER BY IDLIGACAOEQUIPTO ASC"

            ' Six inline location codes; UNION leaves their order to the database.
            Case Clas_Objetos.CO_Table_Tipo_Local_Eq_Seccionador.Replace("`", "").ToLower
                Return "SELECT 'A' IDITEM,'Almoxarifado' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'S' IDITEM,'Instalação Seccionadora' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'C' IDITEM,'Instalação Capacitora' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'T' IDITEM,'Instalação Transformadora' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'R' IDITEM,'Instalação Reguladora' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'P' IDITEM,'Em Projeto' DESCRICAO FROM DUAL"

            ' Insulating medium list from fixed item table 21, sorted by IDITEM with no numeric
            ' cast.
            Case Clas_Objetos.CO_Table_Tipo_Meio_Isolante.Replace("`", "").ToLower
                Return "SELECT DISTINCT T.IDITEM, T.DESCRICAO FROM E2.BDGD_TABELAS_ITENS10 T WHERE T.IDTABELA = 21 ORDER BY T.IDITEM ASC"

            ' Two inline rows, T and R.
            Case Clas_Objetos.CO_Table_Tipo_Natureza_Segmento.Replace("`", "").ToLower
                Return "SELECT 'T' IDITEM, 'Tronco' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'R' IDITEM, 'Ramal' DESCRICAO FROM DUAL"

            ' Joins to PONTOSC so that only item tables referenced by TPONNOT_TAB contribute rows.
            ' DISTINCT removes the repeats the join creates.
            Case Clas_Objetos.CO_Table_Tipo_Ponto_Notavel.ToLower.Replace("`", "").ToLower
                Return "SELECT DISTINCT " &
                            "T.IDITEM, " &
                            "T.DESCRICAO " &
                       "FROM " &
                           "E2.BDGD_TABELAS_ITENS10 T, " &
                           "E2.PONTOSC P " &
                       "WHERE T.IDTABELA = P.TPONNOT_TAB " &
                       "ORDER BY T.IDITEM ASC"

            ' Inline NF/NA pair. The normal position list below returns the same two rows.
            Case Clas_Objetos.CO_Table_Tipo_Posicao_Estado_Operacao.Replace("`", "").ToLower
                Return "SELECT 'NF' IDITEM, 'Fechada' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'NA' IDITEM, 'Aberta' DESCRICAO FROM DUAL"

            ' Same NF/NA rows as the current state position list.
            Case Clas_Objetos.CO_Table_Tipo_Posicao_Normal_Operacao.Replace("`", "").ToLower
                Return "SELECT 'NF' IDITEM, 'Fechada' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'NA' IDITEM, 'Aberta' DESCRICAO FROM DUAL"

            ' IDITEM joins power and lamp type with a dash: power 150 with lamp type 3 gives
            ' "150-3", while the description is "3-lamp type description". So the power appears
            ' only in IDITEM, and callers must split it to recover the parts.
            Case Clas_Objetos.CO_Table_Tipo_Potencia_Iluminacao.Replace("`", "").ToLower
                Return "SELECT DISTINCT " &
                            "(L.POTENCIA || '-' || L.IDTIPOLAMPADA) IDITEM, " &
                            " (L.IDTIPOLAMPADA || '-' || T.DESCRICAO) DESCRICAO " &
                       "FROM E2.LAMPADAS L, E2.TIPOS_LAMPADAS T WHERE L.IDTIPOLAMPADA = T.IDTIPOLAMPADA"

            ' Substation post types are sorted by id.
            Case Clas_Objetos.CO_Table_Tipo_Posto_Transformacao.Replace("`", "").ToLower
                Return "SELECT DISTINCT IDTIPOPOSTO IDITEM,  DESCRICAO FROM E2.TIPO_POSTO ORDER BY IDTIPOPOSTO ASC"

            ' The label adds the unit to the power: a stored 75 shows as "75 (KVA)", while IDITEM
            ' stays 75.
            Case Clas_Objetos.CO_Table_Tipo_Potencia_Aparente.Replace("`", "") & "_trafo".ToLower
                Return "SELECT DISTINCT " &
                            "POTENCIA IDITEM, " &
                            "(POTENCIA || ' (KVA)') DESCRICAO " &
                       "FROM E2.ITRANSFOR ORDER BY POTENCIA ASC"

            ' Regulator powers from EQ_REGULADOR, with value and label equal, sorted.
            Case Clas_Objetos.CO_Table_Tipo_Potencia_Aparente.Replace("`", "") & "_Eq_Regulador".ToLower
                Return "SELECT DISTINCT " &
                            "T.POTENCIA IDITEM, " &
                            "T.POTENCIA DESCRICAO " &
                       "FROM E2.EQ_REGULADOR T ORDER BY POTENCIA ASC"

            ' Same SQL as the sectionalizer equipment type list.
            Case Clas_Objetos.CO_Table_Tipo_Seccionador.Replace("`", "").ToLower
                Return "SELECT DISTINCT IDTIPOSECCIONADOR IDITEM, DESCRICAO FROM E2.TIPOS_SECCIONADORES"
            ' Five inline substation types with numeric ids 1 to 5.
            Case Clas_Objetos.CO_Table_Tipo_Subestacao.Replace("`", "").ToLower
                Return "SELECT 1 IDITEM, 'Distribuidora' DESCRICAO FROM DUAL " &
                        "UNION " &
                        "SELECT 2 IDITEM, 'Rebaixadora' DESCRICAO FROM DUAL " &
                        "UNION " &
                        "SELECT 3 IDITEM, 'Geradora' DESCRICAO FROM DUAL " &
                        "UNION " &
                        "SELECT 4 IDITEM, 'Elevadora' DESCRICAO FROM DUAL " &
                        "UNION " &
                        "SELECT 5 IDITEM, 'Tomada de Energia' DESCRICAO FROM DUAL"

            ' Inline timer options D and I.
            Case Clas_Objetos.CO_Table_Tipo_Temporizador_Regulador.Replace("`", "").ToLower
                Return "SELECT 'D' IDITEM, 'Direto' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'I' IDITEM, 'Inverso' DESCRICAO FROM DUAL"

            ' Consumer supply voltages, using IDTENSAO as the id and the nominal voltage as the
            ' label.
            Case Clas_Objetos.CO_Table_Tipo_Tensao.Replace("`", "") & "_consumidor".ToLower
                Return "SELECT IDTENSAO IDITEM, TENSAO_NOMINAL DESCRICAO FROM E2.TENSAO_FORNEC_COM"

            ' Meter nominal voltages are deduplicated but not sorted.
            Case Clas_Objetos.CO_Table_Tipo_Tensao.Replace("`", "") & "_medidor".ToLower
                Return "SELECT DISTINCT " &
                            "TENSAO_NOMINAL IDITEM, " &
                            "TENSAO_NOMINAL DESCRICAO " &
                            "FROM E2.MEDIDORES"

            ' The label adds a volt suffix: a primary tap of 13800 shows as "13800 V".
            Case Clas_Objetos.CO_Table_Tipo_Tensao.Replace("`", "") & "_primaria".ToLower
                Return "SELECT DISTINCT " &
                            "TAP_PRIMARIO IDITEM, " &
                            "(TAP_PRIMARIO || ' V') DESCRICAO " &
                        "FROM E2.EQ_TRANSFORMADOR"
            ' Same volt suffix applied to the secondary tap values.
            Case Clas_Objetos.CO_Table_Tipo_Tensao.Replace("`", "") & "_secundaria".ToLower
                Return "SELECT DISTINCT " &
                            "TAP_SECUNDARIO IDITEM, " &
                            "(TAP_SECUNDARIO || ' V') DESCRICAO " &
                        "FROM E2.EQ_TRANSFORMADOR"
            ' Regulator reference voltages, with value and label equal, sorted.
            Case Clas_Objetos.CO_Table_Tipo_Tensao.Replace("`", "") & "_Un_Regulador".ToLower
                Return "SELECT DISTINCT " &
                            "T.TENSAO_REFERENCIA IDITEM, " &
                            "T.TENSAO_REFERENCIA DESCRICAO " &
                       "FROM E2.IREGULADORA T ORDER BY TENSAO_REFERENCIA ASC"

            ' Same four inline rows as the segment jumper type list.
            Case Clas_Objetos.CO_Table_Tipo_Trecho_Segmento.Replace("`", "").ToLower
                Return "SELECT 'N' IDITEM, 'Nenhum' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'C' IDITEM, 'Carga' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'F' IDITEM, 'Fonte' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'A' IDITEM, 'Ambos' DESCRICAO FROM DUAL"

            ' Unit list from fixed item table 16, sorted numerically through +0.
            Case Clas_Objetos.CO_Table_Tipo_Unidade.Replace("`", "").ToLower
                Return "SELECT DISTINCT T.IDITEM, T.DESCRICAO FROM E2.BDGD_TABELAS_ITENS10 T WHERE T.IDTABELA = 16 ORDER BY T.IDITEM+0 ASC"

            ' Five inline transformer unit codes, each a two-letter id.
            Case Clas_Objetos.CO_Table_Tipo_Unidade_Transformador.Replace("`", "").ToLower
                Return "SELECT 'PC' IDITEM,'Ponto Conexão' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'EE' IDITEM,'Estação Exclusiva' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'ET' IDITEM,'Estação Transformadora' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'EP' IDITEM,'Entrada Primária' DESCRICAO FROM DUAL " &
                       "UNION " &
                       "SELECT 'EC' IDITEM,'Estação Coletiva' DESCRICAO FROM DUAL"

            ' Literal labels skip the constant lookup and are compared directly with the
            ' normalized key. They are already lowercase with no backticks, so a key like
            ' "Potencia_Perdas_Trafo" still lands here.
            Case "potencia_perdas_trafo"
                Return "SELECT DISTINCT POTENCIA IDITEM, (POTENCIA || ' kVA') DESCRICAO FROM E2.PERDAS_TRAFO"

            ' Distinct phase values found in REDEPRIM. The same column serves as both id and
            ' label.
            Case "tipo_fase_smediatensao"
                Return "SELECT DISTINCT FASES AS IDITEM, FASES AS DESCRICAO FROM E2.REDEPRIM ORDER BY FASES ASC"

            ' The nested EXISTS keeps a unit only if some material uses it and that material
            ' appears in at least one structure.
            Case "pn_unidade_material"
                Return "SELECT IDUNIDADE IDITEM, NOME DESCRICAO FROM E2.UNIDADES U " +
                       "WHERE EXISTS(SELECT * FROM E2.MATERIAIS M WHERE M.IDUNIDADE = U.IDUNIDADE AND EXISTS(SELECT * FROM E2.ESTRUTURAS_MATERIAIS EM where EM.IDMATERIAL = M.IDMATERIAL))"
            ' The same two-level EXISTS filter as the unit list, applied to material groups.
            Case "pn_grupo_material"
                Return "SELECT IDGRUPOMATERIAL IDITEM, NOME DESCRICAO FROM E2.GRUPOSMATERIAIS G " +
                       "WHERE EXISTS(SELECT * FROM E2.MATERIAIS M WHERE M.IDGRUPOMATERIAL = G.IDGRUPOMATERIAL AND EXISTS(SELECT * FROM E2.ESTRUTURAS_MATERIAIS EM WHERE EM.IDMATERIAL = M.IDMATERIAL))"

            ' An unknown key returns an empty string rather than raising an error, so callers
            ' receive no query text for it.
            Case Else
                Return ""
        End Select

    End Function

#End Region

End Module
