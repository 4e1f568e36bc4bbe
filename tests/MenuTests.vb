Imports Falcon_Sup
Imports Falcon_Cad

'// The main window's menu as a new user meets it: lookup windows open directly and leave Janelas when closed,
'// Movimentos offers only the movements whose items the window lets the user choose, and the unit type and
'// transformation ratio windows keep what the sibling windows read.
Public Class MenuTests
    Implements IDisposable

    Private ReadOnly iobj_Main As Frm_Gerenciador
    Private ReadOnly itmr As New Timer With {.Interval = 100}

    Public Sub New()
        Test_Connection.Connect()
        Clas_Main.Load_User()
        ' The pt-BR culture makes the comma the decimal separator, which the ratio test below
        ' relies on for "13800,5".
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        ' Every 100 ms the timer answers Yes to any open modal window, so a dialog cannot block a
        ' test. ToList copies the list first, because setting DialogResult closes the window while
        ' the loop is still running.
        AddHandler itmr.Tick, Sub()
                                  For Each lfrm As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList
                                      lfrm.DialogResult = DialogResult.Yes
                                  Next
                              End Sub
        itmr.Start()
        ' The main window is shown, so the windows its menu opens become forms it owns.
        iobj_Main = New Frm_Gerenciador
        iobj_Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        itmr.Stop()
        iobj_Main.Dispose()
    End Sub

    ''' <summary>
    ''' Indexes the top-level menu items, where 0 is the first menu and the last index is Janelas.
    ''' </summary>
    Private Function Menu(pIndex As Integer) As ToolStripMenuItem
        Return CType(iobj_Main.MainMenuStrip.Items(pIndex), ToolStripMenuItem)
    End Function

    Private Function Open(pName As String) As Form
        ' Clicks an item in the first menu by name. The newest owned form is taken to be the
        ' window that click opened.
        Menu(0).DropDownItems(pName).PerformClick()
        Return iobj_Main.OwnedForms.Last
    End Function

    Private Shared Sub Leave(pBox As Control, pText As String)
        pBox.Text = pText
        ' Raises the box's lost-focus handling directly, so a lookup that runs when the user
        ' leaves the box fires without real focus.
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pBox, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Dmv_Lookup_Windows_Open_Directly_And_Comutacao_Leaves_Janelas_When_Closed()
        Dim ltsmi_Janelas = Menu(iobj_Main.MainMenuStrip.Items.Count - 1)
        For Each lstr_Item In {"Btn_Cadastro_Tipo_Estorno_Dmv", "Btn_Cadastro_Tipo_Situacao_Dmv", "Btn_Cadastro_Tipo_Comutacao"}
            ' Zero subitems means the item opens its window directly.
            Assert.Equal(0, CType(Menu(0).DropDownItems(lstr_Item), ToolStripMenuItem).DropDownItems.Count)
            Dim lfrm As Form = Open(lstr_Item)
            ' Substring(4) removes "Btn_", so Btn_Cadastro_Tipo_Comutacao must open
            ' Frm_Cadastro_Tipo_Comutacao.
            Assert.Equal("Frm_" & lstr_Item.Substring(4), lfrm.Name)
            ' While the window is open, Janelas lists it as its only entry.
            Assert.Equal(1, ltsmi_Janelas.DropDownItems.Count)
            lfrm.Close()
            Assert.Equal(0, ltsmi_Janelas.DropDownItems.Count)
        Next
    End Sub

    '// A removal or replacement offered from the menu lets the user search the old item (the metering set window,
    '// whose modes are another job, aside); windows whose unit, drop or meter come from their owner are not offered.
    <Fact>
    Public Sub Movement_Items_Open_Windows_In_Their_Mode_With_Their_Items_To_Choose()
        ' Menu(2) is the movements menu.
        Dim lcol_Items = Menu(2).DropDownItems.Cast(Of ToolStripMenuItem).ToList
        For Each lstr_Out In {"Trecho_Segmento_Media_Tensao_Dmv", "Un_Consumidor_Dmv", "Ramal_Ligacao_Dmv", "Ramal_Ligacao_Eq_Medidor_Dmv"}
            Assert.DoesNotContain(lcol_Items, Function(i) i.Name.EndsWith("_Tsb_" & lstr_Out))
        Next
        ' Only items with a submenu are opened; the metering set item is left out.
        For Each ltsmi In lcol_Items.Where(Function(i) i.DropDownItems.Count > 0 AndAlso Not i.Name.Contains("Conjunto_Medicao"))
            For Each ltsmi_Regra As ToolStripMenuItem In ltsmi.DropDownItems
                ltsmi_Regra.PerformClick()
                Dim lfrm As Form = iobj_Main.OwnedForms.Last
                Assert.Contains(" - ", lfrm.Text)
                ' The button name is built from the menu item's name. For an item whose name ends
                ' in _Tsb_Eq_Medidor_Dmv, the text after "_Tsb_" (5 characters) becomes
                ' Eq_Medidor_Dmv, and then Btn_Localiza_Eq_Medidor_Old. Installing has no old
                ' item, so it is not checked.
                If ltsmi_Regra.Text <> "Instalar" Then Assert.True(CType(Fld(lfrm, "Btn_Localiza_" & ltsmi.Name.Substring(ltsmi.Name.IndexOf("_Tsb_") + 5).Replace("_Dmv", "_Old")), Button).Enabled, ltsmi_Regra.Name)
                lfrm.Close()
            Next
        Next
    End Sub

    <Fact>
    Public Sub Unit_Type_Saved_With_A_Transformer_Group_Is_Accepted_By_The_Transformer_Unit_Type_Window()
        Clas_MySQL.Execute_Parameters("INSERT INTO tipo_unidade_grupo (sigla, descricao, ativo) VALUES ('TRG', 'Grupo Transformador', 1)")
        ' The newest group is taken to be the highest id.
        Dim ldbl_Grupo As Double = CDbl(Db("SELECT MAX(id) FROM tipo_unidade_grupo"))
        Dim lfrm As Form = Open("Btn_Cadastro_Tipo_Unidade")
        Dim lts As ToolStrip = Fld(lfrm, "Tsp_Barra_Opcoes")
        lts.Items("Tsp_Barra_Opcoes_Tsb_Novo").PerformClick()
        Fld(lfrm, "Txt_Sigla").Text = "TU9"
        Fld(lfrm, "Txt_Descricao").Text = "Tipo com grupo"
        ' Leaving the id box runs the lookup that fills in the group's description.
        Leave(Fld(lfrm, "Txt_Id_Tipo_Unidade_Grupo"), ldbl_Grupo.ToString)
        Assert.Equal("Grupo Transformador", Fld(lfrm, "Txt_Ds_Tipo_Unidade_Grupo").Text)
        lts.Items("Tsp_Barra_Opcoes_Tsb_Salvar").PerformClick()
        ' Val reads the id the save wrote into the box, and gives 0 when the box is empty.
        Dim ldbl_Tipo As Double = Val(Fld(lfrm, "Txt_Id").Text)
        Assert.Equal(ldbl_Grupo, CDbl(Db("SELECT id_tipo_unidade_grupo FROM tipo_unidade WHERE id = ?", ldbl_Tipo)))
        lts.Items("Tsp_Barra_Opcoes_Tsb_Novo").PerformClick()
        ' New clears the window first; Localizar then reloads the saved type, so the group
        ' description must come back from the database.
        CallByName(lfrm, "Localizar", CallType.Method, ldbl_Tipo, "")
        Assert.Equal("Grupo Transformador", Fld(lfrm, "Txt_Ds_Tipo_Unidade_Grupo").Text)

        Dim lfrm_Trafo As Form = Open("Btn_Cadastro_Tipo_Unidade_Transformador")
        ' The transformer unit type window must accept the type that has a group, and show its
        ' description.
        Leave(Fld(lfrm_Trafo, "Txt_Id_Tipo_Unidade"), ldbl_Tipo.ToString)
        Assert.Equal("Tipo com grupo", Fld(lfrm_Trafo, "Txt_Ds_Tipo_Unidade").Text)
    End Sub

    <Fact>
    Public Sub Transformation_Ratio_Keeps_Its_Values_As_Numbers()
        Dim lfrm As Form = Open("Btn_Cadastro_Relacao_Transformacao")
        Dim lts As ToolStrip = Fld(lfrm, "Tsp_Barra_Opcoes")
        lts.Items("Tsp_Barra_Opcoes_Tsb_Novo").PerformClick()
        ' Under the pt-BR culture, "13800,5" is read as 13800.5.
        Leave(Fld(lfrm, "Txt_Valor_A"), "13800,5")
        Leave(Fld(lfrm, "Txt_Valor_B"), "220")
        lts.Items("Tsp_Barra_Opcoes_Tsb_Salvar").PerformClick()
        Dim ldbl_Id As Double = Val(Fld(lfrm, "Txt_Id").Text)
        Dim lobj_Valor As Object = Db("SELECT valor_a FROM relacao_transformacao WHERE id = ?", ldbl_Id)
        ' The column must come back as Decimal, not as text.
        Assert.IsType(Of Decimal)(lobj_Valor)
        Assert.Equal(13800.5D, CDec(lobj_Valor))
        ' The description joins the two values with an X, keeping the comma decimal: 13800,5X220.
        Assert.Equal("13800,5X220", Db("SELECT descricao FROM relacao_transformacao WHERE id = ?", ldbl_Id))
    End Sub

End Class
