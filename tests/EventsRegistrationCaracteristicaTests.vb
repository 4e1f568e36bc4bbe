Imports Falcon_Sup
Imports Falcon_Dic

'// Janela de cadastro cujos eventos foram juntados, aberta como o programa a abre (Mod_Forms.Call_Form pelo nome do botão):
'// o id digitado no bloco da sub-tabela traz sigla e descrição, o botão de cadastro abre a janela da sub-tabela nesse id
'// e a barra grava e acha o registro.
Public Class EventsRegistrationCaracteristicaTests

    <Fact>
    Public Sub Caracteristica_Lookup_Fills_The_Block_Opens_Its_Window_And_The_Toolbar_Saves_And_Finds()
        If Clas_MySQL.Adodb_Connection Is Nothing OrElse Clas_MySQL.Adodb_Connection.State <> ADODB.ObjectStateEnum.adStateOpen Then Falcon_Cad.Mod_Start.Connect_Database()
        Clas_MySQL.Execute_Parameters("INSERT INTO `estrutura_tipo` (`sigla`, `descricao`, `ativo`) VALUES (?, ?, 1)", "DT9", "Poste duplo T teste")
        Dim ldbl_Tipo As Double = CDbl(Db("SELECT MAX(`id`) FROM `estrutura_tipo`"))

        '// Responde Ok às caixas de mensagem da gravação.
        Dim ltmr As New Timer With {.Interval = 150}
        AddHandler ltmr.Tick, Sub()
                                  For Each lfrm As Form In Application.OpenForms.Cast(Of Form).ToList
                                      If lfrm.Modal Then lfrm.DialogResult = DialogResult.OK
                                  Next
                              End Sub
        ltmr.Start()
        Dim lfrm_Owner As New Form With {.Name = "Frm_Teste"}
        lfrm_Owner.Show()
        Falcon_Cad.Mod_Forms.Call_Form(lfrm_Owner, New Button With {.Name = "Btn_Cadastro_Caracteristica"}, New Clas_Forms.Call_Forms)
        Dim f As Form = lfrm_Owner.OwnedForms.Last
        Dim Fld = Function(pName As String) f.Controls.Find(pName, True)(0)
        Dim lts As ToolStrip = Fld("Tsp_Barra_Opcoes")
        lts.Items("Tsp_Barra_Opcoes_Tsb_Novo").PerformClick()

        '// Digitado o id e deixada a caixa, o bloco traz a sigla e a descrição da tabela.
        Fld("Txt_Id_Estrutura_Tipo").Text = ldbl_Tipo
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Fld("Txt_Id_Estrutura_Tipo"), {EventArgs.Empty})
        Assert.Equal("DT9", Fld("Txt_Sg_Estrutura_Tipo").Text)
        Assert.Equal("Poste duplo T teste", Fld("Txt_Ds_Estrutura_Tipo").Text)

        '// O botão de cadastro do bloco abre a janela da sub-tabela nesse registro.
        CType(Fld("Btn_Cadastro_Estrutura_Tipo"), Button).PerformClick()
        Dim lfrm_Sub As Form = f.OwnedForms.Last
        Assert.Equal("Frm_Cadastro_Estrutura_Tipo", lfrm_Sub.Name)
        Assert.Equal("Poste duplo T teste", lfrm_Sub.Controls.Find("Txt_Descricao", True)(0).Text)
        lfrm_Sub.Close()

        '// A barra grava o registro com o bloco e, depois de limpa a tela, o acha de novo.
        Fld("Txt_Sigla").Text = "CRT9"
        Fld("Txt_Descricao").Text = "Característica teste"
        lts.Items("Tsp_Barra_Opcoes_Tsb_Salvar").PerformClick()
        Dim ldbl_Id As Double = Val(Fld("Txt_Id").Text)
        Assert.True(ldbl_Id > 0)
        Assert.Equal(ldbl_Tipo, CDbl(Db("SELECT `id_estrutura_tipo` FROM `caracteristica` WHERE `id` = ?", ldbl_Id)))
        lts.Items("Tsp_Barra_Opcoes_Tsb_Novo").PerformClick()
        lts.Items("Tsp_Barra_Opcoes_Tsb_Novo").PerformClick()
        lts.Items("Tsp_Barra_Opcoes_Tsb_Ultimo").PerformClick()
        Assert.Equal(ldbl_Id, Val(Fld("Txt_Id").Text))
        Assert.Equal("Característica teste", Fld("Txt_Descricao").Text)
        Assert.Equal(ldbl_Tipo, Val(Fld("Txt_Id_Estrutura_Tipo").Text))
        lfrm_Owner.Close()
        ltmr.Stop()
    End Sub

End Class
