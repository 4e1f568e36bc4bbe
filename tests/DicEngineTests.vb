Imports Falcon_Sup
Imports Falcon_Cad

'// Motor dos cadastros (Falcon_Dic) pelas janelas reais, abertas como Mod_Forms as abre; as caixas de mensagem
'// são respondidas por um timer (Answer) enquanto estão abertas.
Public Class DicEngineTests

    Private ReadOnly iobj_Answers As New Queue(Of Func(Of Form, Boolean))

    '//O timer fica na thread do teste, a que roda as caixas modais.
    Public Sub New()
        If Clas_MySQL.Adodb_Connection.State <> 1 Then Clas_MySQL.Connect_MySql("127.0.0.1", 3306, "falcon", "falcon", "falcon")
        Clas_Main.Integracao.BD_Falcon = "falcon"
        Dim ltmr As New Timer With {.Interval = 150}
        AddHandler ltmr.Tick, Sub()
                                  For Each lfrm As Form In Application.OpenForms.Cast(Of Form).ToList
                                      If iobj_Answers.Count > 0 AndAlso lfrm.Modal AndAlso iobj_Answers.Peek()(lfrm) Then iobj_Answers.Dequeue()
                                  Next
                              End Sub
        ltmr.Start()
    End Sub

    '// Resposta a uma caixa de mensagem (Sim/Ok).
    Private Sub Answer_Yes()
        iobj_Answers.Enqueue(Function(f) If(f.GetType.Name.Contains("MessageBox"), Set_Result(f, DialogResult.Yes), False))
    End Sub

    Private Shared Function Set_Result(f As Form, r As DialogResult) As Boolean
        f.DialogResult = r
        Return True
    End Function

    Private Shared Function Open(pName As String) As Form
        Dim lfrm_Owner As Form = New Form With {.Name = "Frm_Teste"}
        lfrm_Owner.Show()
        Dim lobj_Sender As Object = New Button With {.Name = "Btn_Cadastro_" & pName}
        Mod_Forms.Call_Form(lfrm_Owner, lobj_Sender, New Falcon_Dic.Clas_Forms.Call_Forms)
        Application.DoEvents()
        Return lfrm_Owner.OwnedForms(0)
    End Function

    Private Shared Function Ctrl(f As Form, pName As String) As Control
        Return f.Controls.Find(pName, True)(0)
    End Function

    Private Shared Sub Click(f As Form, pButton As String)
        CType(Ctrl(f, "Tsp_Barra_Opcoes"), ToolStrip).Items("Tsp_Barra_Opcoes_Tsb_" & pButton).PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function Db(pSql As String, ParamArray pValues() As Object) As Object
        Dim lrs As New ADODB.Recordset
        Clas_MySQL.Query_Consult_Parameters(pSql, lrs, pValues)
        Return lrs.Fields(0).Value
    End Function

    <Fact>
    Public Sub Tipo_Tensao_Save_Find_Navigate_Delete_Reactivate_Default()
        Dim f As Form = Open("Tipo_Tensao")
        Dim ldbl_Value As Double = New Random().Next(100000, 999999)
        Click(f, "Novo")
        Assert.Equal("&Cancelar", CType(Ctrl(f, "Tsp_Barra_Opcoes"), ToolStrip).Items("Tsp_Barra_Opcoes_Tsb_Novo").Text)
        Ctrl(f, "Txt_Valor").Text = ldbl_Value.ToString
        Answer_Yes()
        Click(f, "Salvar")
        Dim ldbl_Id As Double = Val(Ctrl(f, "Txt_Id").Text)
        Assert.True(ldbl_Id > 0)
        Assert.Equal(ldbl_Value, CDbl(Db("SELECT valor FROM tipo_tensao WHERE id = ?", ldbl_Id)))

        '//Acha pelo id, navega
        Click(f, "Novo") : Click(f, "Novo")
        CallByName(f, "Localizar", CallType.Method, ldbl_Id)
        Assert.Contains("kV", Ctrl(f, "Txt_Descricao").Text)
        Click(f, "Primeiro")
        Assert.Equal(CDbl(Db("SELECT MIN(id) FROM tipo_tensao")), Val(Ctrl(f, "Txt_Id").Text))
        Click(f, "Ultimo")
        Assert.Equal(CDbl(Db("SELECT MAX(id) FROM tipo_tensao")), Val(Ctrl(f, "Txt_Id").Text))

        '//Exclui (desativa) e reativa ao gravar
        CallByName(f, "Localizar", CallType.Method, ldbl_Id)
        Answer_Yes()
        Click(f, "Excluir")
        Assert.Equal(0, CInt(Db("SELECT ativo FROM tipo_tensao WHERE id = ?", ldbl_Id)))
        CallByName(f, "Localizar", CallType.Method, ldbl_Id)
        Answer_Yes()
        Click(f, "Salvar")
        Assert.Equal(1, CInt(Db("SELECT ativo FROM tipo_tensao WHERE id = ?", ldbl_Id)))

        '//Registro padrão
        Answer_Yes()
        Click(f, "Padrao")
        Assert.Equal(ldbl_Id, CDbl(Db("SELECT id FROM tipo_tensao WHERE padrao = 1")))
        Assert.True(CInt(Db("SELECT COUNT(*) FROM auditoria WHERE tabela = 'tipo_tensao' AND id_registro = ?", ldbl_Id)) >= 4)
        f.Owner.Close()
    End Sub

    <Fact>
    Public Sub Search_Table_Dinamic_Returns_The_Chosen_Row()
        Dim f As Form = Open("Tipo_Tensao")
        Dim ldbl_Id As Double = CDbl(Db("SELECT MAX(id) FROM tipo_tensao"))
        iobj_Answers.Enqueue(Function(s)
                                 If s.Controls.Find("Txt_Filtro", True).Length = 0 Then Return False
                                 s.Controls.Find("Txt_Filtro", True)(0).Text = ldbl_Id.ToString
                                 CType(s.Controls.Find("Btn_Ok", True)(0), Button).PerformClick()
                                 Return True
                             End Function)
        Click(f, "Localizar")
        Assert.Equal(ldbl_Id, Val(Ctrl(f, "Txt_Id").Text))
        f.Owner.Close()
    End Sub

    <Fact>
    Public Sub Barramento_Lookup_Block_Fills_Default_And_Typed_Id()
        Clas_MySQL.Execute_Parameters("UPDATE regiao SET padrao = 0")
        Clas_MySQL.Execute_Parameters("INSERT INTO regiao (sigla, descricao, padrao, ativo) VALUES ('T1', 'Teste padrão', 1, 1), ('T2', 'Teste digitada', 0, 1)")
        Dim ldbl_Typed As Double = CDbl(Db("SELECT MAX(id) FROM regiao"))
        Dim f As Form = Open("Barramento")
        Click(f, "Novo")
        Assert.Equal("T1", Ctrl(f, "Txt_Sg_Regiao").Text)
        '//Id digitado: ao sair da caixa o bloco traz sigla e descrição
        Dim ltxt As Control = Ctrl(f, "Txt_Id_Regiao")
        ltxt.Text = ldbl_Typed.ToString
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ltxt, {EventArgs.Empty})
        Assert.Equal("T2", Ctrl(f, "Txt_Sg_Regiao").Text)
        Assert.Equal("Teste digitada", Ctrl(f, "Txt_Ds_Regiao").Text)
        f.Owner.Close()
    End Sub

End Class
