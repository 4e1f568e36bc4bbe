Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Cad

'// Troca de regulador aberta pela lista de equipamentos da unidade, com o período do patrimônio digitado.
Public Class FollowUpTests

    Private ReadOnly iobj_Owner As New Form With {.Name = "Frm_Teste_Seguimento"}

    Public Sub New()
        If Clas_MySQL.Adodb_Connection Is Nothing OrElse Clas_MySQL.Adodb_Connection.State <> 1 Then Mod_Start.Connect_Database()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Clas_Main.Usuario.Id = 9001 : Clas_Main.Usuario.Rule_Remove = "*"
        If CDbl(Db("SELECT COUNT(*) FROM `colaborador` WHERE `id_user` = ?", 9001)) = 0 Then Add("colaborador", "id_user", 9001, "descricao", "Teste")
        '// Responde "Sim" às caixas de mensagem das janelas.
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

    Private Shared Sub Type(pBox As TextBox, pText As Object)
        GetType(Control).GetMethod("OnGotFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pBox, {EventArgs.Empty})
        pBox.Text = CStr(pText)
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pBox, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Regulator_Replacement_From_The_Unit_List_Saves_With_Only_The_Period_Typed()
        Dim lPat As Double = Add("pat", "descricao", "Período", "dt_inicio", Today.AddMonths(-1), "dt_termino", Today.AddMonths(1), "ativo", 1)
        Add("pat_det", "id_pat", lPat, "id_regiao", 1, "modelo_ordem_bd_vida", "ODI", "cod_ordem_bd_vida", "ODI-1")
        Add("pat_det", "id_pat", lPat, "id_regiao", 1, "modelo_ordem_bd_vida", "ODD", "cod_ordem_bd_vida", "ODD-1")
        Dim lUnit As Double = Add("un_regulador", "descricao", "UR teste", "id_regiao", 1)
        Dim lOld As Double = Add("eq_regulador", "descricao", "antigo", "id_situacao_eq_regulador", 1, "id_un_regulador", lUnit, "id_regiao", 1)
        Dim lNew As Double = Add("eq_regulador", "descricao", "novo", "id_situacao_eq_regulador", 2, "id_regiao", 1)

        Mod_Forms.Call_Form(iobj_Owner, New Button With {.Name = "Btn_Cadastro_Un_Regulador"}, New Clas_Forms.Call_Forms)
        Dim lfrm_Unit As Frm_Cadastro_Un_Regulador = iobj_Owner.OwnedForms.Last
        Type(lfrm_Unit.Txt_Id, lUnit)
        lfrm_Unit.Tsp_Barra_Opcoes_Tsb_Eq_Regulador.PerformClick()
        Dim lfrm_List As Frm_Lista_Eq_Regulador = lfrm_Unit.OwnedForms.OfType(Of Frm_Lista_Eq_Regulador).Last
        lfrm_List.Dwg_Eq_Regulador.Rows(0).Selected = True
        lfrm_List.Tsp_Eq_Regulador_Tsddb_Opcao_Tsmi_Trocar.PerformClick()
        Dim lfrm As Frm_Movimento_Eq_Regulador_Dmv = lfrm_List.OwnedForms.OfType(Of Frm_Movimento_Eq_Regulador_Dmv).Last
        Type(lfrm.Txt_Id_Pat, lPat)
        Type(lfrm.Txt_Id_Eq_Regulador, lNew)
        lfrm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

        Assert.Equal(lUnit, CDbl(Db("SELECT `id_un_regulador` FROM `eq_regulador` WHERE `id` = ?", lNew)))
        Assert.Equal("ODI-1", Db("SELECT `pat_det_cod_ordem_bd_vida` FROM `eq_regulador_dmv` WHERE `id_eq_regulador` = ?", lNew))
    End Sub

End Class
