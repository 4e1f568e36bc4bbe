'// Small "please wait" window shown (modeless) during long loads.
Imports System.Windows.Forms

Public Class Frm_Aguarde
    Inherits Form

    Private ReadOnly ilbl_Message As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}

    Public Sub New(pMessage As String)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.CenterScreen
        ControlBox = False
        ShowInTaskbar = False
        Size = New Size(420, 110)
        Text = Clas_Main.Default_MessageBox_System
        Controls.Add(ilbl_Message)
        Upd_Message(pMessage, False)
    End Sub

    '// Shows the new message at once; pFrame puts it between "..." marks.
    Public Sub Upd_Message(pMessage As String, pFrame As Boolean)
        ilbl_Message.Text = IIf(pFrame, "... " & pMessage & " ...", pMessage)
        ilbl_Message.Refresh()
        Application.DoEvents()
    End Sub

End Class
