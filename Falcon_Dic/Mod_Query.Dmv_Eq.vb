'// Regras de movimentação das janelas de transformador, seccionador e conjunto de medição: como Add_Eq_Regulator_Dmv,
'// e cada linha <item>_dmv leva também os ids antigo/novo e a unidade nas colunas _old/_new da janela.
Partial Public Module Mod_Query

    ''' <summary>
    ''' Shared path for the three equipment windows below. pItem and pUnit are table-name stems, and
    ''' all of the window's other values go to Mv_Eq_Dmv unchanged. The only thing added here is a
    ''' dictionary of id columns whose names are built from those stems.
    ''' </summary>
    Private Function Mv_Eq_Window_Dmv(ByVal pItem As String, ByVal pUnit As String, ByVal pId_New As Object, ByVal pId_Old As Object, ByVal pId_Unit As Object,
                                      ByVal pDt_Install As Object, ByVal pDt_Retired As Object, ByVal pMotive_New As Object, ByVal pMotive_Old As Object,
                                      ByVal pDeactivates As Boolean, ByVal pRegion_New As Long, ByVal pRegion_Old As Long, ByVal pObservation As String,
                                      ByVal pSequence_Os As Object, ByVal pOs As Object, ByVal pSub_Os As Object, ByVal pPat As Object, ByVal pPat_Det_New As Object,
                                      ByVal pPat_Det_Old As Object, ByVal pLaudo As Object, ByVal pDs_Laudo As String, ByVal pSaida As Object, ByVal pDs_Saida As String,
                                      ByVal pAnalise As String, ByVal pParecer As String) As Boolean
        ' The dictionary is written as alternating name/value pairs. Names are built by
        ' concatenation, so pItem "eq_transformador" with pUnit "un_transformador" yields
        ' id_eq_transformador_new, id_eq_transformador_old and id_un_transformador. The two region
        ' ids and the new/old asset-detail ids always use fixed column names. The item, unit and
        ' asset-detail ids go through Mv_Num first, while the regions are already Long and are
        ' passed as they are.
        Return Mv_Eq_Dmv(pItem, pUnit, pId_New, pId_Old, pId_Unit, pDt_Install, pDt_Retired, pMotive_New, pMotive_Old, pDeactivates, pRegion_New, pRegion_Old,
                         pObservation, pSequence_Os, pOs, pSub_Os, pPat, pPat_Det_New, pPat_Det_Old, pLaudo, pDs_Laudo, pSaida, pDs_Saida, pAnalise, pParecer,
                         Mv_Dic("id_" & pItem & "_new", Mv_Num(pId_New), "id_" & pItem & "_old", Mv_Num(pId_Old), "id_" & pUnit, Mv_Num(pId_Unit),
                                "id_regiao_new", pRegion_New, "id_regiao_old", pRegion_Old, "id_pat_det_new", Mv_Num(pPat_Det_New), "id_pat_det_old", Mv_Num(pPat_Det_Old)))
    End Function

    ''' <summary>
    ''' Transformer movement from the window. The item and unit stems are fixed, so the caller
    ''' cannot point the row at another unit table. pRule is accepted in the signature but is not
    ''' forwarded.
    ''' </summary>
    Public Function Add_Eq_Transformer_Dmv(ByVal pId_New As Object, ByVal pId_Old As Object, ByVal pId_Unit As Object, ByVal pDt_Install As Object, ByVal pDt_Retired As Object,
                                           ByVal pRule As String, ByVal pMotive_New As Object, ByVal pMotive_Old As Object, ByVal pDeactivates As Boolean, ByVal pRegion_New As Long,
                                           ByVal pRegion_Old As Long, ByVal pObservation As String, ByVal pSequence_Os As Object, ByVal pOs As Object, ByVal pSub_Os As Object,
                                           ByVal pPat As Object, ByVal pPat_Det_New As Object, ByVal pPat_Det_Old As Object, ByVal pLaudo As Object, ByVal pDs_Laudo As String,
                                           ByVal pSaida As Object, ByVal pDs_Saida As String, ByVal pAnalise As String, ByVal pParecer As String) As Boolean
        ' With these stems, the item columns become id_eq_transformador_new/_old and the unit
        ' column becomes id_un_transformador.
        Return Mv_Eq_Window_Dmv("eq_transformador", "un_transformador", pId_New, pId_Old, pId_Unit, pDt_Install, pDt_Retired, pMotive_New, pMotive_Old, pDeactivates,
                                pRegion_New, pRegion_Old, pObservation, pSequence_Os, pOs, pSub_Os, pPat, pPat_Det_New, pPat_Det_Old, pLaudo, pDs_Laudo, pSaida, pDs_Saida, pAnalise, pParecer)
    End Function

    '// A chave vai para a unidade escolhida na janela (seccionador, transformador, regulador ou compensador).
    Public Function Add_Eq_Disconnector_Dmv(ByVal pId_New As Object, ByVal pId_Old As Object, ByVal pId_Unit As Object, ByVal pDt_Install As Object, ByVal pDt_Retired As Object,
                                            ByVal pRule As String, ByVal pMotive_New As Object, ByVal pMotive_Old As Object, ByVal pDeactivates As Boolean, ByVal pRegion_New As Long,
                                            ByVal pRegion_Old As Long, ByVal pObservation As String, ByVal pSequence_Os As Object, ByVal pOs As Object, ByVal pSub_Os As Object,
                                            ByVal pPat As Object, ByVal pPat_Det_New As Object, ByVal pPat_Det_Old As Object, ByVal pLaudo As Object, ByVal pDs_Laudo As String,
                                            ByVal pSaida As Object, ByVal pDs_Saida As String, ByVal pAnalise As String, ByVal pParecer As String,
                                            Optional ByVal pUnit As String = "un_seccionador") As Boolean
        ' pUnit may arrive quoted or in mixed case, since it names a table. Stripping backticks
        ' and lowercasing turns "`UN_Transformador`" into "un_transformador". That lets "id_" &
        ' pUnit form the plain column name id_un_transformador. With the default pUnit, the unit
        ' column is id_un_seccionador.
        Return Mv_Eq_Window_Dmv("eq_seccionador", pUnit.Replace("`", "").ToLower, pId_New, pId_Old, pId_Unit, pDt_Install, pDt_Retired, pMotive_New, pMotive_Old, pDeactivates,
                                pRegion_New, pRegion_Old, pObservation, pSequence_Os, pOs, pSub_Os, pPat, pPat_Det_New, pPat_Det_Old, pLaudo, pDs_Laudo, pSaida, pDs_Saida, pAnalise, pParecer)
    End Function

    '// Conjunto de medição de uma unidade consumidora.
    Public Function Add_Conjunct_Meterage_Dmv(ByVal pId_New As Object, ByVal pId_Old As Object, ByVal pId_Unit As Object, ByVal pDt_Install As Object, ByVal pDt_Retired As Object,
                                              ByVal pRule As String, ByVal pMotive_New As Object, ByVal pMotive_Old As Object, ByVal pDeactivates As Boolean, ByVal pRegion_New As Long,
                                              ByVal pRegion_Old As Long, ByVal pObservation As String, ByVal pSequence_Os As Object, ByVal pOs As Object, ByVal pSub_Os As Object,
                                              ByVal pPat As Object, ByVal pPat_Det_New As Object, ByVal pPat_Det_Old As Object, ByVal pLaudo As Object, ByVal pDs_Laudo As String,
                                              ByVal pSaida As Object, ByVal pDs_Saida As String, ByVal pAnalise As String, ByVal pParecer As String) As Boolean
        ' The measurement set is paired with the consumer-unit table. The columns become
        ' id_conjunto_medicao_new/_old and id_un_consumidor, so here the item stem is not prefixed
        ' with eq_ the way the other two are.
        Return Mv_Eq_Window_Dmv("conjunto_medicao", "un_consumidor", pId_New, pId_Old, pId_Unit, pDt_Install, pDt_Retired, pMotive_New, pMotive_Old, pDeactivates,
                                pRegion_New, pRegion_Old, pObservation, pSequence_Os, pOs, pSub_Os, pPat, pPat_Det_New, pPat_Det_Old, pLaudo, pDs_Laudo, pSaida, pDs_Saida, pAnalise, pParecer)
    End Function

End Module
