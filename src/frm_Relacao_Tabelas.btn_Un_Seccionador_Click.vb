' Wires the seccionador button's click to the Indra seccionador unit import, which is called with
' no arguments.
Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Ignores sender and e, so every click runs the same import.
    ''' </summary>
    Private Sub btn_Un_Seccionador_Click(sender As Object, e As EventArgs) Handles btn_Un_Seccionador.Click

        '---------------------------------------------------------------------------------------
        '   IMPORTAR UNIDADE SECCIONADOR INDRA
        '---------------------------------------------------------------------------------------
        Importar_Un_Seccionador_Indra()

    End Sub


End Class
