Imports Falcon_Sup
Imports Falcon_Cad

'// Motor dos cadastros (Falcon_Dic) pelas janelas reais, abertas como Mod_Forms as abre; as caixas de mensagem
'// são respondidas por um timer (Answer) enquanto estão abertas.
Public Class DicEngineTests

    ''' <summary>
    ''' Pending answers to modal dialogs. Each entry is a predicate that receives an open modal form
    ''' and returns True only when it handled that form. Only the head of the queue is ever tried,
    ''' so answers must be queued in the order the dialogs will appear.
    ''' </summary>
    Private ReadOnly iobj_Answers As New Queue(Of Func(Of Form, Boolean))

    '//O timer fica na thread do teste, a que roda as caixas modais.
    Public Sub New()
        ' The connection is opened first, so every query the windows run during a test has a live
        ' database.
        Test_Connection.Connect()
        ' A WinForms Timer ticks through the thread's message loop. ShowDialog pumps that loop, so
        ' ticks keep arriving while a click is blocked inside a modal box. A dialog can therefore
        ' wait up to about 150 ms before it is answered.
        Dim ltmr As New Timer With {.Interval = 150}
        AddHandler ltmr.Tick, Sub()
                                  ' The snapshot made by ToList keeps the loop valid when an
                                  ' answer closes a form and so changes OpenForms.
                                  For Each lfrm As Form In Application.OpenForms.Cast(Of Form).ToList
                                      ' The head answer is only peeked and is dequeued only when
                                      ' its predicate returns True. An answer that does not match
                                      ' the current form stays queued for another form or a later
                                      ' tick. The Count check is repeated on each form because an
                                      ' earlier form in the same tick may have used up the last
                                      ' answer. Non-modal forms, such as the cadastro window
                                      ' itself, are skipped.
                                      If iobj_Answers.Count > 0 AndAlso lfrm.Modal AndAlso iobj_Answers.Peek()(lfrm) Then iobj_Answers.Dequeue()
                                  Next
                              End Sub
        ltmr.Start()
    End Sub

    '// Resposta a uma caixa de mensagem (Sim/Ok).
    Private Sub Answer_Yes()
        ' Matches any modal form whose type name contains "MessageBox" and answers it with Yes.
        ' Any other form returns False, so the answer keeps waiting at the head of the queue.
        iobj_Answers.Enqueue(Function(f) If(f.GetType.Name.Contains("MessageBox"), Set_Result(f, DialogResult.Yes), False))
    End Sub

    ''' <summary>
    ''' Setting DialogResult on a modal form ends its ShowDialog. Returning True tells the tick to
    ''' dequeue the answer.
    ''' </summary>
    Private Shared Function Set_Result(f As Form, r As DialogResult) As Boolean
        f.DialogResult = r
        Return True
    End Function

    ''' <summary>
    ''' Opens a cadastro window the way the program does, using a throwaway owner and a button named
    ''' "Btn_Cadastro_" &amp; pName (for example "Btn_Cadastro_Tipo_Tensao"). DoEvents lets the
    ''' window finish loading. OwnedForms(0) throws if Call_Form opened nothing. Each test closes
    ''' f.Owner, which also closes the owned window.
    ''' </summary>
    Private Shared Function Open(pName As String) As Form
        Dim lfrm_Owner As Form = New Form With {.Name = "Frm_Teste"}
        lfrm_Owner.Show()
        Dim lobj_Sender As Object = New Button With {.Name = "Btn_Cadastro_" & pName}
        Mod_Forms.Call_Form(lfrm_Owner, lobj_Sender, New Falcon_Dic.Clas_Forms.Call_Forms)
        Application.DoEvents()
        Return lfrm_Owner.OwnedForms(0)
    End Function

    ''' <summary>
    ''' Searching with True also looks inside nested containers. Indexing (0) throws when no control
    ''' has that name, which makes a test fail on a renamed control.
    ''' </summary>
    Private Shared Function Ctrl(f As Form, pName As String) As Control
        Return f.Controls.Find(pName, True)(0)
    End Function

    ''' <summary>
    ''' Toolbar items are named "Tsp_Barra_Opcoes_Tsb_" &amp; pButton, so "Salvar" clicks
    ''' "Tsp_Barra_Opcoes_Tsb_Salvar". DoEvents runs the messages the click queued before the test
    ''' reads the window.
    ''' </summary>
    Private Shared Sub Click(f As Form, pButton As String)
        CType(Ctrl(f, "Tsp_Barra_Opcoes"), ToolStrip).Items("Tsp_Barra_Opcoes_Tsb_" & pButton).PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Tipo_Tensao_Save_Find_Navigate_Delete_Reactivate_Default()
        Dim f As Form = Open("Tipo_Tensao")
        ' Next has an exclusive upper bound, so the value falls between 100000 and 999998. That
        ' makes it unlikely to clash with existing rows.
        Dim ldbl_Value As Double = New Random().Next(100000, 999999)
        Click(f, "Novo")
        ' After Novo, the same button reads "&Cancelar", so clicking it a second time cancels the
        ' new record.
        Assert.Equal("&Cancelar", CType(Ctrl(f, "Tsp_Barra_Opcoes"), ToolStrip).Items("Tsp_Barra_Opcoes_Tsb_Novo").Text)
        Ctrl(f, "Txt_Valor").Text = ldbl_Value.ToString
        ' The answer must be queued before Salvar. The click blocks in the confirmation box until
        ' the timer answers it.
        Answer_Yes()
        Click(f, "Salvar")
        ' Val yields 0 for empty or non-numeric text, so the > 0 check catches a save that never
        ' filled the id.
        Dim ldbl_Id As Double = Val(Ctrl(f, "Txt_Id").Text)
        Assert.True(ldbl_Id > 0)
        Assert.Equal(ldbl_Value, CDbl(Db("SELECT valor FROM tipo_tensao WHERE id = ?", ldbl_Id)))

        '//Acha pelo id, navega
        Click(f, "Novo") : Click(f, "Novo")
        ' Localizar is called late-bound on the window with the saved id, after Novo was clicked
        ' and then cancelled.
        CallByName(f, "Localizar", CallType.Method, ldbl_Id)
        ' No description was typed, so this expects the window to have filled one containing "kV".
        Assert.Contains("kV", Ctrl(f, "Txt_Descricao").Text)
        Click(f, "Primeiro")
        Assert.Equal(CDbl(Db("SELECT MIN(id) FROM tipo_tensao")), Val(Ctrl(f, "Txt_Id").Text))
        Click(f, "Ultimo")
        Assert.Equal(CDbl(Db("SELECT MAX(id) FROM tipo_tensao")), Val(Ctrl(f, "Txt_Id").Text))

        '//Exclui (desativa) e reativa ao gravar
        CallByName(f, "Localizar", CallType.Method, ldbl_Id)
        Answer_Yes()
        ' Excluir is confirmed with Yes and only sets ativo to 0; the row stays and can still be
        ' found afterwards.
        Click(f, "Excluir")
        Assert.Equal(0, CInt(Db("SELECT ativo FROM tipo_tensao WHERE id = ?", ldbl_Id)))
        CallByName(f, "Localizar", CallType.Method, ldbl_Id)
        Answer_Yes()
        ' Saving the deactivated record is expected to set ativo back to 1.
        Click(f, "Salvar")
        Assert.Equal(1, CInt(Db("SELECT ativo FROM tipo_tensao WHERE id = ?", ldbl_Id)))

        '//Registro padrão
        Answer_Yes()
        Click(f, "Padrao")
        ' The check reads one id for padrao = 1, expecting the current record to have become the
        ' default.
        Assert.Equal(ldbl_Id, CDbl(Db("SELECT id FROM tipo_tensao WHERE padrao = 1")))
        ' Four audited actions were made above: save, delete, save again and default. Using >=
        ' lets other audit rows for the same id through.
        Assert.True(CInt(Db("SELECT COUNT(*) FROM auditoria WHERE tabela = 'tipo_tensao' AND id_registro = ?", ldbl_Id)) >= 4)
        f.Owner.Close()
    End Sub

    '//A janela de projeto recarrega as sub-tabelas a cada registro com as colunas em auto-ajuste (AllCells).
    <Fact>
    Public Sub Sub_Table_Grid_Reloads_With_Columns_Auto_Sized()
        ' Builds a bare form with a read-only grid under the name the loader is given, so no
        ' project window is needed.
        Dim lfrm As New Form, ldwg As New DataGridView With {.Name = "Dwg_Prj_Ponto_Notavel", .ReadOnly = True}
        lfrm.Controls.Add(ldwg) : lfrm.Show()
        Falcon_Dic.Mod_DataGrid.Load_Sub_Tables_DataGridView("prj_ponto_notavel", {ldwg}, "", "", False)
        ldwg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        ' The second load runs with AllCells column sizing, which is the reload case the test name
        ' describes. The test asserts only that the id_prj column is present afterwards.
        Falcon_Dic.Mod_DataGrid.Load_Sub_Tables_DataGridView("prj_ponto_notavel", {ldwg}, "", "", False)
        Assert.True(ldwg.Columns.Contains("id_prj"))
        lfrm.Close()
    End Sub

    <Fact>
    Public Sub Search_Table_Dinamic_Returns_The_Chosen_Row()
        '//Linha própria, com descrição que só ela tem: o filtro deixa só ela na grade
        Dim lstr_Desc As String = "Pesquisa " & Guid.NewGuid.ToString("N")
        ' The random description makes this row the only one the filter can match. The row is
        ' removed at the end by its id.
        Clas_MySQL.Execute_Parameters("INSERT INTO tipo_tensao (descricao, valor, ativo) VALUES (?, 13.8, 1)", lstr_Desc)
        Dim f As Form = Open("Tipo_Tensao")
        Dim ldbl_Id As Double = CDbl(Db("SELECT id FROM tipo_tensao WHERE descricao = ?", lstr_Desc))
        ' Waits, by returning False, until a modal form with a Txt_Filtro box is open. It then
        ' types the description, clicks Btn_Ok and reports that it was handled.
        iobj_Answers.Enqueue(Function(s)
                                 If s.Controls.Find("Txt_Filtro", True).Length = 0 Then Return False
                                 s.Controls.Find("Txt_Filtro", True)(0).Text = lstr_Desc
                                 CType(s.Controls.Find("Btn_Ok", True)(0), Button).PerformClick()
                                 Return True
                             End Function)
        Click(f, "Localizar")
        ' Choosing the row in the search is expected to load it into the cadastro window.
        Assert.Equal(ldbl_Id, Val(Ctrl(f, "Txt_Id").Text))
        f.Owner.Close()
        Clas_MySQL.Execute_Parameters("DELETE FROM tipo_tensao WHERE id = ?", ldbl_Id)
    End Sub

    <Fact>
    Public Sub Barramento_Lookup_Block_Fills_Default_And_Typed_Id()
        ' Clearing every default first makes T1 the only region with padrao = 1.
        Clas_MySQL.Execute_Parameters("UPDATE regiao SET padrao = 0")
        Clas_MySQL.Execute_Parameters("INSERT INTO regiao (sigla, descricao, padrao, ativo) VALUES ('T1', 'Teste padrão', 1, 1), ('T2', 'Teste digitada', 0, 1)")
        ' With auto-increment ids, MAX(id) right after the two-row insert is T2.
        Dim ldbl_Typed As Double = CDbl(Db("SELECT MAX(id) FROM regiao"))
        Dim f As Form = Open("Barramento")
        Click(f, "Novo")
        ' Novo fills the region block from the default region.
        Assert.Equal("T1", Ctrl(f, "Txt_Sg_Regiao").Text)
        '//Id digitado: ao sair da caixa o bloco traz sigla e descrição
        Dim ltxt As Control = Ctrl(f, "Txt_Id_Regiao")
        ltxt.Text = ldbl_Typed.ToString
        '//A tecla digitada passa pela janela (KeyPreview), que religa a pesquisa ao sair da caixa
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.D0)})
        ' Raises the box's LostFocus handlers without moving real focus, which runs the lookup for
        ' the typed id.
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ltxt, {EventArgs.Empty})
        Assert.Equal("T2", Ctrl(f, "Txt_Sg_Regiao").Text)
        Assert.Equal("Teste digitada", Ctrl(f, "Txt_Ds_Regiao").Text)
        f.Owner.Close()
    End Sub

    <Fact>
    Public Sub Unit_Lookup_Block_Shows_The_Installation()
        Clas_MySQL.Execute_Parameters("INSERT INTO un_seccionador (descricao, instalacao, ativo) VALUES ('Teste', 'S-77', 1)")
        Dim f As Form = Open("Un_Consumidor")
        Click(f, "Novo")
        Dim ltxt As Control = Ctrl(f, "Txt_Id_Un_Seccionador")
        ' The id of the seccionador just inserted is typed into the lookup box.
        ltxt.Text = Db("SELECT MAX(id) FROM un_seccionador").ToString
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ltxt, {EventArgs.Empty})
        ' The lookup is expected to show the seccionador's instalacao text.
        Assert.Equal("S-77", Ctrl(f, "Txt_In_Un_Seccionador").Text)
        f.Owner.Close()
    End Sub

    <Fact>
    Public Sub Notable_Point_Position_Gives_Substation_And_Feeder_Of_That_Circuit()
        '//Dois circuitos de média tensão no mesmo poste, nas posições 2 e 4
        Clas_MySQL.Execute_Parameters("INSERT INTO ponto_notavel (sigla, ativo) VALUES ('T1', 1), ('T2', 1)")
        ' Both points are inserted in one statement, so the lower id is taken as MAX − 1, assuming
        ' consecutive auto-increment ids.
        Dim ldbl_P2 As Double = CDbl(Db("SELECT MAX(id) FROM ponto_notavel")), ldbl_P1 As Double = ldbl_P2 - 1
        ' First segment: P1 pos 1 to P2 pos 2, subestacao 7, alimentador 70, seccionador 5.
        ' Second: P1 pos 3 to P2 pos 4, subestacao 8, alimentador 80, seccionador 6.
        Clas_MySQL.Execute_Parameters("INSERT INTO segmento_media_tensao (id_ponto_notavel_1, posicao_1, id_ponto_notavel_2, posicao_2, id_subestacao, id_alimentador, id_un_seccionador, ativo) " &
                                      "VALUES (?, 1, ?, 2, 7, 70, 5, 1), (?, 3, ?, 4, 8, 80, 6, 1)", ldbl_P1, ldbl_P2, ldbl_P1, ldbl_P2)
        ' Seccionador 6 on P2 leads to the second segment, whose position on P2 is 4.
        Assert.Equal("4", Falcon_Dic.Mod_Query.Get_Position_Medium_Voltage_Segment(6, CLng(ldbl_P2)))
        ' Position 4 on P2 gives that segment's subestacao, 8.
        Assert.Equal("8", Falcon_Dic.Clas_Objetos.Get_Id_Substation_In_Notable_Point(ldbl_P2, 4))
        ' Subestacao 7 on P2 picks the first segment, whose alimentador is 70.
        Assert.Equal("70", Falcon_Dic.Clas_Objetos.Get_Id_Feeder_In_Notable_Point(ldbl_P2, 0, 7))
        ' A point id with no segment is expected to give "0".
        Assert.Equal("0", Falcon_Dic.Mod_Query.Get_Position_Medium_Voltage_Segment(ldbl_P2 + 1000))
        Clas_MySQL.Execute_Parameters("DELETE FROM segmento_media_tensao WHERE id_ponto_notavel_1 = ?", ldbl_P1)
        ' Both points are removed with id >= P1, after their segments are deleted.
        Clas_MySQL.Execute_Parameters("DELETE FROM ponto_notavel WHERE id >= ?", ldbl_P1)
    End Sub

    <Fact>
    Public Sub Address_Block_Reads_Cep_Database_And_Drops_Levels_Of_Another_City()
        ' Points the CEP database name at cep_nss, the schema the inserts below write into.
        Clas_Main.Integracao.BD_Cep_Nss = "cep_nss"
        Clas_MySQL.Execute_Parameters("INSERT INTO cep_nss.cidade (descricao, id_uf, ativo) VALUES ('Cidade Teste', 1, 1)")
        Dim ldbl_City As Double = CDbl(Db("SELECT MAX(id) FROM cep_nss.cidade"))
        Clas_MySQL.Execute_Parameters("INSERT INTO cep_nss.distrito (descricao, id_cidade, ds_cidade, ativo) VALUES ('Sede', ?, 'Cidade Teste', 1)", ldbl_City)
        Dim f As New Form
        ' A bare form with only the address text boxes the block functions look up. Each starts at
        ' "0".
        For Each lstr As String In {"Txt_Id_Cep_Uf", "Txt_Id_Cep_Cidade", "Txt_Ds_Cep_Cidade", "Txt_Id_Cep_Distrito", "Txt_Ds_Cep_Distrito"}
            f.Controls.Add(New TextBox With {.Name = lstr, .Text = "0"})
        Next
        ' UF 1 matches the id_uf of the inserted city, so the city passes the UF criterion.
        Ctrl(f, "Txt_Id_Cep_Uf").Text = "1"
        '//A janela pede "cidade"; o bloco Cep_Cidade vem do banco do CEP, só das cidades da UF
        Falcon_Dic.Mod_Query.Search_Sub_Table_Default(ldbl_City, "cidade", Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(f, "cep_cidade"),
                                                      Falcon_Dic.Clas_Objetos.Get_Criterion_Query_Address(f, "cep_cidade"), Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        Assert.Equal("Cidade Teste", Ctrl(f, "Txt_Ds_Cep_Cidade").Text)
        ' The district is filled from the chosen city, and "Sede" is its only district here.
        Falcon_Dic.Clas_Objetos.Set_Fields_Distrito(f, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(f, "Txt_Id_Cep_Distrito"))
        Assert.Equal("Sede", Ctrl(f, "Txt_Ds_Cep_Distrito").Text)
        '//Outra cidade: o distrito da anterior sai
        Ctrl(f, "Txt_Id_Cep_Cidade").Text = (ldbl_City + 1000).ToString
        Falcon_Dic.Clas_Objetos.Set_Clear_Fields_Address(f, "Txt_Id_Cep_Cidade")
        Assert.Equal("0", Ctrl(f, "Txt_Id_Cep_Distrito").Text)
    End Sub

End Class
