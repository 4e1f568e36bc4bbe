' Wires the transformer equipment button to the Importar_Eq_Transformador_Indra routine, so a
' click starts that import.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Runtime.InteropServices.Marshal
Imports Falcon_Cad.frm_Dialogo
Imports Falcon_Dic
Imports Falcon_Rel
Imports ADODB
Imports Falcon_Sys
Imports Falcon_Sup
Imports Falcon_Sis_Principal

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form


#Region "Transformador"

    Private Sub btn_Eq_Transformador_Click(sender As Object, e As EventArgs) Handles btn_Eq_Transformador.Click
        ' The sender and event arguments are ignored, and the click handler returns only when this
        ' call returns.
        Importar_Eq_Transformador_Indra()
    End Sub

#End Region

End Class
