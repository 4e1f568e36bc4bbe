Imports Falcon_Sup.Clas_Main

Namespace My

    '// The program's start: connects to MariaDB with the program's settings (creating the schema on the
    '// first start), then opens the main window.
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim lstr_Erro As String = Connect_Database()
            If lstr_Erro.Length > 0 Then
                MessageBox.Show("Não foi possível conectar ao banco de dados MariaDB em " & My.Settings.Db_Host & ":" & My.Settings.Db_Port & "." & vbCrLf & lstr_Erro, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                e.Cancel = True
            End If
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = New Frm_Gerenciador
        End Sub

    End Class

End Namespace
