Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Cad

'// Janelas de movimento abertas pela rota do programa (Mod_Forms.Call_Form_Mov): a troca de transformador é recusada
'// com inconsistência aberta e gravada depois de resolvida; a retirada de segmento de média tensão pela grade o retira.
Public Class EventsMovementTests

    Private ReadOnly iobj_Owner As New Form With {.Name = "Frm_Teste_Movimento"}

    Public Sub New()
        If Clas_MySQL.Adodb_Connection Is Nothing OrElse Clas_MySQL.Adodb_Connection.State <> 1 Then Mod_Start.Connect_Database()
        '// As janelas leem e escrevem datas no formato do programa (dd/MM/yyyy).
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Clas_Main.Usuario.Id = 9001 : Clas_Main.Usuario.Rule_Remove = "*"
        If CDbl(Db("SELECT COUNT(*) FROM `colaborador` WHERE `id_user` = ?", 9001)) = 0 Then Add("colaborador", "id_user", 9001, "descricao", "Teste")
        '// Responde "Sim" às caixas de mensagem das janelas (o Mono as lista em Application.OpenForms).
        Dim ltmr As New Timer With {.Interval = 100}
        AddHandler ltmr.Tick, Sub()
                                  For Each lfrm As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name.Contains("MessageBox")).ToList
                                      lfrm.DialogResult = DialogResult.Yes
                                  Next
                              End Sub
        ltmr.Start()
        iobj_Owner.Show()
    End Sub

    Private Shared Function Db(pSql As String, ParamArray pValues() As Object) As Object
        Dim lrs As New ADODB.Recordset
        Clas_MySQL.Query_Consult_Parameters(pSql, lrs, pValues)
        Return lrs.ToDataTable().Rows(0)(0)
    End Function

    Private Shared Function Add(pTable As String, ParamArray pPairs() As Object) As Double
        Dim lCols As New List(Of String), lVals As New List(Of Object)
        For lI As Integer = 0 To pPairs.Length - 1 Step 2
            lCols.Add("`" & CStr(pPairs(lI)) & "`") : lVals.Add(pPairs(lI + 1))
        Next
        Clas_MySQL.Execute_Parameters("INSERT INTO " & pTable & " (" & String.Join(",", lCols) & ") VALUES (" & String.Join(",", lCols.Select(Function(c) "?")) & ")", lVals.ToArray())
        Return CDbl(Db("SELECT LAST_INSERT_ID()"))
    End Function

    '// Abre a janela de movimento como o menu da lista faz e devolve a instância aberta.
    Private Function Open(pMenu As String, pPat As Double, pRule As String, pOld As Double, Optional pUnit As Double = 0) As Form
        Dim lcls As New Clas_Forms.Call_Forms With {.Id_Old = pOld, .Rule_Mov = pRule, .Id_Un_Transformador = pUnit, .Id_Pat = pPat, .Ds_Pat = "Período",
                                                    .Dt_Pat_Start = #1/1/2024#, .Dt_Pat_Finish = #12/31/2024#, .Dt_Movimento = #3/10/2024#}
        Mod_Forms.Call_Form_Mov(iobj_Owner, New ToolStripMenuItem With {.Name = pMenu}, lcls)
        Return iobj_Owner.OwnedForms.Last
    End Function

    '// Como o usuário: entra na caixa, digita e sai dela.
    Private Shared Sub Type(pBox As TextBox, pText As Object)
        GetType(Control).GetMethod("OnGotFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pBox, {EventArgs.Empty})
        pBox.Text = CStr(pText)
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pBox, {EventArgs.Empty})
    End Sub

    Private Shared Function Pat(pModel As String) As Double
        Dim lPat As Double = Add("pat", "descricao", "Período", "dt_inicio", #1/1/2024#, "dt_termino", #12/31/2024#, "ativo", 1)
        Add("pat_det", "id_pat", lPat, "id_regiao", 1, "modelo_ordem_bd_vida", pModel, "cod_ordem_bd_vida", pModel & "-1")
        Return lPat
    End Function

    <Fact>
    Public Sub Transformer_Replace_Is_Refused_While_A_Finding_Is_Open_And_Recorded_Once_Resolved()
        Dim lPat As Double = Pat("ODI")
        Dim lUnit As Double = Add("un_transformador", "descricao", "UT teste", "id_regiao", 1)
        Dim lOld As Double = Add("eq_transformador", "descricao", "antigo", "id_situacao_eq_transformador", 1, "id_un_transformador", lUnit, "id_regiao", 1)
        Dim lNew As Double = Add("eq_transformador", "descricao", "novo", "id_situacao_eq_transformador", 2, "id_posicao_eq_transformador", 3, "id_material_almox", 77)
        Dim lOut As Double = Add("`almox`.`out_warehouse`", "descricao", "Saída teste", "sequencia_os", 0)

        Dim lfrm As Frm_Movimento_Eq_Transformador_Dmv = Open("Tsp_Eq_Transformador_Dmv_Tsddb_Opcao_Tsmi_Trocar", lPat, Clas_Objetos.CO_Rule_Mov_Eq_Replace, lOld, lUnit)
        lfrm.Txt_Id_Tipo_Pnt_Movimento.Text = Mod_Business_Rules.Id_Type_Pnt_Moviment_Emergency
        Type(lfrm.Txt_Id_Eq_Transformador_New, lNew)

        '// Sem a saída do almoxarifado do novo transformador a validação fica aberta e a gravação é recusada.
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        Assert.Same(lfrm.Tcl_Dados_Tpg_Validacao, lfrm.Tcl_Dados.SelectedTab)
        Assert.Equal(0.0, CDbl(Db("SELECT COUNT(*) FROM `eq_transformador_dmv` WHERE `id_eq_transformador_new` = ?", lNew)))

        Type(lfrm.Txt_Id_Saida_Almox, lOut)
        Assert.Equal("", lfrm.Txt_Analise_Requisicao.Text)
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

        Assert.Equal(2.0, CDbl(Db("SELECT COUNT(*) FROM `eq_transformador_dmv` WHERE `id_eq_transformador_new` = ?", lNew)))
        Assert.Equal(lUnit, CDbl(Db("SELECT `id_un_transformador` FROM `eq_transformador` WHERE `id` = ?", lNew)))
        Assert.Equal(1.0, CDbl(Db("SELECT `id_situacao_eq_transformador` FROM `eq_transformador` WHERE `id` = ?", lNew)))
        Assert.True(IsDBNull(Db("SELECT `id_un_transformador` FROM `eq_transformador` WHERE `id` = ?", lOld)))
    End Sub

    <Fact>
    Public Sub Medium_Voltage_Span_Removal_Through_The_Window_Grid_Retires_The_Span()
        Dim lPat As Double = Pat("ODD")
        Dim lSpan As Double = Add("segmento_media_tensao", "descricao", "vão teste", "id_situacao_segmento_media_tensao", Mod_Business_Rules.Id_Segment_Medium_Voltage_Situation_Installed, "id_regiao", 1)

        Dim lfrm As Frm_Movimento_Segmento_Media_Tensao_Dmv = Open("Tsp_Segmento_Media_Tensao_Dmv_Tsddb_Opcao_Tsmi_Retirar", lPat, Clas_Objetos.CO_Rule_Mov_Pnt_Remove, lSpan)
        lfrm.Txt_Id_Tipo_Pnt_Movimento.Text = Mod_Business_Rules.Id_Type_Pnt_Moviment_Emergency
        lfrm.Txt_Id_Tipo_Pnt_Mov_Clas.Text = "1"
        lfrm.Txt_Id_Tipo_Pnt_Causas.Text = "1"
        lfrm.Txt_Id_Tipo_Motivo_Movimento.Text = "1"
        lfrm.Btn_Adiciona_Segmento_Media_Tensao_Retirar.PerformClick()
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

        Assert.Equal(1.0, CDbl(Db("SELECT COUNT(*) FROM `segmento_media_tensao_dmv` WHERE `id_segmento_media_tensao` = ?", lSpan)))
        Assert.Equal(4.0, CDbl(Db("SELECT `id_situacao_segmento_media_tensao` FROM `segmento_media_tensao` WHERE `id` = ?", lSpan)))
    End Sub

End Class
