' Maps keyboard shortcuts onto the toolbar. Ctrl+S and Ctrl+F press the save and close buttons,
' Escape also presses close, and Enter moves focus forward like Tab; the close button's handler
' closes the form.
Partial Public Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

    Private Sub Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control Then

            Select Case e.KeyCode
                Case Keys.S
                    e.SuppressKeyPress = True

                    ' PerformClick runs the button's own Click handler, so shortcuts and mouse
                    ' clicks behave the same.
                    Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.F
                    e.SuppressKeyPress = True

                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

            End Select

            ' Keeps any Ctrl combination, including unmapped ones, out of the Escape/Enter
            ' handling below.
            Exit Sub

        End If

        Select Case e.KeyCode
            Case Keys.Escape
                e.SuppressKeyPress = True

                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

            Case Keys.Enter
                e.SuppressKeyPress = True

                ' Moves forward through tab stops, including nested controls, without wrapping, so
                ' focus stays put on the last control.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

        End Select

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

End Class
