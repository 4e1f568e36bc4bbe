Imports Falcon_Sup
Imports Falcon_Dic

'// Janela de cadastro cujos eventos foram juntados, aberta como o programa a abre (Mod_Forms.Call_Form pelo nome do botão):
'// o id digitado no bloco da sub-tabela traz sigla e descrição e a barra grava e acha o registro.
Public Class EventsRegistrationSubestacaoTests

    <Fact>
    Public Sub Subestacao_Lookup_Fills_The_Block_And_The_Toolbar_Saves_And_Finds()
        If Clas_MySQL.Adodb_Connection Is Nothing OrElse Clas_MySQL.Adodb_Connection.State <> ADODB.ObjectStateEnum.adStateOpen Then Falcon_Cad.Mod_Start.Connect_Database()
        Clas_MySQL.Execute_Parameters("INSERT INTO `tipo_subestacao` (`sigla`, `descricao`, `ativo`) VALUES (?, ?, 1)", "SEA9", "Subestação abrigada teste")
        Dim ldbl_Tipo As Double = CDbl(Db("SELECT MAX(`id`) FROM `tipo_subestacao`"))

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
        Falcon_Cad.Mod_Forms.Call_Form(lfrm_Owner, New Button With {.Name = "Btn_Cadastro_Subestacao"}, New Clas_Forms.Call_Forms)
        Dim f As Form = lfrm_Owner.OwnedForms.Last
        Dim Fld = Function(pName As String) f.Controls.Find(pName, True)(0)
        Dim lts As ToolStrip = Fld("Tsp_Barra_Opcoes")
        lts.Items("Tsp_Barra_Opcoes_Tsb_Novo").PerformClick()

        '// Digitado o id e deixada a caixa, o bloco traz a sigla e a descrição da tabela.
        Fld("Txt_Id_Tipo_Subestacao").Text = ldbl_Tipo
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Fld("Txt_Id_Tipo_Subestacao"), {EventArgs.Empty})
        Assert.Equal("SEA9", Fld("Txt_Sg_Tipo_Subestacao").Text)
        Assert.Equal("Subestação abrigada teste", Fld("Txt_Ds_Tipo_Subestacao").Text)

        '// A barra grava o registro com o bloco e, depois de limpa a tela, o acha de novo.
        Fld("Txt_Sigla").Text = "SE9"
        Fld("Txt_Descricao").Text = "Subestação teste"
        lts.Items("Tsp_Barra_Opcoes_Tsb_Salvar").PerformClick()
        Dim ldbl_Id As Double = Val(Fld("Txt_Id").Text)
        Assert.True(ldbl_Id > 0)
        Assert.Equal(ldbl_Tipo, CDbl(Db("SELECT `id_tipo_subestacao` FROM `subestacao` WHERE `id` = ?", ldbl_Id)))
        lts.Items("Tsp_Barra_Opcoes_Tsb_Novo").PerformClick()
        lts.Items("Tsp_Barra_Opcoes_Tsb_Novo").PerformClick()
        lts.Items("Tsp_Barra_Opcoes_Tsb_Ultimo").PerformClick()
        Assert.Equal(ldbl_Id, Val(Fld("Txt_Id").Text))
        Assert.Equal("Subestação teste", Fld("Txt_Descricao").Text)
        Assert.Equal("SEA9", Fld("Txt_Sg_Tipo_Subestacao").Text)
        lfrm_Owner.Close()
        ltmr.Stop()
    End Sub

End Class
