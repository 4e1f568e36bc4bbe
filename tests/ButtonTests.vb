Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Cad

'// Botões das janelas de patrimônio, clientes pendentes, dependentes, instalação transformadora e projetos, pelas
'// janelas abertas como o programa as abre. As janelas modais são fechadas por um timer que guarda o que viu: as
'// tabelas da prévia de impressão (Falcon_Rel), o título da auditoria e as caixas de mensagem.
Public Class ButtonTests
    Implements IDisposable

    Private ReadOnly iobj_Owner As New Form With {.Name = "Frm_Teste_Botoes"}
    Private ReadOnly itmr As New Timer With {.Interval = 100}
    Private ReadOnly iobj_Previews As New List(Of DataTable())
    Private ReadOnly iobj_Dialogs As New List(Of String)

    Public Sub New()
        Test_Connection.Connect()
        Dim lobj_Seen As New HashSet(Of Form)
        AddHandler itmr.Tick, Sub()
                                  For Each lfrm As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso lobj_Seen.Add(f)).ToList
                                      iobj_Dialogs.Add(lfrm.GetType.Name & ": " & lfrm.Text)
                                      If lfrm.GetType.Name = "Frm_Preview_Report" Then iobj_Previews.Add(lfrm.GetType.GetField("idt_Data", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(lfrm))
                                      lfrm.DialogResult = DialogResult.OK
                                  Next
                              End Sub
        itmr.Start()
        iobj_Owner.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        itmr.Stop()
        iobj_Owner.Close()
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
        Clas_MySQL.Execute_Parameters("INSERT INTO `" & pTable & "` (" & String.Join(",", lCols) & ") VALUES (" & String.Join(",", lCols.Select(Function(c) "?")) & ")", lVals.ToArray())
        Return CDbl(Db("SELECT LAST_INSERT_ID()"))
    End Function

    Private Function Open(pName As String) As Form
        Mod_Forms.Call_Form(iobj_Owner, New Button With {.Name = "Btn_Cadastro_" & pName}, New Clas_Forms.Call_Forms)
        Application.DoEvents()
        Return iobj_Owner.OwnedForms.Last
    End Function

    Private Shared Function Fld(pForm As Form, pName As String) As Control
        Return pForm.Controls.Find(pName, True)(0)
    End Function

    '// Clica no botão de uma barra da janela, achado pelo nome.
    Private Shared Sub Click(pForm As Form, pName As String)
        Items(All(pForm).OfType(Of ToolStrip).SelectMany(Function(t) t.Items.Cast(Of ToolStripItem))).First(Function(i) i.Name = pName).PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function Items(pItems As IEnumerable(Of ToolStripItem)) As IEnumerable(Of ToolStripItem)
        Return pItems.SelectMany(Function(i) {i}.Concat(If(TypeOf i Is ToolStripDropDownItem, Items(CType(i, ToolStripDropDownItem).DropDownItems.Cast(Of ToolStripItem)), {})))
    End Function

    Private Shared Function All(pParent As Control) As IEnumerable(Of Control)
        Return pParent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(All(c)))
    End Function

    Private Shared Sub Raise(pControl As Control, pEvent As String, Optional pArgs As EventArgs = Nothing)
        pControl.GetType.GetMethod(pEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pControl, {If(pArgs, EventArgs.Empty)})
    End Sub

    '// Como o usuário: entra na caixa, digita e sai dela.
    Private Shared Sub Type(pBox As Control, pText As Object)
        Raise(pBox, "OnGotFocus")
        pBox.Text = CStr(pText)
        Raise(pBox, "OnLostFocus")
    End Sub

    Private Shared Function Ids(pTable As DataTable, Optional pColumn As String = "id") As Double()
        Return pTable.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(pColumn))).OrderBy(Function(d) d).ToArray
    End Function

    Private Shared Function Ids(pGrid As DataGridView) As Double()
        Return pGrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CDbl(r.Cells("id").Value)).OrderBy(Function(d) d).ToArray
    End Function

    '// Executada de cada aba baixa a linha selecionada na tabela da grade; sem linha selecionada, só pede uma.
    <Fact>
    Public Sub Pending_Clients_Executada_Marks_The_Selected_Row_Of_Its_Tab()
        Dim f As Form = Open("Clientes_Pendentes")
        CType(Fld(f, "Chk_Filter_All"), CheckBox).Checked = True
        For Each lTab As String() In {({"Medidor", "Dwg_Clientes_Medidores_Pendentes"}), ({"Troca", "Dwg_Clientes_Pendentes_Troca"}),
                                      ({"Outros", "Dwg_Clientes_Pendentes_Outros"}), ({"Ramal", "Dwg_Clientes_Ramal_Pendentes"})}
            Dim lstr_Table As String = Mod_Head.Normalize_Table_Name(lTab(1))
            Dim lOther As Double = Add(lstr_Table, "verifica", 0, "descricao", "outra")
            Dim lId As Double = Add(lstr_Table, "verifica", 0, "descricao", "baixar")
            Dim ldwg As DataGridView = Fld(f, lTab(1))
            CallByName(f, "Filter_DataGridView", CallType.Method, "`pri`.`id` IN (" & lOther & ", " & lId & ")", ldwg)
            ldwg.ClearSelection()
            Click(f, "Tsddb_" & lTab(0) & "_Tsmi_" & lTab(0) & "_Executada")
            Assert.Equal(0L, CLng(Db("SELECT SUM(`verifica`) FROM `" & lstr_Table & "` WHERE `id` IN (?, ?)", lOther, lId)))

            ldwg.Rows.Cast(Of DataGridViewRow).Single(Function(r) CDbl(r.Cells("id").Value) = lId).Selected = True
            Click(f, "Tsddb_" & lTab(0) & "_Tsmi_" & lTab(0) & "_Executada")
            Assert.Equal(1L, CLng(Db("SELECT `verifica` FROM `" & lstr_Table & "` WHERE `id` = ?", lId)))
            Assert.Equal(0L, CLng(Db("SELECT `verifica` FROM `" & lstr_Table & "` WHERE `id` = ?", lOther)))
        Next
        Assert.Equal(8, iobj_Dialogs.Where(Function(s) s.Contains("MessageBox")).Count)
    End Sub

    '// O período digitado depois do sugerido pela data traz as suas datas, e o Localizar valida a data por elas.
    <Fact>
    Public Sub Pending_Clients_Typed_Period_Brings_Its_Dates_For_The_Search()
        Clas_MySQL.Execute_Parameters("DELETE FROM `pat` WHERE `dt_inicio` BETWEEN ? AND ?", #1/1/2033#, #12/31/2033#)
        Dim lSuggested As Double = Add("pat", "descricao", "Maio", "dt_inicio", #5/1/2033#, "dt_termino", #5/31/2033#, "ativo", 1)
        Dim lTyped As Double = Add("pat", "descricao", "Junho", "dt_inicio", #6/1/2033#, "dt_termino", #6/30/2033#, "ativo", 1)
        Dim f As Form = Open("Clientes_Pendentes")
        CType(Fld(f, "Dtp_Dt_Inicio"), DateTimePicker).Value = #5/10/2033#
        Raise(Fld(f, "Dtp_Dt_Inicio"), "OnLostFocus")
        Assert.Equal(lSuggested, Val(Fld(f, "Txt_Id_Pat").Text))

        Type(Fld(f, "Txt_Id_Pat"), lTyped)
        Assert.Equal("Junho", Fld(f, "Txt_Ds_Pat").Text)
        Assert.Equal(#6/1/2033#, CDate(Fld(f, "Txt_Dt_Inicio").Text))
        Assert.Equal(#6/30/2033#, CDate(Fld(f, "Txt_Dt_Termino").Text))

        '// 10/05 fica fora de junho: o Localizar recusa a data
        Click(f, "Tsp_Barra_Opcoes_Tsb_Localizar")
        Assert.Equal(1, iobj_Dialogs.Where(Function(s) s.Contains("MessageBox")).Count)
    End Sub

End Class
