' Form whose Close toolbar button closes it, with a bare Escape keypress sent through that same
' button so both routes share one closing path.
Partial Public Class Frm_Controle_Projetos

    Private Sub Frm_Controle_Projetos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub

    '//ESC fecha a janela pelo botão Fechar (KeyPreview)
    Private Sub Frm_Controle_Projetos_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape AndAlso Not (e.Control OrElse e.Alt OrElse e.Shift) Then
            ' Suppressing the keypress keeps Escape from also reaching the control that has focus.
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
        End If
    End Sub
End Class
