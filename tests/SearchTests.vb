Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Cad

'// Consultas e pesquisas do motor (Falcon_Dic) pelas janelas do programa: o bloco da ordem do período de patrimônio (banco de
'// ordens), a pesquisa do ramal novo no desagrupamento e a janela de pesquisa com as colunas, ordem e título do chamador. As
'// janelas modais são respondidas por um timer: a pesquisa pela resposta da fila, as caixas de mensagem com Sim.
Public Class SearchTests

    ''' <summary>
    ''' Each entry answers one modal window and returns True only when it handled that window. The
    ''' timer peeks at the head and dequeues only on True, so answers are used in order and wait for
    ''' their window.
    ''' </summary>
    Private ReadOnly iobj_Answers As New Queue(Of Func(Of Form, Boolean))

    Public Sub New()
        ' The connection is opened only when it is missing or not open, so instances can share one
        ' open connection.
        If Clas_MySQL.Adodb_Connection Is Nothing OrElse Clas_MySQL.Adodb_Connection.State <> ADODB.ObjectStateEnum.adStateOpen Then Mod_Start.Connect_Database()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        ' A WinForms timer ticks on the UI thread's message loop. That loop keeps running inside
        ' ShowDialog, so the handler runs while a test is blocked on a modal window.
        Dim ltmr As New Timer With {.Interval = 100}
        AddHandler ltmr.Tick, Sub()
                                  ' ToList takes a snapshot because setting DialogResult closes
                                  ' the modal window and changes Application.OpenForms during the
                                  ' loop.
                                  For Each lfrm As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList
                                      ' Any modal whose type name contains MessageBox is answered
                                      ' Yes without touching the queue.
                                      If lfrm.GetType.Name.Contains("MessageBox") Then
                                          lfrm.DialogResult = DialogResult.Yes
                                      ElseIf iobj_Answers.Count > 0 AndAlso iobj_Answers.Peek()(lfrm) Then
                                          iobj_Answers.Dequeue()
                                      End If
                                  Next
                              End Sub
        ltmr.Start()
    End Sub

    Private Shared Function Ctrl(f As Form, pName As String) As Control
        ' Find searches child controls as well, and index 0 throws when no control has that name.
        Return f.Controls.Find(pName, True)(0)
    End Function

    '// Resposta à janela de pesquisa: filtra pelo texto, guarda os ids listados e escolhe a linha atual.
    Private Sub Choose_In_Search(pFilter As String, pListed As List(Of Double))
        ' The answer returns False for windows without Txt_Filtro, so it stays queued until the
        ' search window is modal.
        iobj_Answers.Enqueue(Function(s)
                                 If s.Controls.Find("Txt_Filtro", True).Length = 0 Then Return False
                                 s.Controls.Find("Txt_Filtro", True)(0).Text = pFilter
                                 ' The ids are read after the filter text is set, so only the rows
                                 ' the filter leaves are recorded.
                                 pListed.AddRange(CType(s.Controls.Find("Dwg_Pesquisa", True)(0), DataGridView).Rows.Cast(Of DataGridViewRow).Select(Function(r) CDbl(r.Cells("id").Value)))
                                 CType(s.Controls.Find("Btn_Ok", True)(0), Button).PerformClick()
                                 Return True
                             End Function)
    End Sub

    <Fact>
    Public Sub Pat_Order_Block_Fills_From_The_Order_Database_By_Typing_And_Search_And_Goes_To_The_Detail()
        ' A random suffix keeps these orders apart from rows left by earlier runs, as in OD483920.
        Dim lstr_Cod As String = "OD" & New Random().Next(100000, 999999)
        Dim lOrder As Double = Add("vida.ordem", "cod_ordem_bd_vida", lstr_Cod, "sub_ordem_bd_vida", "1", "modelo_ordem_bd_vida", "ODI",
                                   "descricao_bd_vida", "Ordem " & lstr_Cod, "acoc_dt_emissao_bd_vida", Now)
        ' Each order's id_ordem_bd_vida is set to its own id after the insert.
        Clas_MySQL.Execute_Parameters("UPDATE vida.ordem SET id_ordem_bd_vida = id WHERE id = ?", lOrder)
        Dim lOther As Double = Add("vida.ordem", "id_ordem_bd_vida", 0, "cod_ordem_bd_vida", lstr_Cod & "B", "modelo_ordem_bd_vida", "ODD",
                                   "descricao_bd_vida", "Outra " & lstr_Cod, "acoc_dt_emissao_bd_vida", Now)
        Clas_MySQL.Execute_Parameters("UPDATE vida.ordem SET id_ordem_bd_vida = id WHERE id = ?", lOther)

        Dim lfrm_Owner As New Form With {.Name = "Frm_Teste_Pesquisa"}
        lfrm_Owner.Show()
        Mod_Forms.Call_Form(lfrm_Owner, New Button With {.Name = "Btn_Cadastro_Pat"}, New Clas_Forms.Call_Forms)
        Dim f As Form = lfrm_Owner.OwnedForms(0)
        Threading.Thread.Sleep(1500) : Application.DoEvents()   '//a janela monta as listas de controles numa thread
        CType(Ctrl(f, "Tsp_Barra_Opcoes"), ToolStrip).Items("Tsp_Barra_Opcoes_Tsb_Novo").PerformClick()
        Ctrl(f, "Txt_Descricao").Text = "Período " & lstr_Cod
        CType(Ctrl(f, "Tsp_Barra_Opcoes"), ToolStrip).Items("Tsp_Barra_Opcoes_Tsb_Salvar").PerformClick()
        ' Val of Txt_Id after Save gives the new period id. A value of 0 would mean the save did
        ' not happen.
        Dim ldbl_Pat As Double = Val(Ctrl(f, "Txt_Id").Text)
        Assert.True(ldbl_Pat > 0)

        '//Digitada a ordem, o bloco traz código, modelo e descrição do banco de ordens
        Type(Ctrl(f, "Txt_Id_Ordem_Bd_Vida"), lOrder)
        Assert.Equal(lstr_Cod, Ctrl(f, "Txt_Cod_Ordem_Bd_Vida").Text)
        Assert.Equal("Ordem " & lstr_Cod, Ctrl(f, "Txt_Descricao_Bd_Vida").Text)

        '//A pesquisa do bloco lista as ordens do período; a escolhida enche o bloco
        Dim lcol_Listed As New List(Of Double)
        ' The answer must be queued before the click, because the click blocks in the modal search
        ' until the timer answers it.
        Choose_In_Search(lstr_Cod & "B", lcol_Listed)
        CType(Ctrl(f, "Btn_Localiza_Ordem_Bd_Vida"), Button).PerformClick()
        ' Filtering by the code plus "B" leaves only the second order. For example, OD483920B
        ' matches lOther but not lOrder, whose code is OD483920.
        Assert.Equal({lOther}, lcol_Listed)
        Assert.Equal(lstr_Cod & "B", Ctrl(f, "Txt_Cod_Ordem_Bd_Vida").Text)
        Assert.Equal("ODD", Ctrl(f, "Txt_Modelo_Ordem_Bd_Vida").Text)

        CType(Ctrl(f, "Tsp_Barra_Sub_Opcoes"), ToolStrip).Items("Tsp_Barra_Sub_Opcoes_Tsb_Incluir").PerformClick()
        ' Incluir writes a pat_det row for the period with the order chosen in the block.
        Assert.Equal("ODD", CStr(Db("SELECT modelo_ordem_bd_vida FROM pat_det WHERE id_pat = ? AND cod_ordem_bd_vida = ?", ldbl_Pat, lstr_Cod & "B")))
        lfrm_Owner.Close()
    End Sub

    <Fact>
    Public Sub Ungroup_Search_Lists_The_Unbound_Drops_And_The_Movement_Saves_The_Chosen_One()
        Dim lstr_Tag As String = "RL" & New Random().Next(100000, 999999)
        Dim lPat As Double = Add("pat", "descricao", "Período " & lstr_Tag, "dt_inicio", Today.AddDays(-10), "dt_termino", Today.AddDays(10), "ativo", 1)
        Add("pat_det", "id_pat", lPat, "id_regiao", 1, "modelo_ordem_bd_vida", "ODI", "cod_ordem_bd_vida", lstr_Tag)
        Dim lOld As Double = Add("ramal_ligacao", "descricao", "Ramal " & lstr_Tag, "id_situacao_ramal_ligacao", 1, "id_regiao", 1, "ativo", 1)
        ' The two free drops differ only in ativo. lOld is in situation 1 and is linked to two
        ' units through un_consumidor_dlo, so only lNew should be listed.
        Dim lNew As Double = Add("ramal_ligacao", "descricao", "Ramal " & lstr_Tag & " livre", "id_situacao_ramal_ligacao", Mod_Business_Rules.Id_Call_Extension_Situation_No_Bong, "id_regiao", 1, "ativo", 1)
        Add("ramal_ligacao", "descricao", "Ramal " & lstr_Tag & " inativo", "id_situacao_ramal_ligacao", Mod_Business_Rules.Id_Call_Extension_Situation_No_Bong, "id_regiao", 1, "ativo", 0)
        Dim lPoint As Double = Add("ponto_notavel", "descricao", "Poste " & lstr_Tag, "id_regiao", 1, "ativo", 1)
        Dim lTrafo As Double = Add("un_transformador", "descricao", "UT " & lstr_Tag, "id_regiao", 1, "ativo", 1)
        Dim lSecc As Double = Add("un_seccionador", "descricao", "US " & lstr_Tag, "instalacao", "S-" & lstr_Tag, "ativo", 1)
        Dim lUnit As Double = Add("un_consumidor", "descricao", "UC " & lstr_Tag, "id_regiao", 1, "id_ponto_notavel", lPoint, "id_un_transformador", lTrafo,
                                  "id_un_seccionador", lSecc, "in_un_seccionador", "S-" & lstr_Tag, "zona", 1, "livro", 2, "conta", "3", "f_nox", 10, "f_noy", 20, "ativo", 1)
        Add("un_consumidor_dlo", "id", lUnit, "id_ramal_ligacao", lOld)
        Add("un_consumidor_dlo", "id", Add("un_consumidor", "descricao", "UC2 " & lstr_Tag, "ativo", 1), "id_ramal_ligacao", lOld)

        ' Deleting first keeps the insert below from colliding with a row left by an earlier run.
        Clas_MySQL.Execute_Parameters("DELETE FROM clientes_ramal_pendentes WHERE id = ?", lUnit)      '//a linha pendente leva o id da unidade
        Add("clientes_ramal_pendentes", "id", lUnit, "descricao", "UC " & lstr_Tag, "dt_movimento", Today, "zona", 1, "livro", 2, "conta", "3")

        '//A linha da troca de ramal dos clientes pendentes abre a unidade (confirmada a saída do almoxarifado); o desagrupamento abre a movimentação
        Dim lfrm_Owner As New Form With {.Name = "Frm_Teste_Pesquisa"}
        lfrm_Owner.Show()
        Mod_Forms.Call_Form(lfrm_Owner, New Button With {.Name = "Btn_Cadastro_Clientes_Pendentes"}, New Clas_Forms.Call_Forms)
        Dim lpend As Form = lfrm_Owner.OwnedForms(0)
        Type(Ctrl(lpend, "Txt_Id_Pat"), lPat)
        CType(Ctrl(lpend, "Tsp_Barra_Opcoes"), ToolStrip).Items("Tsp_Barra_Opcoes_Tsb_Localizar").PerformClick()
        Dim ldwg As DataGridView = Ctrl(lpend, "Dwg_Clientes_Ramal_Pendentes")
        ' Single throws if the pending list shows the unit no times or twice.
        Dim lrow As DataGridViewRow = ldwg.Rows.Cast(Of DataGridViewRow).Single(Function(r) CDbl(r.Cells("id").Value) = lUnit)
        ldwg.ClearSelection() : lrow.Selected = True
        ' This answer confirms the warehouse-out choice that the double-click opens before the
        ' unit window.
        iobj_Answers.Enqueue(Function(s)
                                 If TypeOf s IsNot Falcon_Sys.Frm_Seleciona_Saida_Almox Then Return False
                                 s.DialogResult = DialogResult.OK
                                 Return True
                             End Function)
        ' OnCellDoubleClick is protected, so it is called through reflection to raise
        ' CellDoubleClick as a user double-click would.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ldwg, {New DataGridViewCellEventArgs(0, lrow.Index)})
        Dim f As Form = lpend.OwnedForms.Single(Function(o) o.Name = "Frm_Cadastro_Un_Consumidor")
        Dim ltpg As TabPage = CType(Ctrl(f, "Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor"), TabPage)
        ' Button.PerformClick raises Click only when the button can be selected. The button's tab
        ' is therefore made current first.
        CType(ltpg.Parent, TabControl).SelectedTab = ltpg
        CType(Ctrl(f, "Btn_Ramal_Ligacao_Desagrupa_Dmv"), Button).PerformClick()
        Dim lmov As Form = f.OwnedForms.Single(Function(o) o.Name = "Frm_Movimento_Ramal_Ligacao_Dmv")
        Type(Ctrl(lmov, "Txt_Id_Pat"), lPat)

        '//A pesquisa do ramal novo lista só os ramais ativos sem vínculo
        Dim lcol_Listed As New List(Of Double)
        Choose_In_Search("Ramal " & lstr_Tag, lcol_Listed)
        CType(Ctrl(lmov, "Btn_Localiza_Ramal_Ligacao_New"), Button).PerformClick()
        ' The search must list exactly the active, unlinked drop, and the choice must land in
        ' Txt_Id_Ramal_Ligacao_New.
        Assert.Equal({lNew}, lcol_Listed)
        Assert.Equal(lNew, Val(Ctrl(lmov, "Txt_Id_Ramal_Ligacao_New").Text))

        CType(Ctrl(lmov, "Tsp_Barra_Opcoes"), ToolStrip).Items("Tsp_Barra_Opcoes_Tsb_Salvar").PerformClick()
        ' Save writes the drop's movement row for the unit and links the unit to the new drop.
        Assert.Equal(lUnit, CDbl(Db("SELECT id_un_consumidor FROM ramal_ligacao_dmv WHERE id_ramal_ligacao = ?", lNew)))
        Assert.Equal(lNew, CDbl(Db("SELECT id_ramal_ligacao FROM un_consumidor WHERE id = ?", lUnit)))
        lfrm_Owner.Close()
    End Sub

    '//Janela dona de uma pesquisa: recebe pelo nome cada id escolhido.
    Public Class Frm_Dona_Pesquisa
        Inherits Form
        ''' <summary>
        ''' Ids keeps every id in the order Localizar receives them.
        ''' </summary>
        Public ReadOnly Ids As New List(Of Double)
        Public Sub Localizar(Id As Double)
            Ids.Add(Id)
        End Sub
    End Class

    <Fact>
    Public Sub Search_Window_Takes_The_Callers_Fields_Order_Title_Inactive_Rows_Multi_Select_And_Closes_The_Owner()
        Dim lstr_Tag As String = "Tensão " & New Random().Next(100000, 999999)
        ' The active rows have valor 1 and 3 and the inactive row has valor 2, so a descending
        ' order puts high before low.
        Dim lLow As Double = Add("tipo_tensao", "descricao", lstr_Tag & " baixa", "valor", 1, "ativo", 1)
        Dim lHigh As Double = Add("tipo_tensao", "descricao", lstr_Tag & " alta", "valor", 3, "ativo", 1)
        Dim lOff As Double = Add("tipo_tensao", "descricao", lstr_Tag & " inativa", "valor", 2, "ativo", 0)
        Dim lstr_Title As String = "", lcol_Columns As New List(Of String), lcol_Listed As New List(Of Double)
        iobj_Answers.Enqueue(Function(s)
                                 If s.Controls.Find("Txt_Filtro", True).Length = 0 Then Return False
                                 s.Controls.Find("Txt_Filtro", True)(0).Text = lstr_Tag
                                 Dim ldwg As DataGridView = CType(s.Controls.Find("Dwg_Pesquisa", True)(0), DataGridView)
                                 lstr_Title = s.Text
                                 lcol_Columns.AddRange(ldwg.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name))
                                 lcol_Listed.AddRange(ldwg.Rows.Cast(Of DataGridViewRow).Select(Function(r) CDbl(r.Cells("id").Value)))
                                 ldwg.SelectAll()
                                 CType(s.Controls.Find("Btn_Ok", True)(0), Button).PerformClick()
                                 Return True
                             End Function)
        Dim lfrm As New Frm_Dona_Pesquisa
        lfrm.Show()
        ' The call asks for fields valor and descricao, the order valor DESC and the title
        ' Tensões.
        Clas_Pesquisa.Search_Table_Dinamic(lfrm, Clas_Objetos.CO_Method_Search_Default, "`tipo_tensao`", "", "", {"valor", "descricao"}, "`valor` DESC", SS_All, True, False, True, "Tensões")
        ' The title gets the "Pesquisa - " prefix, and the id column comes before the requested
        ' fields.
        Assert.Equal("Pesquisa - Tensões", lstr_Title)
        Assert.Equal({"id", "valor", "descricao"}, lcol_Columns)
        ' The inactive row matches the filter but is left out. The remaining rows follow valor
        ' DESC, so 3 comes before 1.
        Assert.Equal({lHigh, lLow}, lcol_Listed)
        ' With every row selected, both ids reach the owner in grid order, and the owner window
        ' ends disposed.
        Assert.Equal({lHigh, lLow}, lfrm.Ids)
        Assert.True(lfrm.IsDisposed)

        '//Com Show_Inactive a linha inativa também aparece
        Dim lcol_All As New List(Of Double)
        Choose_In_Search(lstr_Tag, lcol_All)
        Dim lfrm_All As New Frm_Dona_Pesquisa
        lfrm_All.Show()
        ' This call passes no fields, no order and no title. The expected list is the creation
        ' order and includes the inactive row.
        Clas_Pesquisa.Search_Table_Dinamic(lfrm_All, Clas_Objetos.CO_Method_Search_Default, "`tipo_tensao`", "", "", Nothing, "", SS_All, False, True, False, "")
        Assert.Equal({lLow, lHigh, lOff}, lcol_All)
        lfrm_All.Close()
    End Sub

    '//Instalação de ramal e medidor (aberta pela linha de troca de medidor dos clientes pendentes): a janela lê o ramal escolhido da caixa do id.
    <Fact>
    Public Sub Drop_And_Meter_Install_Search_Puts_The_Chosen_Drop_In_Its_Box()
        Dim lstr_Tag As String = "RM" & New Random().Next(100000, 999999)
        Dim lNew As Double = Add("ramal_ligacao", "descricao", "Ramal " & lstr_Tag, "id_situacao_ramal_ligacao", Mod_Business_Rules.Id_Call_Extension_Situation_No_Bong, "ativo", 1)
        Dim lPat As Double = Add("pat", "descricao", "Período " & lstr_Tag, "dt_inicio", Today.AddDays(-10), "dt_termino", Today.AddDays(10), "ativo", 1)
        Dim lUnit As Double = Add("un_consumidor", "descricao", "UC " & lstr_Tag, "id_regiao", 1, "zona", 4, "livro", 5, "conta", "6", "ativo", 1)
        Clas_MySQL.Execute_Parameters("DELETE FROM clientes_pendentes_troca WHERE id = ?", lUnit)
        ' Deleting the row first keeps a row left by an earlier run from doubling the unit in the
        ' exchange list.
        Add("clientes_pendentes_troca", "id", lUnit, "descricao", "UC " & lstr_Tag, "dt_movimento", Today, "zona", 4, "livro", 5, "conta", "6", "id_eq_medidor", 0, "os_id_class_comercial_sub", "30.12.07")
        Dim lfrm_Owner As New Form With {.Name = "Frm_Teste_Pesquisa"}
        lfrm_Owner.Show()
        Mod_Forms.Call_Form(lfrm_Owner, New Button With {.Name = "Btn_Cadastro_Clientes_Pendentes"}, New Clas_Forms.Call_Forms)
        Dim lpend As Form = lfrm_Owner.OwnedForms(0)
        Type(Ctrl(lpend, "Txt_Id_Pat"), lPat)
        CType(Ctrl(lpend, "Tsp_Barra_Opcoes"), ToolStrip).Items("Tsp_Barra_Opcoes_Tsb_Localizar").PerformClick()
        Dim ldwg As DataGridView = Ctrl(lpend, "Dwg_Clientes_Pendentes_Troca")
        ldwg.ClearSelection()
        ldwg.Rows.Cast(Of DataGridViewRow).Single(Function(r) CDbl(r.Cells("id").Value) = lUnit).Selected = True
        ' The double-click targets the row selected above, whose index is read back from
        ' SelectedRows.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ldwg, {New DataGridViewCellEventArgs(0, ldwg.SelectedRows(0).Index)})
        Dim lmov As Form = lpend.OwnedForms.OfType(Of Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv).Single
        ' Both the outer and the inner tab are made current so the locate button can be clicked.
        For Each ltpg As TabPage In {Ctrl(lmov, "Tcl_Dados_Tpg_Ramal_Ligacao"), Ctrl(lmov, "Tcl_Ramal_Ligacao_Tpg_Dados")}
            CType(ltpg.Parent, TabControl).SelectedTab = ltpg
        Next
        Dim lcol_Listed As New List(Of Double)
        Choose_In_Search("Ramal " & lstr_Tag, lcol_Listed)
        CType(Ctrl(lmov, "Btn_Localiza_Ramal_Ligacao"), Button).PerformClick()
        Assert.Equal({lNew}, lcol_Listed)
        ' The window reads the chosen drop from its id box, and the description box is filled from
        ' it.
        Assert.Equal(lNew, Val(Ctrl(lmov, "Txt_Id_Ramal_Ligacao").Text))
        Assert.Equal("Ramal " & lstr_Tag, Ctrl(lmov, "Txt_Ds_Ramal_Ligacao").Text)
        lfrm_Owner.Close()
    End Sub

    '// A unidade reguladora busca o id de uma sub-tabela quando o usuário sai da caixa (e não ao clicar nela).
    <Fact>
    Public Sub Regulator_Unit_Fills_A_Typed_Voltage_Id_When_The_Box_Is_Left()
        Dim lTension As Double = Add("tipo_tensao", "descricao", "Tensão digitada", "valor", 13800, "ativo", 1)
        Dim lfrm_Owner As New Form With {.Name = "Frm_Teste_Pesquisa"}
        lfrm_Owner.Show()
        Mod_Forms.Call_Form(lfrm_Owner, New Button With {.Name = "Btn_Cadastro_Un_Regulador"}, New Clas_Forms.Call_Forms)
        Dim f As Form = lfrm_Owner.OwnedForms(0)
        ' DoEvents lets the new window finish its pending messages before the id is typed.
        Application.DoEvents()
        ' The description must be filled after the box is left with the typed id, not on entering
        ' it.
        Type(Ctrl(f, "Txt_Id_Tipo_Tensao"), lTension)
        Assert.Equal("Tensão digitada", Ctrl(f, "Txt_Ds_Tipo_Tensao").Text)
        lfrm_Owner.Close()
    End Sub

End Class
