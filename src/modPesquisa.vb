' Opens a simple search window, Frm_Pesquisa_Simples, set up for one column layout per call and
' left open over the calling form. Each layout is a set of three Public arrays: a two-dimensional
' array of header text and a one-letter code, an array of backtick-quoted column names, and an
' array handed over as the filter columns. Each Pesquisar_ Sub creates a new form, copies into
' properties P0 to P12 the caller's table, origin method, criterion, title and extra object plus
' its own array set, then calls Show. The Subs keep no state of their own; only the column arrays
' are shared, and they are read each time a Sub runs.
Imports Falcon_Cad.modCadastro
Imports Falcon_Sup
Imports Falcon_Sys
Imports System.Windows.Forms
Module modPesquisa
    ''' <summary>
    ''' Each row of a p6 array is {header text, one-letter code}, and row i describes the same
    ''' column as entry i of the matching p7 and p8 arrays. Every set in this module gives its three
    ''' arrays the same length and order. The codes used in this module are D, E and C.
    ''' </summary>
    Public p6_f_colunas_pn_estrtura_material(,) As String = {{"Código", "D"}, {"Descrição", "E"}, {"Sigla Unidade", "C"}, {"Desc.Unidade", "E"}}
    ''' <summary>
    ''' The backticks are part of each string, so the names reach the form already quoted as
    ''' identifiers.
    ''' </summary>
    Public p7_f_colunas_pn_estrtura_material() As String = {"`id`", "`descricao`", "`sg_unidade`", "`ds_unidade`"}
    ''' <summary>
    ''' In every set of this module the p8 list repeats the p7 list entry for entry. These fields
    ''' are not ReadOnly, so reassigning or editing one changes every later search its Sub opens,
    ''' because the Sub reads the field at call time.
    ''' </summary>
    Public p8_f_colunas_pn_estrtura_material() As String = {"`id`", "`descricao`", "`sg_unidade`", "`ds_unidade`"}
    ''' <summary>
    ''' The "Detalhado" header maps to `descricao_det`, a second text column beside `descricao`, and
    ''' "Unidade" here uses code C.
    ''' </summary>
    Public p6_f_colunas_material_almox(,) As String = {{"Código", "D"}, {"Descrição", "E"}, {"Detalhado", "E"}, {"Unidade", "C"}}
    Public p7_f_colunas_material_almox() As String = {"`id`", "`descricao`", "`descricao_det`", "`unidade`"}
    Public p8_f_colunas_material_almox() As String = {"`id`", "`descricao`", "`descricao_det`", "`unidade`"}
    ''' <summary>
    ''' Beside the row's own id, sigla and descricao, this set adds the group's sigla and
    ''' description (`sg_grupo`, `ds_grupo`).
    ''' </summary>
    Public p6_f_colunas_pn_subgrupo_estruturas(,) As String = {{"Código", "D"}, {"Sigla", "C"}, {"Descrição", "E"}, {"Sg.Grupo", "E"}, {"Desc.Grupo", "E"}}
    Public p7_f_colunas_pn_subgrupo_estruturas() As String = {"`id`", "`sigla`", "`descricao`", "`sg_grupo`", "`ds_grupo`"}
    Public p8_f_colunas_pn_subgrupo_estruturas() As String = {"`id`", "`sigla`", "`descricao`", "`sg_grupo`", "`ds_grupo`"}
    ''' <summary>
    ''' This set is the subgroup set with `sg_subgrupo` and `ds_subgrupo` appended, giving seven
    ''' columns.
    ''' </summary>
    Public p6_f_colunas_pn_estruturas(,) As String = {{"Código", "D"}, {"Sigla", "C"}, {"Descrição", "E"}, {"Sg.Grupo", "E"}, {"Desc.Grupo", "E"}, {"Sg.SubGrupo", "E"}, {"Desc.SubGrupo", "E"}}
    Public p7_f_colunas_pn_estruturas() As String = {"`id`", "`sigla`", "`descricao`", "`sg_grupo`", "`ds_grupo`", "`sg_subgrupo`", "`ds_subgrupo`"}
    Public p8_f_colunas_pn_estruturas() As String = {"`id`", "`sigla`", "`descricao`", "`sg_grupo`", "`ds_grupo`", "`sg_subgrupo`", "`ds_subgrupo`"}
    ''' <summary>
    ''' This is the base DDA layout. Every dda set below starts with `id` and `cod_id`, ends with
    ''' `descr`, and puts one or two value columns in between.
    ''' </summary>
    Public p6_dda_colunas_padrao_1(,) As String = {{"Código", "D"}, {"Aneel", "C"}, {"Descrição", "E"}}
    Public p7_dda_colunas_padrao_1() As String = {"`id`", "`cod_id`", "`descr`"}
    Public p8_dda_colunas_padrao_1() As String = {"`id`", "`cod_id`", "`descr`"}
    ''' <summary>
    ''' The tclaten and tten sets have identical contents in all three arrays, so a change to one is
    ''' not carried to the other.
    ''' </summary>
    Public p6_dda_colunas_tclaten(,) As String = {{"Código", "D"}, {"Aneel", "C"}, {"Tensão", "D"}, {"Descrição", "E"}}
    Public p7_dda_colunas_tclaten() As String = {"`id`", "`cod_id`", "`ten`", "`descr`"}
    Public p8_dda_colunas_tclaten() As String = {"`id`", "`cod_id`", "`ten`", "`descr`"}
    ''' <summary>
    ''' The value column is `cor`, and its header carries the unit "(A)". Value columns in the dda
    ''' sets use code D, the same as `id`.
    ''' </summary>
    Public p6_dda_colunas_tcor(,) As String = {{"Código", "D"}, {"Aneel", "C"}, {"Corrente (A)", "D"}, {"Descrição", "E"}}
    Public p7_dda_colunas_tcor() As String = {"`id`", "`cod_id`", "`cor`", "`descr`"}
    Public p8_dda_colunas_tcor() As String = {"`id`", "`cod_id`", "`cor`", "`descr`"}
    Public p6_dda_colunas_testalt(,) As String = {{"Código", "D"}, {"Aneel", "C"}, {"Altura", "D"}, {"Descrição", "E"}}
    Public p7_dda_colunas_testalt() As String = {"`id`", "`cod_id`", "`alt`", "`descr`"}
    Public p8_dda_colunas_testalt() As String = {"`id`", "`cod_id`", "`alt`", "`descr`"}
    Public p6_dda_colunas_testesf(,) As String = {{"Código", "D"}, {"Aneel", "C"}, {"Esforço", "D"}, {"Descrição", "E"}}
    Public p7_dda_colunas_testesf() As String = {"`id`", "`cod_id`", "`esf`", "`descr`"}
    Public p8_dda_colunas_testesf() As String = {"`id`", "`cod_id`", "`esf`", "`descr`"}
    ''' <summary>
    ''' This is the only dda set with two value columns, `quant_fios` and `fases`, so it has five
    ''' entries per array.
    ''' </summary>
    Public p6_dda_colunas_tfascon(,) As String = {{"Código", "D"}, {"Aneel", "C"}, {"Qtd.Fios", "D"}, {"Qtd.Fases", "D"}, {"Descrição", "E"}}
    Public p7_dda_colunas_tfascon() As String = {"`id`", "`cod_id`", "`quant_fios`", "`fases`", "`descr`"}
    Public p8_dda_colunas_tfascon() As String = {"`id`", "`cod_id`", "`quant_fios`", "`fases`", "`descr`"}
    ''' <summary>
    ''' The tpotaprt and tpotrtv sets share the names `id`, `cod_id`, `pot` and `descr`. They differ
    ''' only in the header unit, kVA here and kVAr below.
    ''' </summary>
    Public p6_dda_colunas_tpotaprt(,) As String = {{"Código", "D"}, {"Aneel", "C"}, {"Potência (kVA)", "D"}, {"Descrição", "E"}}
    Public p7_dda_colunas_tpotaprt() As String = {"`id`", "`cod_id`", "`pot`", "`descr`"}
    Public p8_dda_colunas_tpotaprt() As String = {"`id`", "`cod_id`", "`pot`", "`descr`"}
    Public p6_dda_colunas_tpotrtv(,) As String = {{"Código", "D"}, {"Aneel", "C"}, {"Potência (kVAr)", "D"}, {"Descrição", "E"}}
    Public p7_dda_colunas_tpotrtv() As String = {"`id`", "`cod_id`", "`pot`", "`descr`"}
    Public p8_dda_colunas_tpotrtv() As String = {"`id`", "`cod_id`", "`pot`", "`descr`"}
    Public p6_dda_colunas_tten(,) As String = {{"Código", "D"}, {"Aneel", "C"}, {"Tensão", "D"}, {"Descrição", "E"}}
    Public p7_dda_colunas_tten() As String = {"`id`", "`cod_id`", "`ten`", "`descr`"}
    Public p8_dda_colunas_tten() As String = {"`id`", "`cod_id`", "`ten`", "`descr`"}
    ''' <summary>
    ''' "Unidade" uses code D here, while the material_almox set gives its "Unidade" column code C.
    ''' </summary>
    Public p6_dda_colunas_tuni(,) As String = {{"Código", "D"}, {"Aneel", "C"}, {"Unidade", "D"}, {"Descrição", "E"}}
    Public p7_dda_colunas_tuni() As String = {"`id`", "`cod_id`", "`unidade`", "`descr`"}
    Public p8_dda_colunas_tuni() As String = {"`id`", "`cod_id`", "`unidade`", "`descr`"}
    ''' <summary>
    ''' Opens the search window with the Pn_Estrutura_Material columns over the table named by
    ''' pTabela. The Sub fixes the columns and the caller chooses the table. The optional arguments
    ''' default to an empty criterion, an empty title and Nothing. The Sub returns nothing and ends
    ''' right after Show.
    ''' </summary>
    Sub Pesquisar_Falcon_Pn_Estrutura_Material(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim P_Search_Window_Pn_Estrtura_Material As New Frm_Pesquisa_Simples
        ' IIf evaluates both branches and yields an Object that is then assigned to the property.
        ' Trim is called on pTituloPesquisa, so passing Nothing explicitly raises
        ' NullReferenceException. The default "" or a blank title such as "   " trims to "" and
        ' gives "Pesquisa Geral". A non-blank title is passed untrimmed, so " Materiais " keeps
        ' its spaces.
        P_Search_Window_Pn_Estrtura_Material.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        ' The origin method string is passed through unchecked, exactly as the caller gave it.
        P_Search_Window_Pn_Estrtura_Material.P1_Origin_Method = pMetodoOrigem
        P_Search_Window_Pn_Estrtura_Material.P2_Table_Name = pTabela
        P_Search_Window_Pn_Estrtura_Material.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        ' Ordering and grouping are left as "" in every Sub of this module; only the caller's
        ' criterion narrows the search.
        P_Search_Window_Pn_Estrtura_Material.P4_Order_By = ""
        ' The numbering is offset by one: the p6 array goes to P5, p7 to P6 and p8 to P7. Pair
        ' arrays with properties by the name suffix, not the digit.
        P_Search_Window_Pn_Estrtura_Material.P5_Columns_Friend_Alignment = p6_f_colunas_pn_estrtura_material
        P_Search_Window_Pn_Estrtura_Material.P6_Columns_Name = p7_f_colunas_pn_estrtura_material
        P_Search_Window_Pn_Estrtura_Material.P7_Columns_Filter = p8_f_colunas_pn_estrtura_material
        ' P8 True, P10 0 and P12 False are the same constants in every Sub here, so differences
        ' between searches come only from the column arrays and the caller's arguments.
        P_Search_Window_Pn_Estrtura_Material.P8_Return_Result = True
        P_Search_Window_Pn_Estrtura_Material.P9_Group_By = ""
        P_Search_Window_Pn_Estrtura_Material.P10_Return_Columns_Deal = 0
        ' The caller's extra object is stored untouched for the form; it is Nothing when omitted.
        P_Search_Window_Pn_Estrtura_Material.P11_Return_Second_Parameter = pParametroOpcional
        P_Search_Window_Pn_Estrtura_Material.P12_Completed_Query = False
        ' Show with an owner opens the window modelessly and returns at once. The window stays in
        ' front of pFormOrigem and is closed or hidden with it, so no selection exists yet when
        ' this Sub returns.
        P_Search_Window_Pn_Estrtura_Material.Show(pFormOrigem)
    End Sub
    ''' <summary>
    ''' Same steps as Pesquisar_Falcon_Pn_Estrutura_Material, with the material_almox column set. A
    ''' new form is built on every call, so two calls open two independent windows.
    ''' </summary>
    Sub Pesquisar_Falcon_Material_Almox(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim P_Search_Window_Material_Almox As New Frm_Pesquisa_Simples
        ' The title rule matches the other Subs: a blank or omitted title gives "Pesquisa Geral",
        ' and an explicit Nothing throws.
        P_Search_Window_Material_Almox.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        P_Search_Window_Material_Almox.P1_Origin_Method = pMetodoOrigem
        P_Search_Window_Material_Almox.P2_Table_Name = pTabela
        P_Search_Window_Material_Almox.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        P_Search_Window_Material_Almox.P4_Order_By = ""
        ' The material_almox arrays go to P5, P6 and P7 in the same offset order as in the first
        ' Sub.
        P_Search_Window_Material_Almox.P5_Columns_Friend_Alignment = p6_f_colunas_material_almox
        P_Search_Window_Material_Almox.P6_Columns_Name = p7_f_colunas_material_almox
        P_Search_Window_Material_Almox.P7_Columns_Filter = p8_f_colunas_material_almox
        P_Search_Window_Material_Almox.P8_Return_Result = True
        P_Search_Window_Material_Almox.P9_Group_By = ""
        P_Search_Window_Material_Almox.P10_Return_Columns_Deal = 0
        P_Search_Window_Material_Almox.P11_Return_Second_Parameter = pParametroOpcional
        P_Search_Window_Material_Almox.P12_Completed_Query = False
        P_Search_Window_Material_Almox.Show(pFormOrigem)
    End Sub
    ''' <summary>
    ''' Opens the search with the five-column subgroup layout; every other property is set as in the
    ''' Subs above.
    ''' </summary>
    Sub Pesquisar_Falcon_Pn_Subgrupo_Estruturas(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim P_Search_Window_Pn_Subgrupo_estruturas As New Frm_Pesquisa_Simples
        P_Search_Window_Pn_Subgrupo_estruturas.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        P_Search_Window_Pn_Subgrupo_estruturas.P1_Origin_Method = pMetodoOrigem
        P_Search_Window_Pn_Subgrupo_estruturas.P2_Table_Name = pTabela
        P_Search_Window_Pn_Subgrupo_estruturas.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        P_Search_Window_Pn_Subgrupo_estruturas.P4_Order_By = ""
        ' These are the subgroup arrays, whose `sg_grupo` and `ds_grupo` columns let the window
        ' show the parent group beside each row.
        P_Search_Window_Pn_Subgrupo_estruturas.P5_Columns_Friend_Alignment = p6_f_colunas_pn_subgrupo_estruturas
        P_Search_Window_Pn_Subgrupo_estruturas.P6_Columns_Name = p7_f_colunas_pn_subgrupo_estruturas
        P_Search_Window_Pn_Subgrupo_estruturas.P7_Columns_Filter = p8_f_colunas_pn_subgrupo_estruturas
        P_Search_Window_Pn_Subgrupo_estruturas.P8_Return_Result = True
        P_Search_Window_Pn_Subgrupo_estruturas.P9_Group_By = ""
        P_Search_Window_Pn_Subgrupo_estruturas.P10_Return_Columns_Deal = 0
        P_Search_Window_Pn_Subgrupo_estruturas.P11_Return_Second_Parameter = pParametroOpcional
        P_Search_Window_Pn_Subgrupo_estruturas.P12_Completed_Query = False
        P_Search_Window_Pn_Subgrupo_estruturas.Show(pFormOrigem)
    End Sub
    ''' <summary>
    ''' Opens the search with the seven-column structures layout; only the arrays differ from the
    ''' subgroup Sub.
    ''' </summary>
    Sub Pesquisar_Falcon_Pn_Estruturas(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim P_Search_Window_Pn_Estruturas As New Frm_Pesquisa_Simples
        P_Search_Window_Pn_Estruturas.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        P_Search_Window_Pn_Estruturas.P1_Origin_Method = pMetodoOrigem
        P_Search_Window_Pn_Estruturas.P2_Table_Name = pTabela
        P_Search_Window_Pn_Estruturas.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        P_Search_Window_Pn_Estruturas.P4_Order_By = ""
        ' These arrays are the widest set in the module, so this window gets the most columns.
        P_Search_Window_Pn_Estruturas.P5_Columns_Friend_Alignment = p6_f_colunas_pn_estruturas
        P_Search_Window_Pn_Estruturas.P6_Columns_Name = p7_f_colunas_pn_estruturas
        P_Search_Window_Pn_Estruturas.P7_Columns_Filter = p8_f_colunas_pn_estruturas
        P_Search_Window_Pn_Estruturas.P8_Return_Result = True
        P_Search_Window_Pn_Estruturas.P9_Group_By = ""
        P_Search_Window_Pn_Estruturas.P10_Return_Columns_Deal = 0
        P_Search_Window_Pn_Estruturas.P11_Return_Second_Parameter = pParametroOpcional
        P_Search_Window_Pn_Estruturas.P12_Completed_Query = False
        P_Search_Window_Pn_Estruturas.Show(pFormOrigem)
    End Sub
    ''' <summary>
    ''' Opens the search with the three-column base DDA layout over any table the caller names. The
    ''' Subs below keep this exact sequence and change only the arrays.
    ''' </summary>
    Sub Pesquisar_DDA_Tabela_Padrao_1(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim p_T_Padrao_1 As New Frm_Pesquisa_Simples
        p_T_Padrao_1.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        p_T_Padrao_1.P1_Origin_Method = pMetodoOrigem
        p_T_Padrao_1.P2_Table_Name = pTabela
        p_T_Padrao_1.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        p_T_Padrao_1.P4_Order_By = ""
        ' P5, P6 and P7 receive the padrao_1 arrays, whose only non-key column is `descr`.
        p_T_Padrao_1.P5_Columns_Friend_Alignment = p6_dda_colunas_padrao_1
        p_T_Padrao_1.P6_Columns_Name = p7_dda_colunas_padrao_1
        p_T_Padrao_1.P7_Columns_Filter = p8_dda_colunas_padrao_1
        p_T_Padrao_1.P8_Return_Result = True
        p_T_Padrao_1.P9_Group_By = ""
        p_T_Padrao_1.P10_Return_Columns_Deal = 0
        p_T_Padrao_1.P11_Return_Second_Parameter = pParametroOpcional
        p_T_Padrao_1.P12_Completed_Query = False
        p_T_Padrao_1.Show(pFormOrigem)
    End Sub
    ''' <summary>
    ''' Opens the search with the tclaten layout, which adds the `ten` column between `cod_id` and
    ''' `descr`.
    ''' </summary>
    Sub Pesquisar_DDA_Tabela_tclaten(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim p_T_tclaten As New Frm_Pesquisa_Simples
        p_T_tclaten.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        p_T_tclaten.P1_Origin_Method = pMetodoOrigem
        p_T_tclaten.P2_Table_Name = pTabela
        p_T_tclaten.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        p_T_tclaten.P4_Order_By = ""
        ' These three arrays hold the same contents as the tten arrays, yet
        ' Pesquisar_DDA_Tabela_tten reads its own fields.
        p_T_tclaten.P5_Columns_Friend_Alignment = p6_dda_colunas_tclaten
        p_T_tclaten.P6_Columns_Name = p7_dda_colunas_tclaten
        p_T_tclaten.P7_Columns_Filter = p8_dda_colunas_tclaten
        p_T_tclaten.P8_Return_Result = True
        p_T_tclaten.P9_Group_By = ""
        p_T_tclaten.P10_Return_Columns_Deal = 0
        p_T_tclaten.P11_Return_Second_Parameter = pParametroOpcional
        p_T_tclaten.P12_Completed_Query = False
        p_T_tclaten.Show(pFormOrigem)
    End Sub
    ''' <summary>
    ''' Opens the search with the tcor layout, whose value column is `cor`.
    ''' </summary>
    Sub Pesquisar_DDA_Tabela_tcor(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim p_T_tcor As New Frm_Pesquisa_Simples
        p_T_tcor.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        p_T_tcor.P1_Origin_Method = pMetodoOrigem
        p_T_tcor.P2_Table_Name = pTabela
        p_T_tcor.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        p_T_tcor.P4_Order_By = ""
        ' The tcor arrays are passed to P5, P6 and P7 here.
        p_T_tcor.P5_Columns_Friend_Alignment = p6_dda_colunas_tcor
        p_T_tcor.P6_Columns_Name = p7_dda_colunas_tcor
        p_T_tcor.P7_Columns_Filter = p8_dda_colunas_tcor
        p_T_tcor.P8_Return_Result = True
        p_T_tcor.P9_Group_By = ""
        p_T_tcor.P10_Return_Columns_Deal = 0
        p_T_tcor.P11_Return_Second_Parameter = pParametroOpcional
        p_T_tcor.P12_Completed_Query = False
        p_T_tcor.Show(pFormOrigem)
    End Sub
    ''' <summary>
    ''' Opens the search with the testalt layout, whose value column is `alt`.
    ''' </summary>
    Sub Pesquisar_DDA_Tabela_testalt(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim p_T_testalt As New Frm_Pesquisa_Simples
        p_T_testalt.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        p_T_testalt.P1_Origin_Method = pMetodoOrigem
        p_T_testalt.P2_Table_Name = pTabela
        p_T_testalt.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        p_T_testalt.P4_Order_By = ""
        ' The testalt arrays are passed to P5, P6 and P7 here.
        p_T_testalt.P5_Columns_Friend_Alignment = p6_dda_colunas_testalt
        p_T_testalt.P6_Columns_Name = p7_dda_colunas_testalt
        p_T_testalt.P7_Columns_Filter = p8_dda_colunas_testalt
        p_T_testalt.P8_Return_Result = True
        p_T_testalt.P9_Group_By = ""
        p_T_testalt.P10_Return_Columns_Deal = 0
        p_T_testalt.P11_Return_Second_Parameter = pParametroOpcional
        p_T_testalt.P12_Completed_Query = False
        p_T_testalt.Show(pFormOrigem)
    End Sub
    ''' <summary>
    ''' Opens the search with the testesf layout, whose value column is `esf`.
    ''' </summary>
    Sub Pesquisar_DDA_Tabela_testesf(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim p_T_testesf As New Frm_Pesquisa_Simples
        p_T_testesf.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        p_T_testesf.P1_Origin_Method = pMetodoOrigem
        p_T_testesf.P2_Table_Name = pTabela
        p_T_testesf.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        p_T_testesf.P4_Order_By = ""
        ' The testesf arrays are passed to P5, P6 and P7 here.
        p_T_testesf.P5_Columns_Friend_Alignment = p6_dda_colunas_testesf
        p_T_testesf.P6_Columns_Name = p7_dda_colunas_testesf
        p_T_testesf.P7_Columns_Filter = p8_dda_colunas_testesf
        p_T_testesf.P8_Return_Result = True
        p_T_testesf.P9_Group_By = ""
        p_T_testesf.P10_Return_Columns_Deal = 0
        p_T_testesf.P11_Return_Second_Parameter = pParametroOpcional
        p_T_testesf.P12_Completed_Query = False
        p_T_testesf.Show(pFormOrigem)
    End Sub
    ''' <summary>
    ''' Opens the search with the five-column tfascon layout, which has `quant_fios` and `fases` as
    ''' value columns.
    ''' </summary>
    Sub Pesquisar_DDA_Tabela_tfascon(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim p_T_tfascon As New Frm_Pesquisa_Simples
        p_T_tfascon.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        p_T_tfascon.P1_Origin_Method = pMetodoOrigem
        p_T_tfascon.P2_Table_Name = pTabela
        p_T_tfascon.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        p_T_tfascon.P4_Order_By = ""
        ' P5 gets five header rows here, and P6 and P7 get five names each, keeping the three
        ' arrays at equal length.
        p_T_tfascon.P5_Columns_Friend_Alignment = p6_dda_colunas_tfascon
        p_T_tfascon.P6_Columns_Name = p7_dda_colunas_tfascon
        p_T_tfascon.P7_Columns_Filter = p8_dda_colunas_tfascon
        p_T_tfascon.P8_Return_Result = True
        p_T_tfascon.P9_Group_By = ""
        p_T_tfascon.P10_Return_Columns_Deal = 0
        p_T_tfascon.P11_Return_Second_Parameter = pParametroOpcional
        p_T_tfascon.P12_Completed_Query = False
        p_T_tfascon.Show(pFormOrigem)
    End Sub
    ''' <summary>
    ''' Opens the search with the tpotaprt layout, whose `pot` column is headed in kVA.
    ''' </summary>
    Sub Pesquisar_DDA_Tabela_tpotaprt(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim p_T_tpotaprt As New Frm_Pesquisa_Simples
        p_T_tpotaprt.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        p_T_tpotaprt.P1_Origin_Method = pMetodoOrigem
        p_T_tpotaprt.P2_Table_Name = pTabela
        p_T_tpotaprt.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        p_T_tpotaprt.P4_Order_By = ""
        ' The tpotaprt arrays are passed to P5, P6 and P7 here.
        p_T_tpotaprt.P5_Columns_Friend_Alignment = p6_dda_colunas_tpotaprt
        p_T_tpotaprt.P6_Columns_Name = p7_dda_colunas_tpotaprt
        p_T_tpotaprt.P7_Columns_Filter = p8_dda_colunas_tpotaprt
        p_T_tpotaprt.P8_Return_Result = True
        p_T_tpotaprt.P9_Group_By = ""
        p_T_tpotaprt.P10_Return_Columns_Deal = 0
        p_T_tpotaprt.P11_Return_Second_Parameter = pParametroOpcional
        p_T_tpotaprt.P12_Completed_Query = False
        p_T_tpotaprt.Show(pFormOrigem)
    End Sub
    ''' <summary>
    ''' Opens the search with the tpotrtv layout. It reads the same `pot` column name as tpotaprt,
    ''' but its header shows kVAr.
    ''' </summary>
    Sub Pesquisar_DDA_Tabela_tpotrtv(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim p_T_tpotrtv As New Frm_Pesquisa_Simples
        p_T_tpotrtv.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        p_T_tpotrtv.P1_Origin_Method = pMetodoOrigem
        p_T_tpotrtv.P2_Table_Name = pTabela
        p_T_tpotrtv.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        p_T_tpotrtv.P4_Order_By = ""
        ' The tpotrtv arrays are passed to P5, P6 and P7 here.
        p_T_tpotrtv.P5_Columns_Friend_Alignment = p6_dda_colunas_tpotrtv
        p_T_tpotrtv.P6_Columns_Name = p7_dda_colunas_tpotrtv
        p_T_tpotrtv.P7_Columns_Filter = p8_dda_colunas_tpotrtv
        p_T_tpotrtv.P8_Return_Result = True
        p_T_tpotrtv.P9_Group_By = ""
        p_T_tpotrtv.P10_Return_Columns_Deal = 0
        p_T_tpotrtv.P11_Return_Second_Parameter = pParametroOpcional
        p_T_tpotrtv.P12_Completed_Query = False
        p_T_tpotrtv.Show(pFormOrigem)
    End Sub
    ''' <summary>
    ''' Opens the search with the tten layout, whose arrays match tclaten's in content but are
    ''' separate fields.
    ''' </summary>
    Sub Pesquisar_DDA_Tabela_tten(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim p_T_tten As New Frm_Pesquisa_Simples
        p_T_tten.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        p_T_tten.P1_Origin_Method = pMetodoOrigem
        p_T_tten.P2_Table_Name = pTabela
        p_T_tten.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        p_T_tten.P4_Order_By = ""
        ' The tten arrays are passed to P5, P6 and P7 here.
        p_T_tten.P5_Columns_Friend_Alignment = p6_dda_colunas_tten
        p_T_tten.P6_Columns_Name = p7_dda_colunas_tten
        p_T_tten.P7_Columns_Filter = p8_dda_colunas_tten
        p_T_tten.P8_Return_Result = True
        p_T_tten.P9_Group_By = ""
        p_T_tten.P10_Return_Columns_Deal = 0
        p_T_tten.P11_Return_Second_Parameter = pParametroOpcional
        p_T_tten.P12_Completed_Query = False
        p_T_tten.Show(pFormOrigem)
    End Sub
    ''' <summary>
    ''' Opens the search with the tuni layout, whose value column is `unidade`.
    ''' </summary>
    Sub Pesquisar_DDA_Tabela_tuni(pFormOrigem As Form, pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        Dim p_T_tuni As New Frm_Pesquisa_Simples
        p_T_tuni.P0_Search_Window_Title = IIf(pTituloPesquisa.Trim <> "", pTituloPesquisa, "Pesquisa Geral")
        p_T_tuni.P1_Origin_Method = pMetodoOrigem
        p_T_tuni.P2_Table_Name = pTabela
        p_T_tuni.P3_Optional_Criterion = pCriterioOpcional 'add criterio
        p_T_tuni.P4_Order_By = ""
        ' The tuni arrays are passed to P5, P6 and P7 here.
        p_T_tuni.P5_Columns_Friend_Alignment = p6_dda_colunas_tuni
        p_T_tuni.P6_Columns_Name = p7_dda_colunas_tuni
        p_T_tuni.P7_Columns_Filter = p8_dda_colunas_tuni
        p_T_tuni.P8_Return_Result = True
        p_T_tuni.P9_Group_By = ""
        p_T_tuni.P10_Return_Columns_Deal = 0
        p_T_tuni.P11_Return_Second_Parameter = pParametroOpcional
        p_T_tuni.P12_Completed_Query = False
        ' Like every Sub here, this one returns as soon as the owned window is shown, without
        ' waiting for a choice.
        p_T_tuni.Show(pFormOrigem)
    End Sub

End Module
