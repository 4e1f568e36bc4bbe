Imports Falcon_Sup
Imports Falcon_Sup.Mod_Head
Imports Falcon_Rel.mod_Impressao

'// Eventos da janela juntados como nas janelas de cadastro irmãs: impressão da listagem e auditoria.
Partial Public Class Frm_Cadastro_Pat

#Region "Impressão e Auditoria"
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Imprimir_Listagem_Cadastros(Me, Clas_Main.Integracao.BD_Falcon, istr_Table_Name)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub
#End Region

End Class
