Imports Falcon_Sup

'// Janelas de cadastro que os roteadores nomeiam e o primeiro commit não tinha (issue 8), abertas como o programa
'// as abre (Mod_Forms.Call_Form pelo nome do botão); as caixas de mensagem são respondidas com Sim/Ok por um timer.
Public Class WindowsTests

    <Fact>
    Public Sub Tipo_Fase_Conexao_Opened_By_Call_Form_Saves_Finds_And_Deletes()
        Test_Connection.Connect()
        Dim ltmr As New Timer With {.Interval = 150}
        AddHandler ltmr.Tick, Sub()
                                  For Each lfrm As Form In Application.OpenForms.Cast(Of Form).ToList
                                      If lfrm.Modal Then lfrm.DialogResult = DialogResult.Yes
                                  Next
                              End Sub
        ltmr.Start()
        Dim lfrm_Owner As New Form With {.Name = "Frm_Teste"}
        lfrm_Owner.Show()
        Dim lobj_Sender As Object = New Button With {.Name = "Btn_Cadastro_Tipo_Fase_Conexao"}
        Falcon_Cad.Mod_Forms.Call_Form(lfrm_Owner, lobj_Sender, New Falcon_Dic.Clas_Forms.Call_Forms)
        Dim f As Form = lfrm_Owner.OwnedForms(0)
        Dim lts As ToolStrip = f.Controls.Find("Tsp_Barra_Opcoes", True)(0)
        Dim Fld = Function(pName As String) f.Controls.Find(pName, True)(0)

        '//Grava: a janela escreve na tabela do seu nome, com as quantidades de fases e fios
        lts.Items("Tsp_Barra_Opcoes_Tsb_Novo").PerformClick()
        Fld("Txt_Sigla").Text = "ABN"
        Fld("Txt_Descricao").Text = "Teste fase conexão"
        Fld("Txt_Qt_Fases").Text = "2"
        Fld("Txt_Qt_Fios").Text = "3"
        lts.Items("Tsp_Barra_Opcoes_Tsb_Salvar").PerformClick()
        Dim ldbl_Id As Double = Val(Fld("Txt_Id").Text)
        Assert.True(ldbl_Id > 0)
        Dim lrs As New ADODB.Recordset
        Clas_MySQL.Query_Consult_Parameters("SELECT qt_fases, qt_fios FROM tipo_fase_conexao WHERE id = ?", lrs, ldbl_Id)
        Assert.Equal(2, CInt(lrs.Fields("qt_fases").Value))
        Assert.Equal(3, CInt(lrs.Fields("qt_fios").Value))

        '//Acha pelo id depois de limpar a tela
        lts.Items("Tsp_Barra_Opcoes_Tsb_Novo").PerformClick()
        lts.Items("Tsp_Barra_Opcoes_Tsb_Novo").PerformClick()
        CallByName(f, "Localizar", CallType.Method, ldbl_Id, "")
        Assert.Equal("Teste fase conexão", Fld("Txt_Descricao").Text)
        Assert.Equal("3", Fld("Txt_Qt_Fios").Text)

        '//Exclui (desativa)
        lts.Items("Tsp_Barra_Opcoes_Tsb_Excluir").PerformClick()
        lrs = New ADODB.Recordset
        Clas_MySQL.Query_Consult_Parameters("SELECT ativo FROM tipo_fase_conexao WHERE id = ?", lrs, ldbl_Id)
        Assert.Equal(0, CInt(lrs.Fields("ativo").Value))
        lfrm_Owner.Close()
        ltmr.Stop()
    End Sub

End Class
