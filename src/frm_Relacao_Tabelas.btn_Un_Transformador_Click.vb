' Clicking btn_Un_Transformador runs Importar_Un_Transformador_Indra, and the click handler adds
' no checks, arguments or state of its own.
Imports System.Data.OleDb
Imports Falcon_Rel
Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

    Private Sub btn_Un_Transformador_Click(sender As Object, e As EventArgs) Handles btn_Un_Transformador.Click

        Importar_Un_Transformador_Indra()

    End Sub

End Class
