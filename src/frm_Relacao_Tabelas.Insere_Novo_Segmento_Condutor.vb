' Builds and stores a new conductor segment row in the Falcon database for the frm_Relacao_Tabelas
' form. The single function receives ids for geometry, formation, phase and neutral material,
' insulation and gauge. It reads each id's sigla and descricao from its lookup table, composes a
' short and a long label from them, and runs one INSERT that copies every id, sigla and
' description into the segment row. Phase slots beyond the requested count, and an absent neutral,
' are filled with id 1 and the NIN / Não informado texts instead of a lookup. It returns the new
' row's id, or 0 when any step throws.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Dic

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form


#Region "Segmento_Condutor"

    ''' <summary>
    ''' Only one material, insulation and gauge id is taken for the phases, so each filled phase
    ''' slot (1 up to pQtd_Fases, at most 3) gets the same three values. The neutral has its own
    ''' three ids, which are used only when pNeutro is True. A pQtd_Fases of 0 or less leaves all
    ''' three phase slots at the default, and any value above 3 behaves like 3. The function returns
    ''' the id read after the insert, or 0 on any exception, so callers must treat 0 as failure.
    ''' </summary>
    Private Function Insere_Novo_Segmento_Condutor(pId_Geometria As Double, pId_Formacao As Double, pId_Material_Fase As Double, pId_Isolacao_Fase As Double, pId_Bitola_Fase As Double, pId_Material_Neutro As Double, pId_Isolacao_Neutro As Double, pId_Bitola_Neutro As Double, pQtd_Fases As Integer, pNeutro As Boolean) As Double
        Dim strSql As String = ""
        ' Inferred as Double from the 0.0 literal, matching the function's Double return type.
        Dim ID_Insert = 0.0
        ' Short label (sigla) cut to 100 characters before the insert; strDsSegmento below is the
        ' long label, cut to 255.
        Dim strSgSegmento As String = ""
        Dim strDsSegmento As String = ""
        ' Each component keeps an id, sigla and description triple. The id goes to an id_ column,
        ' and the two texts are copied into the matching sg_ and ds_ columns of the segment row.
        Dim idGeometria As Double = 0
        Dim sgGeometria As String = ""
        Dim dsGeometria As String = ""
        Dim idFormacao As Double = 0
        Dim sgFormacao As String = ""
        Dim dsFormacao As String = ""
        Dim idMaterialFase_1 As Double = 0
        Dim sgMaterialFase_1 As String = ""
        Dim dsMaterialFase_1 As String = ""
        Dim idMaterialFase_2 As Double = 0
        Dim sgMaterialFase_2 As String = ""
        Dim dsMaterialFase_2 As String = ""
        Dim idMaterialFase_3 As Double = 0
        Dim sgMaterialFase_3 As String = ""
        Dim dsMaterialFase_3 As String = ""

        Dim idMaterialNeutro As Double = 0
        Dim sgMaterialNeutro As String = ""
        Dim dsMaterialNeutro As String = ""
        Dim idIsolacaoFase_1 As Double = 0
        Dim sgIsolacaoFase_1 As String = ""
        Dim dsIsolacaoFase_1 As String = ""
        Dim idIsolacaoFase_2 As Double = 0
        Dim sgIsolacaoFase_2 As String = ""
        Dim dsIsolacaoFase_2 As String = ""
        Dim idIsolacaoFase_3 As Double = 0
        Dim sgIsolacaoFase_3 As String = ""
        Dim dsIsolacaoFase_3 As String = ""

        Dim idIsolacaoNeutro As Double = 0
        Dim sgIsolacaoNeutro As String = ""
        Dim dsIsolacaoNeutro As String = ""
        Dim idBitolaFase_1 As Double = 0
        Dim sgBitolaFase_1 As String = ""
        Dim dsBitolaFase_1 As String = ""
        Dim idBitolaFase_2 As Double = 0
        Dim sgBitolaFase_2 As String = ""
        Dim dsBitolaFase_2 As String = ""
        Dim idBitolaFase_3 As Double = 0
        Dim sgBitolaFase_3 As String = ""
        Dim dsBitolaFase_3 As String = ""

        Dim idBitolaNeutro As Double = 0
        Dim sgBitolaNeutro As String = ""
        Dim dsBitolaNeutro As String = ""


        ' Every lookup, label build, insert and id read runs inside this Try, so an error at any
        ' step ends in Return 0. An error raised after the Execute call also returns 0, even
        ' though the row has already been written.
        Try

            '############ BUSCA DOS CAMPOS SIGLA PORQUE AS SIGLAS SÃO ÚNICAS #################
            idGeometria = pId_Geometria
            ' The WHERE text is built by appending the numeric id to `id` = . The fourth argument
            ' is NIN for sigla lookups and Não informado for descricao lookups, the same texts the
            ' code assigns directly to unused slots. Geometry and formation are looked up whatever
            ' the phase count or neutral flag.
            sgGeometria = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Geometria, "`id` = " & pId_Geometria, "NIN", True)
            dsGeometria = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Geometria, "`id` = " & pId_Geometria, "Não informado", True)

            idFormacao = pId_Formacao
            sgFormacao = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Formacao, "`id` = " & pId_Formacao, "NIN", True)
            dsFormacao = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Formacao, "`id` = " & pId_Formacao, "Não informado", True)

            ' Phase 1 is filled when at least one phase is requested. All three phase blocks use
            ' the same ids, so for example pQtd_Fases = 2 makes phases 1 and 2 identical and
            ' leaves phase 3 defaulted.
            If pQtd_Fases >= 1 Then

                idMaterialFase_1 = pId_Material_Fase
                sgMaterialFase_1 = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Material, "`id` = " & pId_Material_Fase, "NIN", True)
                dsMaterialFase_1 = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Material, "`id` = " & pId_Material_Fase, "Não informado", True)

                idIsolacaoFase_1 = pId_Isolacao_Fase
                sgIsolacaoFase_1 = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Isolacao, "`id` = " & pId_Isolacao_Fase, "NIN", True)
                dsIsolacaoFase_1 = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Isolacao, "`id` = " & pId_Isolacao_Fase, "Não informado", True)

                idBitolaFase_1 = pId_Bitola_Fase
                sgBitolaFase_1 = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Bitola, "`id` = " & pId_Bitola_Fase, "NIN", True)
                dsBitolaFase_1 = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Bitola, "`id` = " & pId_Bitola_Fase, "Não informado", True)
            Else

                ' Unused slots get id 1 rather than 0, so the > 0 checks in the INSERT keep their
                ' columns, and the row stores id 1 with NIN and Não informado.
                idMaterialFase_1 = 1
                sgMaterialFase_1 = "NIN"
                dsMaterialFase_1 = "Não informado"

                idIsolacaoFase_1 = 1
                sgIsolacaoFase_1 = "NIN"
                dsIsolacaoFase_1 = "Não informado"

                idBitolaFase_1 = 1
                sgBitolaFase_1 = "NIN"
                dsBitolaFase_1 = "Não informado"
            End If

            ' Same pattern as phase 1 with a threshold of 2; the material, insulation and gauge
            ' lookups are repeated for this slot.
            If pQtd_Fases >= 2 Then

                idMaterialFase_2 = pId_Material_Fase
                sgMaterialFase_2 = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Material, "`id` = " & pId_Material_Fase, "NIN", True)
                dsMaterialFase_2 = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Material, "`id` = " & pId_Material_Fase, "Não informado", True)

                idIsolacaoFase_2 = pId_Isolacao_Fase
                sgIsolacaoFase_2 = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Isolacao, "`id` = " & pId_Isolacao_Fase, "NIN", True)
                dsIsolacaoFase_2 = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Isolacao, "`id` = " & pId_Isolacao_Fase, "Não informado", True)

                idBitolaFase_2 = pId_Bitola_Fase
                sgBitolaFase_2 = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Bitola, "`id` = " & pId_Bitola_Fase, "NIN", True)
                dsBitolaFase_2 = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Bitola, "`id` = " & pId_Bitola_Fase, "Não informado", True)
            Else

                idMaterialFase_2 = 1
                sgMaterialFase_2 = "NIN"
                dsMaterialFase_2 = "Não informado"

                idIsolacaoFase_2 = 1
                sgIsolacaoFase_2 = "NIN"
                dsIsolacaoFase_2 = "Não informado"

                idBitolaFase_2 = 1
                sgBitolaFase_2 = "NIN"
                dsBitolaFase_2 = "Não informado"
            End If

            ' Threshold 3 is the highest slot, so any pQtd_Fases of 3 or more fills all three
            ' phases.
            If pQtd_Fases >= 3 Then

                idMaterialFase_3 = pId_Material_Fase
                sgMaterialFase_3 = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Material, "`id` = " & pId_Material_Fase, "NIN", True)
                dsMaterialFase_3 = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Material, "`id` = " & pId_Material_Fase, "Não informado", True)

                idIsolacaoFase_3 = pId_Isolacao_Fase
                sgIsolacaoFase_3 = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Isolacao, "`id` = " & pId_Isolacao_Fase, "NIN", True)
                dsIsolacaoFase_3 = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Isolacao, "`id` = " & pId_Isolacao_Fase, "Não informado", True)

                idBitolaFase_3 = pId_Bitola_Fase
                sgBitolaFase_3 = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Bitola, "`id` = " & pId_Bitola_Fase, "NIN", True)
                dsBitolaFase_3 = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Bitola, "`id` = " & pId_Bitola_Fase, "Não informado", True)
            Else

                idMaterialFase_3 = 1
                sgMaterialFase_3 = "NIN"
                dsMaterialFase_3 = "Não informado"

                idIsolacaoFase_3 = 1
                sgIsolacaoFase_3 = "NIN"
                dsIsolacaoFase_3 = "Não informado"

                idBitolaFase_3 = 1
                sgBitolaFase_3 = "NIN"
                dsBitolaFase_3 = "Não informado"
            End If

            ' The neutral uses its own three ids and is filled only when pNeutro is True,
            ' independent of pQtd_Fases.
            If pNeutro Then

                idMaterialNeutro = pId_Material_Neutro
                sgMaterialNeutro = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Material, "`id` = " & pId_Material_Neutro, "NIN", True)
                dsMaterialNeutro = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Material, "`id` = " & pId_Material_Neutro, "Não informado", True)

                idIsolacaoNeutro = pId_Isolacao_Neutro
                sgIsolacaoNeutro = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Isolacao, "`id` = " & pId_Isolacao_Neutro, "NIN", True)
                dsIsolacaoNeutro = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Isolacao, "`id` = " & pId_Isolacao_Neutro, "Não informado", True)

                idBitolaNeutro = pId_Bitola_Neutro
                sgBitolaNeutro = GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Bitola, "`id` = " & pId_Bitola_Neutro, "NIN", True)
                dsBitolaNeutro = GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Condutor_Bitola, "`id` = " & pId_Bitola_Neutro, "Não informado", True)
            Else

                ' Same defaults as unused phases, so a segment without a neutral still writes all
                ' neutral columns.
                idMaterialNeutro = 1
                sgMaterialNeutro = "NIN"
                dsMaterialNeutro = "Não informado"

                idIsolacaoNeutro = 1
                sgIsolacaoNeutro = "NIN"
                dsIsolacaoNeutro = "Não informado"

                idBitolaNeutro = 1
                sgBitolaNeutro = "NIN"
                dsBitolaNeutro = "Não informado"
            End If

            strSgSegmento = ""
            ' The separator is added only when something is already in the string, so the first
            ' part present has no leading "/ ". A part is skipped only when its trimmed text is
            ' empty.
            If sgGeometria.Trim <> "" Then
                strSgSegmento &= IIf(strSgSegmento.Trim <> "", "/ ", "") & "G: " & sgGeometria.Trim
            End If
            If sgFormacao.Trim <> "" Then
                strSgSegmento &= IIf(strSgSegmento.Trim <> "", "/ ", "") & "F: " & sgFormacao.Trim
            End If
            ' The part is written when any of the four siglas is non-empty. Defaulted slots hold
            ' NIN, so they always satisfy this test.
            If sgMaterialFase_1.Trim <> "" Or sgMaterialFase_2.Trim <> "" Or sgMaterialFase_3.Trim <> "" Or sgMaterialNeutro.Trim <> "" Then
                strSgSegmento &= IIf(strSgSegmento.Trim <> "", "/ ", "") & "M: " & sgMaterialFase_1.Trim & "-" & sgMaterialFase_2.Trim & "-" & sgMaterialFase_3.Trim & "-" & sgMaterialNeutro.Trim
            End If
            If sgIsolacaoFase_1.Trim <> "" Or sgIsolacaoFase_2.Trim <> "" Or sgIsolacaoFase_3.Trim <> "" Or sgIsolacaoNeutro.Trim <> "" Then
                strSgSegmento &= IIf(strSgSegmento.Trim <> "", "/ ", "") & "I: " & sgIsolacaoFase_1.Trim & "-" & sgIsolacaoFase_2.Trim & "-" & sgIsolacaoFase_3.Trim & "-" & sgIsolacaoNeutro.Trim
            End If
            If sgBitolaFase_1.Trim <> "" Or sgBitolaFase_2.Trim <> "" Or sgBitolaFase_3.Trim <> "" Or sgBitolaNeutro.Trim <> "" Then
                strSgSegmento &= IIf(strSgSegmento.Trim <> "", "/ ", "") & "B: " & sgBitolaFase_1.Trim & "-" & sgBitolaFase_2.Trim & "-" & sgBitolaFase_3.Trim & "-" & sgBitolaNeutro.Trim
            End If
            ' Strings.Left returns the whole string when it is shorter than 100 characters, so
            ' only longer labels are cut, possibly in the middle of a part.
            strSgSegmento = Strings.Left(strSgSegmento, 100)

            ' The long label uses the same layout as the short one but with descricao texts, so an
            ' unused slot shows Não informado instead of NIN.
            strDsSegmento = ""
            If dsGeometria.Trim <> "" Then
                strDsSegmento &= IIf(strDsSegmento.Trim <> "", "/ ", "") & "G: " & dsGeometria.Trim
            End If
            If dsFormacao.Trim <> "" Then
                strDsSegmento &= IIf(strDsSegmento.Trim <> "", "/ ", "") & "F: " & dsFormacao.Trim
            End If
            If dsMaterialFase_1.Trim <> "" Or dsMaterialFase_2.Trim <> "" Or dsMaterialFase_3.Trim <> "" Or dsMaterialNeutro.Trim <> "" Then
                strDsSegmento &= IIf(strDsSegmento.Trim <> "", "/ ", "") & "M: " & dsMaterialFase_1.Trim & "-" & dsMaterialFase_2.Trim & "-" & dsMaterialFase_3.Trim & "-" & dsMaterialNeutro.Trim
            End If
            If dsIsolacaoFase_1.Trim <> "" Or dsIsolacaoFase_2.Trim <> "" Or dsIsolacaoFase_3.Trim <> "" Or dsIsolacaoNeutro.Trim <> "" Then
                strDsSegmento &= IIf(strDsSegmento.Trim <> "", "/ ", "") & "I: " & dsIsolacaoFase_1.Trim & "-" & dsIsolacaoFase_2.Trim & "-" & dsIsolacaoFase_3.Trim & "-" & dsIsolacaoNeutro.Trim
            End If
            If dsBitolaFase_1.Trim <> "" Or dsBitolaFase_2.Trim <> "" Or dsBitolaFase_3.Trim <> "" Or dsBitolaNeutro.Trim <> "" Then
                strDsSegmento &= IIf(strDsSegmento.Trim <> "", "/ ", "") & "B: " & dsBitolaFase_1.Trim & "-" & dsBitolaFase_2.Trim & "-" & dsBitolaFase_3.Trim & "-" & dsBitolaNeutro.Trim
            End If
            ' Cut to 255 characters by the same Strings.Left rule.
            strDsSegmento = Strings.Left(strDsSegmento, 255)

            ' Uses MySQL's INSERT ... SET column = value form, with the database name from
            ' Integracao.BD_Falcon prefixing the table. The first assignment has no leading comma
            ' and every later one starts with one, so sigla must stay first.
            strSql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Segmento_Condutor & " SET "
            ' Text values go through Set_String_MySql before being placed between single quotes;
            ' ids are concatenated unquoted as numbers.
            strSql &= "  `sigla` = '" & Clas_Main.Set_String_MySql(strSgSegmento, False) & "'"
            strSql &= ", `descricao` = '" & Clas_Main.Set_String_MySql(strDsSegmento, False) & "'"

            ' Geometry and formation columns are always written, whatever the phase count or
            ' neutral flag.
            strSql &= ", `id_geometria` =  " & idGeometria
            strSql &= ", `sg_geometria` = '" & Clas_Main.Set_String_MySql(sgGeometria, False) & "'"
            strSql &= ", `ds_geometria` = '" & Clas_Main.Set_String_MySql(dsGeometria, False) & "'"

            strSql &= ", `id_formacao` =  " & idFormacao
            strSql &= ", `sg_formacao` = '" & Clas_Main.Set_String_MySql(sgFormacao, False) & "'"
            strSql &= ", `ds_formacao` = '" & Clas_Main.Set_String_MySql(dsFormacao, False) & "'"

            ' Each of the twelve slot groups writes its id, sg_ and ds_ columns only when the id
            ' is above 0. Unused slots hold 1, so a group is left out only when the caller passes
            ' an id of 0 or less. In that case those columns receive the table's defaults.
            strSql &= IIf(idMaterialFase_1 > 0, ", `id_material_fase_1` =  " & idMaterialFase_1, "")
            strSql &= IIf(idMaterialFase_1 > 0, ", `sg_material_fase_1` = '" & Clas_Main.Set_String_MySql(sgMaterialFase_1, False) & "'", "")
            strSql &= IIf(idMaterialFase_1 > 0, ", `ds_material_fase_1` = '" & Clas_Main.Set_String_MySql(dsMaterialFase_1, False) & "'", "")

            strSql &= IIf(idMaterialFase_2 > 0, ", `id_material_fase_2` =  " & idMaterialFase_2, "")
            strSql &= IIf(idMaterialFase_2 > 0, ", `sg_material_fase_2` = '" & Clas_Main.Set_String_MySql(sgMaterialFase_2, False) & "'", "")
            strSql &= IIf(idMaterialFase_2 > 0, ", `ds_material_fase_2` = '" & Clas_Main.Set_String_MySql(dsMaterialFase_2, False) & "'", "")

            strSql &= IIf(idMaterialFase_3 > 0, ", `id_material_fase_3` =  " & idMaterialFase_3, "")
            strSql &= IIf(idMaterialFase_3 > 0, ", `sg_material_fase_3` = '" & Clas_Main.Set_String_MySql(sgMaterialFase_3, False) & "'", "")
            strSql &= IIf(idMaterialFase_3 > 0, ", `ds_material_fase_3` = '" & Clas_Main.Set_String_MySql(dsMaterialFase_3, False) & "'", "")

            strSql &= IIf(idMaterialNeutro > 0, ", `id_material_neutro` =  " & idMaterialNeutro, "")
            strSql &= IIf(idMaterialNeutro > 0, ", `sg_material_neutro` = '" & Clas_Main.Set_String_MySql(sgMaterialNeutro, False) & "'", "")
            strSql &= IIf(idMaterialNeutro > 0, ", `ds_material_neutro` = '" & Clas_Main.Set_String_MySql(dsMaterialNeutro, False) & "'", "")

            strSql &= IIf(idIsolacaoFase_1 > 0, ", `id_isolacao_fase_1` =  " & idIsolacaoFase_1, "")
            strSql &= IIf(idIsolacaoFase_1 > 0, ", `sg_isolacao_fase_1` = '" & Clas_Main.Set_String_MySql(sgIsolacaoFase_1, False) & "'", "")
            strSql &= IIf(idIsolacaoFase_1 > 0, ", `ds_isolacao_fase_1` = '" & Clas_Main.Set_String_MySql(dsIsolacaoFase_1, False) & "'", "")

            strSql &= IIf(idIsolacaoFase_2 > 0, ", `id_isolacao_fase_2` =  " & idIsolacaoFase_2, "")
            strSql &= IIf(idIsolacaoFase_2 > 0, ", `sg_isolacao_fase_2` = '" & Clas_Main.Set_String_MySql(sgIsolacaoFase_2, False) & "'", "")
            strSql &= IIf(idIsolacaoFase_2 > 0, ", `ds_isolacao_fase_2` = '" & Clas_Main.Set_String_MySql(dsIsolacaoFase_2, False) & "'", "")

            strSql &= IIf(idIsolacaoFase_3 > 0, ", `id_isolacao_fase_3` =  " & idIsolacaoFase_3, "")
            strSql &= IIf(idIsolacaoFase_3 > 0, ", `sg_isolacao_fase_3` = '" & Clas_Main.Set_String_MySql(sgIsolacaoFase_3, False) & "'", "")
            strSql &= IIf(idIsolacaoFase_3 > 0, ", `ds_isolacao_fase_3` = '" & Clas_Main.Set_String_MySql(dsIsolacaoFase_3, False) & "'", "")

            strSql &= IIf(idIsolacaoNeutro > 0, ", `id_isolacao_neutro` =  " & idIsolacaoNeutro, "")
            strSql &= IIf(idIsolacaoNeutro > 0, ", `sg_isolacao_neutro` = '" & Clas_Main.Set_String_MySql(sgIsolacaoNeutro, False) & "'", "")
            strSql &= IIf(idIsolacaoNeutro > 0, ", `ds_isolacao_neutro` = '" & Clas_Main.Set_String_MySql(dsIsolacaoNeutro, False) & "'", "")

            strSql &= IIf(idBitolaFase_1 > 0, ", `id_bitola_fase_1` =  " & idBitolaFase_1, "")
            strSql &= IIf(idBitolaFase_1 > 0, ", `sg_bitola_fase_1` = '" & Clas_Main.Set_String_MySql(sgBitolaFase_1, False) & "'", "")
            strSql &= IIf(idBitolaFase_1 > 0, ", `ds_bitola_fase_1` = '" & Clas_Main.Set_String_MySql(dsBitolaFase_1, False) & "'", "")

            strSql &= IIf(idBitolaFase_2 > 0, ", `id_bitola_fase_2` =  " & idBitolaFase_2, "")
            strSql &= IIf(idBitolaFase_2 > 0, ", `sg_bitola_fase_2` = '" & Clas_Main.Set_String_MySql(sgBitolaFase_2, False) & "'", "")
            strSql &= IIf(idBitolaFase_2 > 0, ", `ds_bitola_fase_2` = '" & Clas_Main.Set_String_MySql(dsBitolaFase_2, False) & "'", "")

            strSql &= IIf(idBitolaFase_3 > 0, ", `id_bitola_fase_3` =  " & idBitolaFase_3, "")
            strSql &= IIf(idBitolaFase_3 > 0, ", `sg_bitola_fase_3` = '" & Clas_Main.Set_String_MySql(sgBitolaFase_3, False) & "'", "")
            strSql &= IIf(idBitolaFase_3 > 0, ", `ds_bitola_fase_3` = '" & Clas_Main.Set_String_MySql(dsBitolaFase_3, False) & "'", "")

            strSql &= IIf(idBitolaNeutro > 0, ", `id_bitola_neutro` =  " & idBitolaNeutro, "")
            strSql &= IIf(idBitolaNeutro > 0, ", `sg_bitola_neutro` = '" & Clas_Main.Set_String_MySql(sgBitolaNeutro, False) & "'", "")
            strSql &= IIf(idBitolaNeutro > 0, ", `ds_bitola_neutro` = '" & Clas_Main.Set_String_MySql(dsBitolaNeutro, False) & "'", "")

            ' New segments are stored as active. dt_cadastro is set from the database server's
            ' clock by CURRENT_TIMESTAMP(), not the client's clock.
            strSql &= ", `ativo` = 1"
            strSql &= ", `dt_cadastro` = CURRENT_TIMESTAMP() "

            ' Runs on the shared Clas_MySQL.Adodb_Connection. It must run before the id read
            ' below, which asks for the last inserted id of the segment table.
            Clas_MySQL.Adodb_Connection.Execute(strSql)

            ' Called right after Execute with the full database-qualified table name and an empty
            ' second argument; the value read becomes the function's result.
            ID_Insert = Get_Last_Insert_ID(Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Segmento_Condutor, "")

            Return ID_Insert
        Catch ex As Exception

            ' 0 signals failure for any exception from the lookups, the insert or the id read. The
            ' exception itself is discarded, so callers get no message, only the 0.
            Return 0
        End Try



    End Function

#End Region

End Class
