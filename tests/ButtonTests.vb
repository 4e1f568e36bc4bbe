Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Cad

'// Botões das janelas de patrimônio, clientes pendentes, dependentes, instalação transformadora e projetos, pelas
'// janelas abertas como o programa as abre. As janelas modais são fechadas por um timer que guarda o que viu: as
'// tabelas da prévia de impressão (Falcon_Rel), o título da auditoria e as caixas de mensagem.
Public Class ButtonTests
    Implements IDisposable

    ''' <summary>
    ''' Every window that Open starts is owned by this form, and Open takes the newest entry of its
    ''' OwnedForms as the window under test.
    ''' </summary>
    Private ReadOnly iobj_Owner As New Form With {.Name = "Frm_Teste_Botoes"}
    ''' <summary>
    ''' A timer is used because ShowDialog runs its own message loop, so the Tick still fires while
    ''' a modal window blocks the test and can close it.
    ''' </summary>
    Private ReadOnly itmr As New Timer With {.Interval = 100}
    ''' <summary>
    ''' Each entry is the idt_Data array of one print preview, in the order the previews appeared;
    ''' tests read index 0 as the main table, and the history test reads index 1 as the situation
    ''' rows.
    ''' </summary>
    Private ReadOnly iobj_Previews As New List(Of DataTable())
    ''' <summary>
    ''' Each entry is "type name: caption" of a modal window as the timer first saw it, so
    ''' iobj_Dialogs.Last is the most recent dialog.
    ''' </summary>
    Private ReadOnly iobj_Dialogs As New List(Of String)

    Public Sub New()
        ' xUnit builds a new instance for each test, so every test gets its own owner form, timer
        ' and lists, and Dispose stops and closes them again.
        Test_Connection.Connect()
        ' HashSet.Add returns False for a form already recorded, so the Where filter records each
        ' modal window once even if it is still open on later ticks.
        Dim lobj_Seen As New HashSet(Of Form)
        AddHandler itmr.Tick, Sub()
                                  For Each lfrm As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso lobj_Seen.Add(f)).ToList
                                      iobj_Dialogs.Add(lfrm.GetType.Name & ": " & lfrm.Text)
                                      ' The private field is read before the form is closed, so
                                      ' the test keeps the tables that the preview was given.
                                      If lfrm.GetType.Name = "Frm_Preview_Report" Then iobj_Previews.Add(lfrm.GetType.GetField("idt_Data", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(lfrm))
                                      ' Setting DialogResult on a modal form ends its ShowDialog,
                                      ' which hands control back to the code that opened it and
                                      ' lets the test go on.
                                      lfrm.DialogResult = DialogResult.OK
                                  Next
                              End Sub
        itmr.Start()
        ' The owner must be shown before windows are opened under it, because the timer only looks
        ' through Application.OpenForms.
        iobj_Owner.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        itmr.Stop()
        iobj_Owner.Close()
    End Sub

    Private Function Open(pName As String) As Form
        ' Call_Form gets a throwaway button whose name is Btn_Cadastro_ plus pName and opens the
        ' matching window under iobj_Owner; DoEvents then lets that window load before the newest
        ' owned form is returned.
        Mod_Forms.Call_Form(iobj_Owner, New Button With {.Name = "Btn_Cadastro_" & pName}, New Clas_Forms.Call_Forms)
        Application.DoEvents()
        Return iobj_Owner.OwnedForms.Last
    End Function

    '// Clica no botão de uma barra da janela, achado pelo nome.
    Private Shared Sub Click(pForm As Form, pName As String)
        ' Every ToolStrip anywhere in the form is searched, with drop-down items flattened by
        ' Items, so menu entries are found as well as bar buttons; First throws when no item has
        ' the name, which fails the test.
        Items(All(pForm).OfType(Of ToolStrip).SelectMany(Function(t) t.Items.Cast(Of ToolStripItem))).First(Function(i) i.Name = pName).PerformClick()
        ' DoEvents runs the messages the click posted, so that the asserts after the click see its
        ' effects.
        Application.DoEvents()
    End Sub

    Private Shared Function Items(pItems As IEnumerable(Of ToolStripItem)) As IEnumerable(Of ToolStripItem)
        ' Each item is followed by all of its drop-down descendants, depth first; for example, a
        ' drop-down D with children A and B yields D, A, B.
        Return pItems.SelectMany(Function(i) {i}.Concat(If(TypeOf i Is ToolStripDropDownItem, Items(CType(i, ToolStripDropDownItem).DropDownItems.Cast(Of ToolStripItem)), {})))
    End Function

    Private Shared Function All(pParent As Control) As IEnumerable(Of Control)
        ' Each control comes before its own children, recursively, so controls nested in panels
        ' and tabs are reached.
        Return pParent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(All(c)))
    End Function

    Private Shared Sub Raise(pControl As Control, pEvent As String, Optional pArgs As EventArgs = Nothing)
        ' The protected On... method of the control is called by reflection, which raises the
        ' event and runs its handlers as a user action would; only non-public instance methods are
        ' searched.
        pControl.GetType.GetMethod(pEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pControl, {If(pArgs, EventArgs.Empty)})
    End Sub

    Private Shared Function Ids(pTable As DataTable, Optional pColumn As String = "id") As Double()
        ' Sorting makes the comparison ignore row order; for example, ids 7 and 3 give {3, 7}, so
        ' a grid and a preview holding the same rows compare equal.
        Return pTable.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(pColumn))).OrderBy(Function(d) d).ToArray
    End Function

    Private Shared Function Ids(pGrid As DataGridView) As Double()
        ' Reads the "id" cell of every grid row and sorts the ids in the same way, so the result
        ' can be compared with the DataTable overload.
        Return pGrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CDbl(r.Cells("id").Value)).OrderBy(Function(d) d).ToArray
    End Function

    <Fact>
    Public Sub Pat_Imprimir_Prints_The_Listing_And_The_Status_Bar_Shows_The_Audit()
        Dim lPat As Double = Add("pat", "descricao", "Período impresso", "dt_inicio", #1/1/2032#, "dt_termino", #1/31/2032#, "ativo", 1)
        Dim f As Form = Open("Pat")
        Threading.Thread.Sleep(300)     '//a janela monta a lista dos seus campos numa thread
        Type(Fld(f, "Txt_Id"), lPat)
        Assert.Equal("Período impresso", Fld(f, "Txt_Descricao").Text)

        Click(f, "Tsp_Barra_Opcoes_Tsb_Imprimir")
        ' Single requires exactly one preview during this test, and the new period must be among
        ' the ids it printed.
        Assert.Contains(lPat, Ids(iobj_Previews.Single()(0)))
        Raise(Fld(f, "Sts_Barra_Situacao"), "OnDoubleClick")
        ' The audit window opened from the status bar must carry the table name and this record's
        ' id in its caption.
        Assert.Equal("Frm_Visualiza_Auditoria: Auditoria - pat - registro " & lPat, iobj_Dialogs.Last)
    End Sub

    '// Executada de cada aba baixa a linha selecionada na tabela da grade; sem linha selecionada, só pede uma.
    <Fact>
    Public Sub Pending_Clients_Executada_Marks_The_Selected_Row_Of_Its_Tab()
        Dim f As Form = Open("Clientes_Pendentes")
        CType(Fld(f, "Chk_Filter_All"), CheckBox).Checked = True
        For Each lTab As String() In {({"Medidor", "Dwg_Clientes_Medidores_Pendentes"}), ({"Troca", "Dwg_Clientes_Pendentes_Troca"}),
                                      ({"Outros", "Dwg_Clientes_Pendentes_Outros"}), ({"Ramal", "Dwg_Clientes_Ramal_Pendentes"})}
            Dim lstr_Table As String = Mod_Head.Normalize_Table_Name(lTab(1))
            ' Two rows start with verifica 0: the first must stay unmarked, and the second is the
            ' one to be marked.
            Dim lOther As Double = Add(lstr_Table, "verifica", 0, "descricao", "outra")
            Dim lId As Double = Add(lstr_Table, "verifica", 0, "descricao", "baixar")
            Dim ldwg As DataGridView = Fld(f, lTab(1))
            ' The condition on `pri`.`id` limits the grid to just these two rows, so the selection
            ' below picks from a known set.
            CallByName(f, "Filter_DataGridView", CallType.Method, "`pri`.`id` IN (" & lOther & ", " & lId & ")", ldwg)
            ldwg.ClearSelection()
            Click(f, "Tsddb_" & lTab(0) & "_Tsmi_" & lTab(0) & "_Executada")
            ' With no row selected, both rows must keep verifica 0, so their sum must be 0 after
            ' the click.
            Assert.Equal(0L, CLng(Db("SELECT SUM(`verifica`) FROM `" & lstr_Table & "` WHERE `id` IN (?, ?)", lOther, lId)))

            ' Selects only the row of lId, so the second click must set verifica on that row
            ' alone.
            ldwg.Rows.Cast(Of DataGridViewRow).Single(Function(r) CDbl(r.Cells("id").Value) = lId).Selected = True
            Click(f, "Tsddb_" & lTab(0) & "_Tsmi_" & lTab(0) & "_Executada")
            Assert.Equal(1L, CLng(Db("SELECT `verifica` FROM `" & lstr_Table & "` WHERE `id` = ?", lId)))
            ' The unselected row must still be 0, which shows that only the selected row was
            ' marked.
            Assert.Equal(0L, CLng(Db("SELECT `verifica` FROM `" & lstr_Table & "` WHERE `id` = ?", lOther)))
        Next
    End Sub

    '// A linha das abas Ligação e Outros (com a saída do almoxarifado confirmada) abre a janela da unidade com o nome e a Z/L/C da linha.
    <Fact>
    Public Sub Pending_Clients_Connection_And_Other_Rows_Open_Their_Unit()
        ' The period runs from ten days before today to ten days after, so rows dated today fall
        ' inside it.
        Dim lPat As Double = Add("pat", "descricao", "Período pendente", "dt_inicio", Today.AddDays(-10), "dt_termino", Today.AddDays(10), "ativo", 1)
        Dim lUnit As Double = Add("un_consumidor", "descricao", "UC pendente", "zona", 7, "livro", 8, "conta", "9", "ativo", 1)
        Dim f As Form = Open("Clientes_Pendentes")
        Type(Fld(f, "Txt_Id_Pat"), lPat)
        For Each lTab As String() In {({"Dwg_Clientes_Pendentes_Ligacao", "dt_ligacao"}), ({"Dwg_Clientes_Pendentes_Outros", "dt_movimento"})}
            Clas_MySQL.Execute_Parameters("DELETE FROM `" & Mod_Head.Normalize_Table_Name(lTab(0)) & "` WHERE `id` = ?", lUnit)    '//a linha pendente leva o id da unidade
            ' The row is inserted with the unit's own id, which the double-click below uses to
            ' open that unit.
            Add(Mod_Head.Normalize_Table_Name(lTab(0)), "id", lUnit, "descricao", "UC pendente", lTab(1), Today, "dt_conexao", Today, "zona", 7, "livro", 8, "conta", "9")
            Click(f, "Tsp_Barra_Opcoes_Tsb_Localizar")
            Dim ldwg As DataGridView = Fld(f, lTab(0))
            ldwg.ClearSelection()
            ldwg.Rows.Cast(Of DataGridViewRow).Single(Function(r) CDbl(r.Cells("id").Value) = lUnit).Selected = True
            ' Raises the double-click on column 0 of the selected row, as a user double-clicking
            ' that row would.
            Raise(ldwg, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, ldwg.SelectedRows(0).Index))
            ' Single requires exactly one unit window; it is closed at the end of each pass so
            ' that the next tab's pass finds only its own.
            Dim lfrm_Unit As Form = f.OwnedForms.OfType(Of Frm_Cadastro_Un_Consumidor).Single
            Assert.Equal({"UC pendente", "7", "8", "9"}, {"Txt_Descricao", "Txt_Zona", "Txt_Livro", "Txt_Conta"}.Select(Function(n) Fld(lfrm_Unit, n).Text))
            lfrm_Unit.Close()
        Next
    End Sub

    '// O período digitado depois do sugerido pela data traz as suas datas, e o Localizar valida a data por elas.
    <Fact>
    Public Sub Pending_Clients_Typed_Period_Brings_Its_Dates_For_The_Search()
        ' Removes every 2033 period first, so only May and June can match the dates used below.
        Clas_MySQL.Execute_Parameters("DELETE FROM `pat` WHERE `dt_inicio` BETWEEN ? AND ?", #1/1/2033#, #12/31/2033#)
        Dim lSuggested As Double = Add("pat", "descricao", "Maio", "dt_inicio", #5/1/2033#, "dt_termino", #5/31/2033#, "ativo", 1)
        Dim lTyped As Double = Add("pat", "descricao", "Junho", "dt_inicio", #6/1/2033#, "dt_termino", #6/30/2033#, "ativo", 1)
        Dim f As Form = Open("Clientes_Pendentes")
        ' 10 May lies in the May period, so losing focus must suggest lSuggested.
        CType(Fld(f, "Dtp_Dt_Inicio"), DateTimePicker).Value = #5/10/2033#
        Raise(Fld(f, "Dtp_Dt_Inicio"), "OnLostFocus")
        Assert.Equal(lSuggested, Val(Fld(f, "Txt_Id_Pat").Text))

        ' Typing the June id afterwards must replace the suggestion and bring June's own start and
        ' end dates.
        Type(Fld(f, "Txt_Id_Pat"), lTyped)
        Assert.Equal("Junho", Fld(f, "Txt_Ds_Pat").Text)
        Assert.Equal(#6/1/2033#, CDate(Fld(f, "Txt_Dt_Inicio").Text))
        Assert.Equal(#6/30/2033#, CDate(Fld(f, "Txt_Dt_Termino").Text))

        '// 10/05 fica fora de junho: o Localizar recusa a data e não carrega as grades
        Dim lobj_Grid As Object = CType(Fld(f, "Dwg_Clientes_Pendentes_Troca"), DataGridView).DataSource
        Click(f, "Tsp_Barra_Opcoes_Tsb_Localizar")
        ' Assert.Same checks that it is the same object: an unchanged DataSource shows the grids
        ' were not reloaded.
        Assert.Same(lobj_Grid, CType(Fld(f, "Dwg_Clientes_Pendentes_Troca"), DataGridView).DataSource)
    End Sub

    <Fact>
    Public Sub Dependents_Imprime_Prints_The_Rows_Each_Tab_Loads()
        Dim lSw As Double = Add("un_seccionador", "descricao", "Chave mãe", "id_situacao_un_seccionador", 1, "ativo", 1)
        ' Of the three consumers, only one is both active and in situation 1; since each tab must
        ' show exactly one row, the other two must be left out.
        Add("un_consumidor", "id_un_seccionador", lSw, "id_situacao_un_consumidor", 1, "ativo", 1)
        Add("un_consumidor", "id_un_seccionador", lSw, "id_situacao_un_consumidor", 2, "ativo", 1)
        Add("un_consumidor", "id_un_seccionador", lSw, "id_situacao_un_consumidor", 1, "ativo", 0)
        Add("un_transformador", "id_un_seccionador", lSw, "id_situacao_un_transformador", 1, "ativo", 1)
        ' A child switch whose parent is lSw, which is the one row the Un_Seccionador tab is
        ' expected to show.
        Add("un_seccionador", "id_un_seccionador_pai", lSw, "id_situacao_un_seccionador", 1, "ativo", 1)
        Dim f As Form = Open("Un_Seccionador")
        Fld(f, "Txt_Id").Text = lSw
        Click(f, "Tsp_Barra_Opcoes_Tsb_Flx_Uns_All")
        Dim lfrm_Flx As Form = f.OwnedForms.OfType(Of Frm_Flx_Uns_All).Single

        For Each lTab As String In {"Un_Consumidor", "Un_Transformador", "Un_Seccionador"}
            Click(lfrm_Flx, "Tsp_" & lTab & "_Tsb_Carrega")
            Click(lfrm_Flx, "Tsp_" & lTab & "_Tsb_Imprime")
            Dim ldbl_Grid As Double() = Ids(CType(Fld(lfrm_Flx, "Dwg_" & lTab), DataGridView))
            Assert.Equal(1, ldbl_Grid.Length)
            ' The preview must hold exactly the ids the grid shows, so the printout follows what
            ' each tab loaded.
            Assert.Equal(ldbl_Grid, Ids(iobj_Previews.Last()(0)))
        Next
    End Sub

    <Fact>
    Public Sub Project_Control_Closes_By_Fechar_And_Esc()
        For Each lstr_Way As String In {"Fechar", "Esc"}
            Dim f As New Frm_Controle_Projetos
            f.Show(iobj_Owner)
            ' Closing is checked both through the Fechar button and through the Escape key sent to
            ' the form's OnKeyDown.
            If lstr_Way = "Fechar" Then Click(f, "Tsp_Barra_Opcoes_Tsb_Fechar") Else Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Escape))
            ' Either a disposed form or a hidden one counts as closed; lstr_Way names the way
            ' tried when the assert fails.
            Assert.True(f.IsDisposed OrElse Not f.Visible, lstr_Way)
        Next
    End Sub

    <Fact>
    Public Sub Transformer_Loading_Imprime_Prints_The_Rows_The_Grid_Sums()
        Dim lUnit As Double = Add("un_transformador", "descricao", "Trafo carregamento", "ativo", 1)
        ' The fixed ids are deleted first, so the Add calls with these explicit ids can insert
        ' again on later runs.
        Clas_MySQL.Execute_Parameters("DELETE FROM `un_consumidor_dft` WHERE `id` BETWEEN 9210001 AND 9210004")
        ' Months 203401, 203402 and 203406 belong to the unit, and 203401 also belongs to lUnit +
        ' 1; with the range January to March 2034, only the first two rows of lUnit are expected.
        For Each lRow As Double() In {({9210001, lUnit, 203401}), ({9210002, lUnit, 203402}), ({9210003, lUnit, 203406}), ({9210004, lUnit + 1, 203401})}
            Add("un_consumidor_dft", "id", lRow(0), "id_un_transformador", lRow(1), "ano_mes_referencia", lRow(2), "kwh_total", 100)
        Next
        Dim f As Form = Open("Un_Transformador")
        Type(Fld(f, "Txt_Id"), lUnit)
        CType(Fld(f, "Dtp_Carregamento_Ini"), DateTimePicker).Value = #1/1/2034#
        CType(Fld(f, "Dtp_Carregamento_Fim"), DateTimePicker).Value = #3/31/2034#
        Click(f, "Tsp_Un_Consumidor_Tsb_Carrega")
        Dim ldwg As DataGridView = Fld(f, "Dwg_Carregamento")
        ' The new-row placeholder is skipped, and each row is written as month;kwh for comparison.
        Assert.Equal({"203401;100", "203402;100"}, ldwg.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("ano_mes_referencia").Value & ";" & r.Cells("kwh").Value))

        Click(f, "Tsp_Un_Consumidor_Tsb_Imprime")
        ' The preview must print exactly the two ids behind the rows the grid sums.
        Assert.Equal({9210001.0, 9210002.0}, Ids(iobj_Previews.Single()(0)))
    End Sub

    '// Histórico imprime o projeto com as situações que a gravação escreveu para ele.
    <Fact>
    Public Sub Project_Historico_Prints_The_Situations_The_Save_Wrote()
        Dim f As Form = Open("Prj")
        Click(f, "Tsp_Barra_Opcoes_Tsb_Novo")
        Fld(f, "Txt_Sigla").Text = "PH1"
        Fld(f, "Txt_Descricao").Text = "Projeto histórico"
        Click(f, "Tsp_Barra_Opcoes_Tsb_Salvar")
        ' The saved project's id is read back from the window, and must be positive for the
        ' history checks to mean anything.
        Dim lPrj As Double = Val(Fld(f, "Txt_Id").Text)
        Assert.True(lPrj > 0)

        Click(f, "Tsp_Barra_Opcoes_Tsb_Historico")
        Dim ldt() As DataTable = iobj_Previews.Single()
        Assert.Equal({lPrj}, Ids(ldt(0)))
        ' The second preview table must be named prj_situacao, and its id_prj column must point
        ' only at the new project.
        Assert.Equal("prj_situacao", ldt(1).TableName)
        Assert.Equal({lPrj}, Ids(ldt(1), "id_prj"))
    End Sub

    '// Aberta no registro que o chamador dá, a janela de situação (ou posição) mostra o símbolo gravado dele.
    <Fact>
    Public Sub Situation_Windows_Show_The_Symbol_Of_The_Record_They_Open_On()
        For Each lstr_Name As String In {"Posicao_Conjunto_Medicao", "Posicao_Eq_Compensador_Reativo", "Posicao_Eq_Regulador", "Posicao_Eq_Seccionador",
                                         "Posicao_Eq_Transformador", "Posicao_Ponto_Iluminacao", "Posicao_Un_Consumidor", "Situacao_Alimentador",
                                         "Situacao_Barramento", "Situacao_Conjunto_Medicao", "Situacao_Eq_Compensador_Reativo", "Situacao_Eq_Medidor",
                                         "Situacao_Eq_Regulador", "Situacao_Eq_Seccionador", "Situacao_Eq_Transformador", "Situacao_Ponto_Iluminacao",
                                         "Situacao_Ponto_Notavel", "Situacao_Projeto", "Situacao_Ramal_Ligacao", "Situacao_Segmento_Baixa_Tensao",
                                         "Situacao_Segmento_Media_Tensao", "Situacao_Subestacao", "Situacao_Un_Compensador_Reativo", "Situacao_Un_Consumidor",
                                         "Situacao_Un_Regulador", "Situacao_Un_Seccionador", "Situacao_Un_Transformador", "Tipo_Situacao_Dmv"}
            ' The table name is the window name in lower case, and imagem_key is the symbol the
            ' window must show.
            Dim lId As Double = Add(lstr_Name.ToLower, "sigla", "SB", "descricao", "Símbolo", "imagem_key", "sinal_003_16x16", "ativo", 1)
            ' The window class is found by name and created with a Call_Forms whose Id is the new
            ' record, so it opens on that record.
            Dim f As Form = Activator.CreateInstance(GetType(Frm_Cadastro_Pat).Assembly.GetType("Falcon_Cad.Frm_Cadastro_" & lstr_Name), New Clas_Forms.Call_Forms With {.Id = lId})
            f.Show(iobj_Owner)
            Application.DoEvents()
            ' The window name is prefixed on both sides, so a failure message shows which window
            ' differed.
            Assert.Equal(lstr_Name & ": sinal_003_16x16", lstr_Name & ": " & Fld(f, "Cbx_Imagem_Key").Text)
            f.Close()
        Next
    End Sub

    '// O hospedeiro chama de volta sem ponto escolhido (id 0): o nó de carga fica como estava, como o nó fonte.
    <Fact>
    Public Sub Load_Node_Capture_With_No_Point_Chosen_Keeps_The_Node()
        For Each lstr_Name As String In {"Segmento_Baixa_Tensao", "Segmento_Media_Tensao", "Un_Seccionador", "Un_Regulador"}
            Dim f As Form = Open(lstr_Name)
            Fld(f, "Txt_Id_Ponto_Notavel_2").Text = "77"
            ' The load-node button is set as the capture owner, and the chosen point is set to 0,
            ' before the capture is called.
            Clas_Objetos.Captura_Button_Owner = Fld(f, "Btn_No_Carga")
            Clas_Objetos.Captura_Id_Notable_Point = 0
            CallByName(f, "Capture_NoX_NoY", CallType.Method)
            ' The node box must still hold 77, since no point was chosen.
            Assert.Equal(lstr_Name & ": 77", lstr_Name & ": " & Fld(f, "Txt_Id_Ponto_Notavel_2").Text)
            f.Close()
        Next
    End Sub

    '// A posição digitada igual ao id da caixa deixada antes dela ainda conta como mudança: a distância entre os nós é refeita.
    <Fact>
    Public Sub Segment_Position_Equal_To_The_Id_Left_Before_Recomputes_The_Distance()
        For Each lstr_Name As String In {"Segmento_Baixa_Tensao", "Segmento_Media_Tensao"}
            Dim f As Form = Open(lstr_Name)
            Click(f, "Tsp_Barra_Opcoes_Tsb_Novo")
            ' The nodes are at (100,100) and (130,140), so dx is 30, dy is 40 and the distance is
            ' sqrt(900 + 1600) = 50; Txt_Distancia is emptied so that any value must come from a
            ' recompute.
            For Each lPair As String() In {({"Txt_F_Nox", "100"}), ({"Txt_F_Noy", "100"}), ({"Txt_S_Nox", "130"}), ({"Txt_S_Noy", "140"}), ({"Txt_Distancia", ""}), ({"Txt_Id_Ponto_Notavel_2", "3"})}
                Fld(f, lPair(0)).Text = lPair(1)
            Next
            ' Focusing and leaving the point box, which holds 3, makes 3 the id of the box left
            ' just before the position is typed.
            Raise(Fld(f, "Txt_Id_Ponto_Notavel_2"), "OnGotFocus")
            Raise(Fld(f, "Txt_Id_Ponto_Notavel_2"), "OnLostFocus")
            Type(Fld(f, "Txt_Posicao_1"), 3)
            ' Val turns the text into the number 50, whatever formatting the box uses.
            Assert.Equal(lstr_Name & ": 50", lstr_Name & ": " & Val(Fld(f, "Txt_Distancia").Text))
            f.Close()
        Next
    End Sub

    '// Abertas sem dono, as janelas das linhas do ponto notável começam um registro novo e o gravam.
    <Fact>
    Public Sub Notable_Point_Rows_Without_Owner_Start_And_Save_A_New_Row()
        ' Each window gets an empty Call_Forms and is shown with no owner.
        For Each f As Form In {New Frm_Cadastro_Ponto_Notavel_Protecoes(New Clas_Forms.Call_Forms), New Frm_Cadastro_Ponto_Notavel_Estruturas(New Clas_Forms.Call_Forms),
                               New Frm_Cadastro_Ponto_Notavel_Usuo_Mutuo(New Clas_Forms.Call_Forms)}
            f.Show()
            Click(f, "Tsp_Barra_Opcoes_Tsb_Novo")
            Click(f, "Tsp_Barra_Opcoes_Tsb_Salvar")
            ' f.Name is shown on failure to tell which of the three windows did not save.
            Assert.True(Val(Fld(f, "Txt_Id").Text) > 0, f.Name)
            f.Close()
        Next
    End Sub

    '// O botão de cadastro do tipo de estorno da janela de controle abre a janela do tipo, cujo nome termina em _Dmv.
    <Fact>
    Public Sub Control_Window_Reversal_Type_Button_Opens_Its_Window()
        Mod_Forms.Call_Form_Mov(iobj_Owner, New ToolStripMenuItem With {.Name = "Tsp_Barra_Opcoes_Tsb_Controle_Dmv"}, New Clas_Forms.Call_Forms)
        ' The movement control window is taken as the newest form owned by iobj_Owner after
        ' Call_Form_Mov runs.
        Dim f As Frm_Movimento_Controle_Dmv = iobj_Owner.OwnedForms.Last
        Raise(f.Btn_Cadastro_Tipo_Estorno_Dmv, "OnClick")
        ' Assert.Single requires exactly one Frm_Cadastro_Tipo_Estorno_Dmv owned by the control
        ' window.
        Assert.Single(f.OwnedForms.OfType(Of Frm_Cadastro_Tipo_Estorno_Dmv))
        f.Close()
    End Sub

    '// Trocar e Retirar do segmento abrem a movimentação já no segmento carregado na janela. A movimentação dá a vez ao
    '// timer no seu Load (a janela de espera): o timer deste teste lê o segmento retirado e só a fecha depois de mostrada.
    <Fact>
    Public Sub Segment_Swap_And_Remove_Open_The_Movement_On_The_Loaded_Segment()
        Dim lobj_Old As New List(Of String), lobj_Shown As New HashSet(Of Form)
        ' The shared timer is stopped, because it would close the movement window before its
        ' old-segment id could be read.
        itmr.Stop()
        Dim ltmr As New Timer With {.Interval = 100}
        AddHandler ltmr.Tick, Sub()
                                  For Each lfrm As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList
                                      ' Closes any modal window that is not a segment movement
                                      ' window, and any movement window that has already been
                                      ' shown.
                                      If Not lfrm.Name.StartsWith("Frm_Movimento_Segmento_") OrElse lobj_Shown.Contains(lfrm) Then
                                          lfrm.DialogResult = DialogResult.OK
                                      ElseIf lobj_Old.Count = lobj_Shown.Count Then
                                          ' The box name comes from the window name; for example,
                                          ' Frm_Movimento_Segmento_Baixa_Tensao_Dmv gives
                                          ' Txt_Id_Segmento_Baixa_Tensao_Old.
                                          lobj_Old.Add(Fld(lfrm, lfrm.Name.Replace("Frm_Movimento", "Txt_Id").Replace("_Dmv", "_Old")).Text)
                                          ' Once the window has been shown it joins lobj_Shown,
                                          ' and the next tick closes it.
                                          AddHandler lfrm.Shown, Sub() lobj_Shown.Add(lfrm)
                                      End If
                                  Next
                              End Sub
        ltmr.Start()
        For Each lstr_Name As String In {"Segmento_Baixa_Tensao", "Segmento_Media_Tensao"}
            Dim lId As Double = Add(lstr_Name.ToLower, "descricao", "Segmento movido", "id_situacao_" & lstr_Name.ToLower, 1, "ativo", 1)
            Dim f As Form = Open(lstr_Name)
            Type(Fld(f, "Txt_Id"), lId)
            For Each lstr_Button As String In {"Btn_" & lstr_Name & "_Dmv", "Btn_Retirar_" & lstr_Name & "_Dmv"}
                Raise(Fld(f, lstr_Button), "OnClick")
                ' Both the swap button and the remove button must open the movement on the segment
                ' loaded in the window.
                Assert.Equal(lstr_Button & ": " & lId, lstr_Button & ": " & lobj_Old.Last)
            Next
            f.Close()
        Next
        ' The local timer is stopped here; the shared one stays stopped until Dispose.
        ltmr.Stop()
    End Sub

End Class
