Imports Falcon_Cad

'// The program's start: the main window, connected to MariaDB, opens a registration window from its menu
'// through Mod_Forms, lists it under Janelas and drops it when it closes.
Public Class StartTests

    ''' <summary>
    ''' Relies on the main menu's first item holding the registration buttons, found by control
    ''' name, and its last item being the window list.
    ''' </summary>
    <Fact>
    Public Sub Menu_Item_Opens_Its_Registration_Window_Through_Mod_Forms()
        Test_Connection.Connect()
        Using lfrm_Main As New Frm_Gerenciador
            lfrm_Main.Show()
            ' Janelas gets one drop-down entry per open child window, so its count is read while
            ' the child is open and again after it closes.
            Dim ltsmi_Janelas = CType(lfrm_Main.MainMenuStrip.Items(lfrm_Main.MainMenuStrip.Items.Count - 1), ToolStripMenuItem)
            CType(lfrm_Main.MainMenuStrip.Items(0), ToolStripMenuItem).DropDownItems("Btn_Cadastro_Tipo_Tensao").PerformClick()
            ' The click must leave exactly one instance owned by the main window; Single fails on
            ' none or on two.
            Dim lfrm_Open = lfrm_Main.OwnedForms.OfType(Of Frm_Cadastro_Tipo_Tensao)().Single
            Assert.Equal(1, ltsmi_Janelas.DropDownItems.Count)
            lfrm_Open.Close()
            Assert.Equal(0, ltsmi_Janelas.DropDownItems.Count)
        End Using
    End Sub

    '// A window opened from the notable point's toolbar asks the main window for the point (InputBox X, Y).
    <Fact>
    Public Sub Protection_Window_Coordinate_Button_Asks_The_Main_Window()
        Test_Connection.Connect()
        ' T9 is taken to be the row with the highest id, which holds while no other insert runs
        ' between the two statements.
        Falcon_Sup.Clas_MySQL.Execute_Parameters("INSERT INTO ponto_notavel (sigla, ativo) VALUES ('T9', 1)")
        Dim lrs As New ADODB.Recordset
        Falcon_Sup.Clas_MySQL.Query_Consult_Parameters("SELECT MAX(id) AS id FROM ponto_notavel", lrs)
        Dim ltmr As New Timer With {.Interval = 100}
        ' InputBox blocks inside a modal loop, so this Windows Forms timer, ticking within that
        ' loop, writes 5 into the first text box of every modal form and ends it with OK.
        AddHandler ltmr.Tick, Sub()
                                  For Each lfrm As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList
                                      lfrm.Controls.OfType(Of TextBox).First.Text = "5" : lfrm.DialogResult = DialogResult.OK
                                  Next
                              End Sub
        ltmr.Start()
        Using lfrm_Main As New Frm_Gerenciador
            lfrm_Main.Show()
            CType(lfrm_Main.MainMenuStrip.Items(0), ToolStripMenuItem).DropDownItems("Btn_Cadastro_Ponto_Notavel").PerformClick()
            Dim lfrm_Point = lfrm_Main.OwnedForms.OfType(Of Frm_Cadastro_Ponto_Notavel)().Single
            lfrm_Point.Localizar(CDbl(lrs.Fields("id").Value))
            CType(lfrm_Point.Controls.Find("Tsp_Barra_Opcoes", True)(0), ToolStrip).Items("Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes").PerformClick()
            Dim lfrm_Prot = lfrm_Point.OwnedForms.OfType(Of Frm_Cadastro_Ponto_Notavel_Protecoes)().Single
            ' Button.OnClick is protected, so it is invoked by reflection to raise Click directly.
            GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lfrm_Prot.Controls.Find("Btn_No_Texto", True)(0), {EventArgs.Empty})
            ' Both prompts were answered with 5, so the X field must read 5.
            Assert.Equal(5.0, CDbl(lfrm_Prot.Controls.Find("Txt_T_Nox", True)(0).Text))
        End Using
        ' Stopped so the timer no longer answers modal forms opened by later tests.
        ltmr.Stop()
    End Sub

End Class
