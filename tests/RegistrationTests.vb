Imports Falcon_Cad
Imports Falcon_Sup

'// Janelas de cadastro abertas pelo menu da janela principal: a lista de barramentos da subestação, caixas
'// numéricas que não ficam vazias, a captura de pontos pelo substituto do hospedeiro CAD (X e Y digitados nas caixas de
'// entrada), os totais por grupo de tensão da lista de unidades consumidoras e a auto descrição do tipo de ligação.
Public Class RegistrationTests

    '// Linha nova com sigla própria; as de execuções anteriores com a mesma sigla ficam inativas (os ids voltam quando
    '// outro teste esvazia a tabela: as linhas filhas de antes são apagadas pelos testes).
    Private Shared Function Insert(pSql As String, pTable As String, pSigla As String) As Double
        Clas_MySQL.Execute_Parameters("UPDATE `" & pTable & "` SET `ativo` = 0 WHERE `sigla` = ?", pSigla)
        Clas_MySQL.Execute_Parameters(pSql)
        Return CDbl(Db("SELECT MAX(`id`) FROM `" & pTable & "`"))
    End Function

    '// Responde às caixas modais: a caixa de entrada (ou o filtro da pesquisa) recebe o próximo texto da fila; as mensagens, Ok.
    Private Shared Function Answer(pTexts As Queue(Of String)) As Timer
        Dim ltmr As New Timer With {.Interval = 100}
        AddHandler ltmr.Tick, Sub()
                                  For Each lfrm As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList
                                      Dim ltxt As TextBox = lfrm.Controls.OfType(Of TextBox).FirstOrDefault
                                      If ltxt IsNot Nothing AndAlso pTexts.Count > 0 Then ltxt.Text = pTexts.Dequeue
                                      If lfrm.Controls.ContainsKey("Btn_Ok") Then CType(lfrm.Controls("Btn_Ok"), Button).PerformClick() Else lfrm.DialogResult = DialogResult.OK
                                  Next
                              End Sub
        ltmr.Start()
        Return ltmr
    End Function

    Private Shared Function Open(pMain As Frm_Gerenciador, pName As String) As Form
        CType(pMain.MainMenuStrip.Items(0), ToolStripMenuItem).DropDownItems("Btn_Cadastro_" & pName).PerformClick()
        Return pMain.OwnedForms.Last
    End Function

    Private Shared Sub Tool(pForm As Form, pItem As String)
        CType(Fld(pForm, "Tsp_Barra_Opcoes"), ToolStrip).Items("Tsp_Barra_Opcoes_Tsb_" & pItem).PerformClick()
    End Sub

    Private Shared Sub Click(pButton As Control)
        GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pButton, {EventArgs.Empty})
    End Sub

    Private Shared Sub Raise(pControl As Control, pEvent As String)
        GetType(Control).GetMethod("On" & pEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pControl, {EventArgs.Empty})
    End Sub

    '// Os botões de nó do segmento de média tensão e do ramal de ligação apanham o ponto notável mais próximo do X/Y digitado.
    <Fact>
    Public Sub Node_Buttons_Of_Segment_And_Service_Drop_Pick_The_Notable_Point_At_The_Typed_XY()
        Test_Connection.Connect()
        Dim ldbl_Source As Double = Insert("INSERT INTO ponto_notavel (sigla, r_nox, r_noy, ativo) VALUES ('PN23A', 723001.5, 9723001.25, 1)", "ponto_notavel", "PN23A")
        Dim ldbl_Load As Double = Insert("INSERT INTO ponto_notavel (sigla, r_nox, r_noy, ativo) VALUES ('PN23B', 723090, 9723090, 1)", "ponto_notavel", "PN23B")
        Dim ltmr As Timer = Answer(New Queue(Of String)({"723003", "9723002", "723087", "9723095", "723003", "9723002", "723087", "9723095"}))
        Try
            Using lfrm_Main As New Frm_Gerenciador
                lfrm_Main.Show()
                For Each lstr_Window As String In {"Segmento_Media_Tensao", "Ramal_Ligacao"}
                    Dim f As Form = Open(lfrm_Main, lstr_Window)
                    Tool(f, "Novo")
                    Click(Fld(f, "Btn_No_Fonte"))
                    Click(Fld(f, "Btn_No_Carga"))
                    Assert.Equal({ldbl_Source, ldbl_Load}, {Val(Fld(f, "Txt_Id_Ponto_Notavel_1").Text), Val(Fld(f, "Txt_Id_Ponto_Notavel_2").Text)})
                    Assert.Equal("PN23A", Fld(f, "Txt_Sg_Ponto_Notavel_1").Text)
                    f.Close()
                Next
            End Using
        Finally
            ltmr.Stop()
        End Try
    End Sub

    '// O ponto de iluminação apanha o seu ponto notável pelo botão do nó fonte e o endereço dele; gravado, aparece na lista
    '// do ponto notável e na transferência; o botão do desenho toma as coordenadas digitadas.
    <Fact>
    Public Sub Lighting_Point_Gets_Its_Notable_Point_Address_And_Is_Listed_And_Transferable()
        Test_Connection.Connect()
        Dim ldbl_Region As Double = Insert("INSERT INTO regiao (sigla, descricao, ativo) VALUES ('RG23', 'Região 23', 1)", "regiao", "RG23")
        Dim ldbl_Point As Double = Insert("INSERT INTO ponto_notavel (sigla, r_nox, r_noy, id_regiao, ativo) VALUES ('PN23C', 724001, 9724001, " & ldbl_Region & ", 1)", "ponto_notavel", "PN23C")
        Clas_MySQL.Execute_Parameters("DELETE FROM ponto_iluminacao WHERE id_ponto_notavel = ?", ldbl_Point)
        Dim ltmr As Timer = Answer(New Queue(Of String)({"724002", "9724000", "724010", "9724011"}))
        Try
            Using lfrm_Main As New Frm_Gerenciador
                lfrm_Main.Show()
                Dim f As Form = Open(lfrm_Main, "Ponto_Iluminacao")
                Tool(f, "Novo")
                Fld(f, "Txt_Descricao").Text = "Luminária 23"
                Click(Fld(f, "Btn_No_Fonte"))
                Assert.Equal(ldbl_Point, Val(Fld(f, "Txt_Id_Ponto_Notavel").Text))
                Click(Fld(f, "Btn_No_Desenho"))
                Assert.Equal(724010.0, CDbl(Fld(f, "Txt_D_Nox").Text))
                Click(Fld(f, "Btn_Update_Address_Notable_Point"))
                Assert.Equal("Região 23", Fld(f, "Txt_Ds_Regiao").Text)
                Tool(f, "Salvar")
                Dim ldbl_Id As Double = Val(Fld(f, "Txt_Id").Text)
                Assert.Equal(ldbl_Point, CDbl(Db("SELECT id_ponto_notavel FROM ponto_iluminacao WHERE id = ?", ldbl_Id)))

                Dim lfrm_Point As Frm_Cadastro_Ponto_Notavel = Open(lfrm_Main, "Ponto_Notavel")
                lfrm_Point.Localizar(ldbl_Point)
                Tool(lfrm_Point, "Ponto_Iluminacao")
                Dim lfrm_List As Frm_Lista_Ponto_Iluminacao = lfrm_Point.OwnedForms.OfType(Of Frm_Lista_Ponto_Iluminacao).Single
                Assert.Equal({ldbl_Id}, lfrm_List.Dwg_Ponto_Iluminacao.Rows.Cast(Of DataGridViewRow).Select(Function(r) CDbl(r.Cells("id").Value)).ToArray)
                lfrm_List.Tsp_Ponto_Iluminacao_Tsddb_Opcao_Tsmi_Transferir.PerformClick()
                Dim lfrm_Trf As Form = lfrm_List.OwnedForms.OfType(Of Falcon_Sys.Frm_Trf_Pip_Pnt).Single
                Assert.Equal(1, lfrm_Trf.Controls.OfType(Of DataGridView).Single.Rows.Count)
            End Using
        Finally
            ltmr.Stop()
        End Try
    End Sub

    '// Uma caixa cujo texto de desenho é um número (Txt_D_Fixar, "3") fica com ele depois do Novo: as Proteções de um ponto notável
    '// novo abrem lendo do dono o ângulo e o fixar.
    <Fact>
    Public Sub Protections_Open_From_A_New_Notable_Point()
        Test_Connection.Connect()
        Dim ltmr As Timer = Answer(New Queue(Of String))
        Try
            Using lfrm_Main As New Frm_Gerenciador
                lfrm_Main.Show()
                Dim lfrm_Point As Form = Open(lfrm_Main, "Ponto_Notavel")
                Tool(lfrm_Point, "Novo")
                Fld(lfrm_Point, "Txt_Sigla").Text = "PN23E"
                Fld(lfrm_Point, "Txt_Descricao").Text = "Ponto 23"
                Tool(lfrm_Point, "Salvar")
                Tool(lfrm_Point, "Ponto_Notavel_Protecoes")
                Dim lfrm_Prot As Form = lfrm_Point.OwnedForms.OfType(Of Frm_Cadastro_Ponto_Notavel_Protecoes).Single
                Assert.Equal({"0", "3"}, {Fld(lfrm_Prot, "Txt_D_Angulo").Text, Fld(lfrm_Prot, "Txt_D_Fixar").Text})
                lfrm_Prot.Close()
                lfrm_Point.Close()

                '// Carregada uma coluna NULL depois de outro registro, a caixa volta ao número do desenho, não ao do registro anterior.
                Dim ldbl_Fixed As Double = Insert("INSERT INTO ponto_notavel (sigla, d_angulo, d_fixar, ativo) VALUES ('PN23F', 12, 1, 1)", "ponto_notavel", "PN23F")
                Dim ldbl_Null As Double = Insert("INSERT INTO ponto_notavel (sigla, d_angulo, d_fixar, ativo) VALUES ('PN23G', NULL, NULL, 1)", "ponto_notavel", "PN23G")
                lfrm_Point = Open(lfrm_Main, "Ponto_Notavel")
                CType(lfrm_Point, Frm_Cadastro_Ponto_Notavel).Localizar(ldbl_Fixed)
                CType(lfrm_Point, Frm_Cadastro_Ponto_Notavel).Localizar(ldbl_Null)
                Assert.Equal("3", Fld(lfrm_Point, "Txt_D_Fixar").Text)
            End Using
        Finally
            ltmr.Stop()
        End Try
    End Sub

    '// A subestação lista pelo botão Barramento os barramentos ativos dela, como lista os alimentadores.
    <Fact>
    Public Sub Substation_Lists_Its_Busbars()
        Test_Connection.Connect()
        Dim ldbl_Substation As Double = Insert("INSERT INTO subestacao (sigla, descricao, ativo) VALUES ('SE23', 'Subestação 23', 1)", "subestacao", "SE23")
        Clas_MySQL.Execute_Parameters("DELETE FROM barramento WHERE id_subestacao = ?", ldbl_Substation)
        Clas_MySQL.Execute_Parameters("INSERT INTO barramento (sigla, id_subestacao, ds_regiao, ativo) VALUES ('B1', ?, 'Zona Rural', 1), ('B2', ?, 'Centro', 1), ('B3', ?, 'Centro', 0), ('B4', 0, 'Centro', 1)",
                                      ldbl_Substation, ldbl_Substation, ldbl_Substation)
        Using lfrm_Main As New Frm_Gerenciador
            lfrm_Main.Show()
            Dim lfrm_Substation As Frm_Cadastro_Subestacao = Open(lfrm_Main, "Subestacao")
            lfrm_Substation.Localizar(ldbl_Substation)
            Tool(lfrm_Substation, "Barramento")
            Dim lfrm_List As Frm_Lista_Barramento = lfrm_Substation.OwnedForms.OfType(Of Frm_Lista_Barramento).Single
            Assert.Equal({"B1", "B2"}, lfrm_List.Dwg_Barramento.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("sigla").Value.ToString).ToArray)
            Assert.Equal({"2", "1"}, {lfrm_List.Tsp_Barramento_Tst_Qtd_Total.Text, lfrm_List.Tsp_Barramento_Tst_Qtd_Rural.Text})
        End Using
    End Sub

    '// Os totais e filtros por grupo de tensão da lista de unidades consumidoras casam "Média tensão" e "Baixa tensão".
    <Fact>
    Public Sub Consumer_Unit_List_Totals_And_Filters_Voltage_Groups()
        Test_Connection.Connect()
        Dim ldbl_Feeder As Double = Insert("INSERT INTO alimentador (sigla, descricao, ativo) VALUES ('AL23', 'Alimentador 23', 1)", "alimentador", "AL23")
        Clas_MySQL.Execute_Parameters("DELETE FROM un_consumidor WHERE id_alimentador = ?", ldbl_Feeder)
        Clas_MySQL.Execute_Parameters("INSERT INTO un_consumidor (descricao, id_alimentador, ds_tipo_grupo_tensao, ativo) VALUES ('UC MT', ?, 'Média tensão', 1), ('UC BT', ?, 'Baixa tensão', 1)", ldbl_Feeder, ldbl_Feeder)
        Using lfrm_Main As New Frm_Gerenciador
            lfrm_Main.Show()
            Dim lfrm_Feeder As Frm_Cadastro_Alimentador = Open(lfrm_Main, "Alimentador")
            lfrm_Feeder.Localizar(ldbl_Feeder)
            Tool(lfrm_Feeder, "Un_Consumidor")
            Dim lfrm_List As Frm_Lista_Un_Consumidor = lfrm_Feeder.OwnedForms.OfType(Of Frm_Lista_Un_Consumidor).Single
            Assert.Equal({"1", "1"}, {lfrm_List.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao.Text, lfrm_List.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao.Text})
            lfrm_List.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao.PerformClick()
            Assert.Equal({"UC MT"}, lfrm_List.Dwg_Un_Consumidor.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("descricao").Value.ToString).ToArray)
        End Using
    End Sub

    '// O tipo de ligação interna do transformador descreve-se pelos três blocos depois de buscados ao sair das caixas.
    <Fact>
    Public Sub Internal_Connection_Type_Describes_All_Three_Blocks()
        Test_Connection.Connect()
        Dim ldbl_Ids() As Double = {Insert("INSERT INTO tipo_ligacao_interna (sigla, descricao, ativo) VALUES ('D23', 'Delta', 1)", "tipo_ligacao_interna", "D23"),
                                    Insert("INSERT INTO tipo_ligacao_interna (sigla, descricao, ativo) VALUES ('Y23', 'Estrela', 1)", "tipo_ligacao_interna", "Y23"),
                                    Insert("INSERT INTO tipo_ligacao_interna (sigla, descricao, ativo) VALUES ('Z23', 'Zigue', 1)", "tipo_ligacao_interna", "Z23")}
        Dim ltmr As Timer = Answer(New Queue(Of String)({"Z23"}))
        Try
            Using lfrm_Main As New Frm_Gerenciador
                lfrm_Main.Show()
                Dim f As Form = Open(lfrm_Main, "Tipo_Ligacao_Interna_Transformador")
                Tool(f, "Novo")
                For i As Integer = 0 To 2
                    Dim ltxt As Control = Fld(f, "Txt_Id_Tipo_Ligacao_Interna_" & {"Primario", "Secundario", "Terciario"}(i))
                    Raise(ltxt, "GotFocus")
                    ltxt.Text = ldbl_Ids(i)
                    Raise(ltxt, "LostFocus")
                Next
                Tool(f, "Salvar")
                Dim ldbl_Id As Double = Val(Fld(f, "Txt_Id").Text)
                Assert.Equal("Delta / Estrela / Zigue|D23_Y23_Z23", Db("SELECT CONCAT(descricao, '|', sigla) FROM tipo_ligacao_interna_transformador WHERE id = ?", ldbl_Id))
                '// O botão de registro anterior do bloco troca o id depois da sigla e da descrição: a descrição acompanha.
                Click(Fld(f, "Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario"))
                Assert.Equal("Delta / Estrela / Estrela", Fld(f, "Txt_Descricao").Text)
                '// Escolhido na pesquisa do botão do bloco, o bloco qualificado se preenche e a descrição o acompanha.
                Tool(f, "Novo")
                Click(Fld(f, "Btn_Localiza_Tipo_Ligacao_Interna_Secundario"))
                Assert.Equal("Zigue|Z23", Fld(f, "Txt_Descricao").Text & "|" & Fld(f, "Txt_Sg_Tipo_Ligacao_Interna_Secundario").Text)
            End Using
        Finally
            ltmr.Stop()
        End Try
    End Sub

    '// Os níveis do tipo de tap: a linha em branco de um tipo sem níveis e a linha que o Enter abre depois da última
    '// gravam-se como níveis novos; tirados da grade todos os níveis, a gravação os apaga.
    <Fact>
    Public Sub Tap_Type_Inserts_New_Levels_And_Deletes_Removed_Ones()
        Test_Connection.Connect()
        Dim ldbl_Type As Double = Insert("INSERT INTO tipo_tap (sigla, descricao, valor, ativo) VALUES ('TP23', 'Tap 23', 1, 1)", "tipo_tap", "TP23")
        Dim lfn_Levels As Func(Of String) = Function() Db("SELECT COALESCE(GROUP_CONCAT(ROUND(valor) ORDER BY valor), '') FROM tipo_tap_nivel WHERE id_tipo_tap = ?", ldbl_Type).ToString
        Dim ltmr As Timer = Answer(New Queue(Of String))
        Try
            Using lfrm_Main As New Frm_Gerenciador
                lfrm_Main.Show()
                Dim f As Frm_Cadastro_Tipo_Tap = Open(lfrm_Main, "Tipo_Tap")
                Dim lgrd As DataGridView = Fld(f, "Dgw_Niveis")
                f.Localizar(ldbl_Type)
                lgrd.Rows(0).Cells("valor").Value = 13800
                Tool(f, "Salvar")
                Assert.Equal("13800", lfn_Levels())

                f.Localizar(ldbl_Type)
                lgrd.CurrentCell = lgrd.Rows(0).Cells("valor")
                GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lgrd, {New KeyEventArgs(Keys.Enter)})
                lgrd.Rows(1).Cells("valor").Value = 15000
                Tool(f, "Salvar")
                Assert.Equal("13800,15000", lfn_Levels())

                f.Localizar(ldbl_Type)
                Do While lgrd.Rows.Count > 0
                    lgrd.CurrentCell = lgrd.Rows(0).Cells("valor")
                    Raise(lgrd, "DoubleClick")
                Loop
                Tool(f, "Salvar")
                Assert.Equal("", lfn_Levels())
            End Using
        Finally
            ltmr.Stop()
        End Try
    End Sub

    '// Novo depois de um tipo de tap com níveis começa a grade vazia: gravar o tipo novo não leva os níveis do anterior.
    <Fact>
    Public Sub Tap_Type_New_After_A_Loaded_Type_Leaves_Its_Levels()
        Test_Connection.Connect()
        Dim ldbl_Type As Double = Insert("INSERT INTO tipo_tap (sigla, descricao, valor, ativo) VALUES ('TP24', 'Tap 24', 1, 1)", "tipo_tap", "TP24")
        Clas_MySQL.Execute_Parameters("INSERT INTO tipo_tap_nivel (id_tipo_tap, valor, ativo) VALUES (?, 11000, 1)", ldbl_Type)
        Dim ltmr As Timer = Answer(New Queue(Of String))
        Try
            Using lfrm_Main As New Frm_Gerenciador
                lfrm_Main.Show()
                Dim f As Frm_Cadastro_Tipo_Tap = Open(lfrm_Main, "Tipo_Tap")
                f.Localizar(ldbl_Type)
                Tool(f, "Novo")
                Type(Fld(f, "Txt_Primaria_Ini"), 220)
                Tool(f, "Salvar")
                Assert.Equal("11000", Db("SELECT COALESCE(GROUP_CONCAT(ROUND(valor)), '') FROM tipo_tap_nivel WHERE id_tipo_tap = ?", ldbl_Type).ToString)
            End Using
        Finally
            ltmr.Stop()
        End Try
    End Sub

    '// Com a descrição e a sigla automáticas do segmento condutor, três fases distintas entram todas, e as fases 2 e 3
    '// iguais entram uma vez, como um grupo de duas.
    <Fact>
    Public Sub Conductor_Segment_Code_And_Description_Group_The_Phases()
        Test_Connection.Connect()
        Dim ldbl_Gauges() As Double = {Insert("INSERT INTO condutor_bitola (sigla, descricao, ativo) VALUES ('B23A', 'Bitola A', 1)", "condutor_bitola", "B23A"),
                                       Insert("INSERT INTO condutor_bitola (sigla, descricao, ativo) VALUES ('B23B', 'Bitola B', 1)", "condutor_bitola", "B23B"),
                                       Insert("INSERT INTO condutor_bitola (sigla, descricao, ativo) VALUES ('B23C', 'Bitola C', 1)", "condutor_bitola", "B23C")}
        Clas_MySQL.Execute_Parameters("INSERT INTO configuracoes (chave, valor) VALUES ('automatico.descricao.segmento_condutor', 'True'), ('automatico.sigla.segmento_condutor', 'True'), ('modelo.sigla.segmento_condutor', '2')")
        Dim ltmr As Timer = Answer(New Queue(Of String))
        Try
            Using lfrm_Main As New Frm_Gerenciador
                lfrm_Main.Show()
                Dim f As Form = Open(lfrm_Main, "Segmento_Condutor")
                Tool(f, "Novo")
                For i As Integer = 0 To 2
                    Type(Fld(f, "Txt_Id_Condutor_Bitola_Fase_" & (i + 1)), ldbl_Gauges(i))
                Next
                Assert.Equal("-[1#--B23A][1#--B23B][1#--B23C](--)|, [1#--Bitola A][1#--Bitola B][1#--Bitola C](--)", Fld(f, "Txt_Sigla").Text & "|" & Fld(f, "Txt_Descricao").Text)
                Type(Fld(f, "Txt_Id_Condutor_Bitola_Fase_3"), ldbl_Gauges(1))
                Assert.Equal("-[1#--B23A][2#--B23B](--)|, [1#--Bitola A][2#--Bitola B](--)", Fld(f, "Txt_Sigla").Text & "|" & Fld(f, "Txt_Descricao").Text)
            End Using
        Finally
            ltmr.Stop()
            Clas_MySQL.Execute_Parameters("DELETE FROM configuracoes WHERE chave LIKE '%.segmento_condutor'")
        End Try
    End Sub

    '// A descrição do tipo de corrente acompanha o valor também quando o texto novo cabe no antigo (13 -> 3).
    <Fact>
    Public Sub Current_Type_Description_Follows_A_Shortened_Value()
        Test_Connection.Connect()
        Using lfrm_Main As New Frm_Gerenciador
            lfrm_Main.Show()
            Dim f As Form = Open(lfrm_Main, "Tipo_Corrente")
            Tool(f, "Novo")
            Type(Fld(f, "Txt_Valor"), "13")
            Type(Fld(f, "Txt_Valor"), "3")
            Assert.Equal(Format(3.0, "#,##0.00") & " A", Fld(f, "Txt_Descricao").Text)
        End Using
    End Sub

    '// Com uma caixa de coordenada em branco, os botões de cadastro da unidade consumidora abrem as suas janelas.
    <Fact>
    Public Sub Consumer_Unit_Registration_Buttons_Open_With_A_Blank_Coordinate()
        Test_Connection.Connect()
        Dim ldbl_Drop As Double = Insert("INSERT INTO ramal_ligacao (sigla, descricao, ativo) VALUES ('RL21', 'Ramal 21', 1)", "ramal_ligacao", "RL21")
        Dim ltmr As Timer = Answer(New Queue(Of String))
        Try
            Using lfrm_Main As New Frm_Gerenciador
                lfrm_Main.Show()
                Dim f As Form = Open(lfrm_Main, "Un_Consumidor")
                Tool(f, "Novo")
                Fld(f, "Txt_F_Nox").Text = ""
                Click(Fld(f, "Btn_Cadastro_Tipo_Vip"))
                Assert.Single(f.OwnedForms.OfType(Of Frm_Cadastro_Tipo_Vip))
                Fld(f, "Txt_Id_Ramal_Ligacao").Text = ldbl_Drop
                Click(Fld(f, "Btn_Cadastro_Ramal_Ligacao"))
                Assert.Single(f.OwnedForms.OfType(Of Frm_Cadastro_Ramal_Ligacao))
            End Using
        Finally
            ltmr.Stop()
        End Try
    End Sub

    '// Gravada a unidade aberta pelo equipamento, o equipamento recebe o conjunto elétrico e o alimentador dela (não a
    '// distribuidora nem a subestação no lugar deles).
    <Fact>
    Public Sub Unit_Saved_From_Its_Equipment_Gives_It_The_Electrical_Set_And_Feeder()
        Test_Connection.Connect()
        Dim ldbl_Set As Double = Insert("INSERT INTO conjunto_eletrico (sigla, descricao, ativo) VALUES ('CE21', 'Conjunto 21', 1)", "conjunto_eletrico", "CE21")
        Dim ldbl_Feeder As Double = Insert("INSERT INTO alimentador (sigla, descricao, ativo) VALUES ('AL21', 'Alimentador 21', 1)", "alimentador", "AL21")
        Dim ltmr As Timer = Answer(New Queue(Of String))
        Try
            Using lfrm_Main As New Frm_Gerenciador
                lfrm_Main.Show()
                For Each lstr_Unit As String In {"Transformador", "Seccionador"}
                    Dim ldbl_Unit As Double = Add("un_" & lstr_Unit.ToLower, "descricao", "Unidade 21", "instalacao", "U21" & lstr_Unit, "id_conjunto_eletrico", ldbl_Set, "sg_conjunto_eletrico", "CE21", "ds_conjunto_eletrico", "Conjunto 21",
                                                  "id_alimentador", ldbl_Feeder, "sg_alimentador", "AL21", "ds_alimentador", "Alimentador 21", "sg_distribuidora", "DI21", "ds_distribuidora", "Distribuidora 21",
                                                  "sg_subestacao", "SE21", "ds_subestacao", "Subestação 21", "ativo", 1)
                    Dim lfrm_Eq As Form = Open(lfrm_Main, "Eq_" & lstr_Unit)
                    Mod_Forms.Call_Form(lfrm_Eq, New Button With {.Name = "Btn_Cadastro_Un_" & lstr_Unit}, New Falcon_Dic.Clas_Forms.Call_Forms)
                    Dim f As Form = lfrm_Eq.OwnedForms.Last
                    CallByName(f, "Localizar", CallType.Method, ldbl_Unit, "")
                    Tool(f, "Salvar")
                    Assert.Equal("CE21|Conjunto 21|AL21|Alimentador 21", String.Join("|", {"Sg_Conjunto_Eletrico", "Ds_Conjunto_Eletrico", "Sg_Alimentador", "Ds_Alimentador"}.Select(Function(n) Fld(lfrm_Eq, "Txt_" & n).Text)))
                    lfrm_Eq.Close()
                Next
            End Using
        Finally
            ltmr.Stop()
        End Try
    End Sub

    '// A troca do medidor pela unidade consumidora não passa pelas regras do medidor: o medidor também gravado em outra
    '// unidade abre a janela do movimento.
    <Fact>
    Public Sub Consumer_Unit_Meter_Movement_Skips_The_Meter_Rules()
        Test_Connection.Connect()
        Dim ldbl_Meter As Double = Add("eq_medidor", "descricao", "Medidor 21", "ativo", 1)
        Dim ldbl_Point As Double = Add("ponto_notavel", "sigla", "PN21", "r_nox", 725001, "r_noy", 9725001, "ativo", 1)
        Dim ldbl_Unit As Double = Add("un_consumidor", "descricao", "UC 21", "id_ponto_notavel", ldbl_Point, "id_un_transformador", Add("un_transformador", "descricao", "UT 21", "ativo", 1), "in_un_seccionador", "S21", "f_nox", 725002, "f_noy", 9725002, "id_eq_medidor", ldbl_Meter, "id_tipo_padrao_medicao", 1, "ativo", 1)
        Add("un_consumidor", "descricao", "UC 21 outra", "id_eq_medidor", ldbl_Meter, "ativo", 1)
        Dim ltmr As Timer = Answer(New Queue(Of String))
        Try
            Using lfrm_Main As New Frm_Gerenciador
                lfrm_Main.Show()
                Dim f As Frm_Cadastro_Un_Consumidor = Open(lfrm_Main, "Un_Consumidor")
                f.Localizar(ldbl_Unit)
                Fld(f, "Txt_Id_Tipo_Padrao_Medicao").Text = "1"
                Click(Fld(f, "Btn_Eq_Medidor_Dmv"))
                Assert.Single(f.OwnedForms.OfType(Of Frm_Movimento_Eq_Medidor_Dmv))
            End Using
        Finally
            ltmr.Stop()
        End Try
    End Sub

    '// Na unidade transformadora carregada, a instalação de outra unidade digitada carrega essa unidade também quando a
    '// última caixa de id focada tinha o número dela (aqui a região).
    <Fact>
    Public Sub Transformer_Unit_Installation_Of_Another_Unit_Loads_It_After_A_Box_With_Its_Number()
        Test_Connection.Connect()
        Dim ldbl_Other As Double = Add("un_transformador", "descricao", "UT B21", "ativo", 1)
        Clas_MySQL.Execute_Parameters("UPDATE un_transformador SET instalacao = CONCAT('IB21-', id) WHERE id = ?", ldbl_Other)
        Clas_MySQL.Execute_Parameters("INSERT IGNORE INTO regiao (id, sigla, descricao, ativo) VALUES (?, 'RG21', 'Região 21', 1)", ldbl_Other)
        Dim ldbl_Unit As Double = Add("un_transformador", "descricao", "UT A21", "instalacao", "IA21", "id_regiao", ldbl_Other, "ativo", 1)
        Dim ltmr As Timer = Answer(New Queue(Of String))
        Try
            Using lfrm_Main As New Frm_Gerenciador
                lfrm_Main.Show()
                Dim f As Frm_Cadastro_Un_Transformador = Open(lfrm_Main, "Un_Transformador")
                f.Localizar(ldbl_Unit)
                Raise(Fld(f, "Txt_Id_Regiao"), "GotFocus")
                Raise(Fld(f, "Txt_Id_Regiao"), "LostFocus")
                Type(Fld(f, "Txt_Instalacao"), "IB21-" & ldbl_Other)
                Assert.Equal(ldbl_Other & "|UT B21", Fld(f, "Txt_Id").Text & "|" & Fld(f, "Txt_Descricao").Text)
            End Using
        Finally
            ltmr.Stop()
        End Try
    End Sub

End Class
