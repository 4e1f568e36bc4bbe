Imports Falcon_Cad

'// The program's start: the main window, connected to MariaDB, opens a registration window from its menu
'// through Mod_Forms, lists it under Janelas and drops it when it closes.
Public Class StartTests

    <Fact>
    Public Sub Menu_Item_Opens_Its_Registration_Window_Through_Mod_Forms()
        Test_Connection.Connect()
        Using lfrm_Main As New Frm_Gerenciador
            lfrm_Main.Show()
            Dim ltsmi_Janelas = CType(lfrm_Main.MainMenuStrip.Items(lfrm_Main.MainMenuStrip.Items.Count - 1), ToolStripMenuItem)
            CType(lfrm_Main.MainMenuStrip.Items(0), ToolStripMenuItem).DropDownItems("Btn_Cadastro_Tipo_Tensao").PerformClick()
            Dim lfrm_Open = lfrm_Main.OwnedForms.OfType(Of Frm_Cadastro_Tipo_Tensao)().Single
            Assert.Equal(1, ltsmi_Janelas.DropDownItems.Count)
            lfrm_Open.Close()
            Assert.Equal(0, ltsmi_Janelas.DropDownItems.Count)
        End Using
    End Sub

End Class
