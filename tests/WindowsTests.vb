Imports Falcon_Sup

'// Janelas de cadastro que os roteadores nomeiam e o primeiro commit não tinha, abertas como o programa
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

    '// Ctrl+C numa caixa de coordenada vazia não copia nada (Clipboard.SetText recusa texto vazio e derrubava o tratador).
    <Fact>
    Public Sub Ctrl_C_In_An_Empty_Coordinate_Box_Does_Not_Throw()
        Test_Connection.Connect()
        Using lfrm_Main As New Falcon_Cad.Frm_Gerenciador
            lfrm_Main.Show()
            For Each lstr_Window As String In {"Ponto_Notavel:Txt_T_Nox", "Ramal_Ligacao:Txt_F_Nox", "Segmento_Baixa_Tensao:Txt_F_Nox", "Segmento_Media_Tensao:Txt_F_Nox",
                                               "Un_Compensador_Reativo:Txt_F_Nox", "Un_Regulador:Txt_F_Nox", "Un_Seccionador:Txt_F_Nox", "Un_Transformador:Txt_F_Nox"}
                CType(lfrm_Main.MainMenuStrip.Items(0), ToolStripMenuItem).DropDownItems("Btn_Cadastro_" & lstr_Window.Split(":"c)(0)).PerformClick()
                Dim ltxt As Control = Fld(lfrm_Main.OwnedForms.Last, lstr_Window.Split(":"c)(1))
                ltxt.Text = ""
                Assert.Equal("", ltxt.Text)
                GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ltxt, {New KeyEventArgs(Keys.Control Or Keys.C)})
            Next
        End Using
    End Sub

End Class
