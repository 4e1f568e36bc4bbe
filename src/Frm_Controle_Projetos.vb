''' <summary>
''' Layout lives in the designer part; Save and Delete start disabled.
''' </summary>
Partial Public Class Frm_Controle_Projetos

    Private Sub Frm_Controle_Projetos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
