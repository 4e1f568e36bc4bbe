<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Converte_Ponto_Notavel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Me.stsBarraSituacao = New System.Windows.Forms.StatusStrip()
    Me.pgb = New System.Windows.Forms.ToolStripProgressBar()
    Me.tsslblPerc = New System.Windows.Forms.ToolStripStatusLabel()
    Me.tsslblInfo = New System.Windows.Forms.ToolStripStatusLabel()
    Me.pgb_Update = New System.Windows.Forms.ToolStripProgressBar()
    Me.tsslblPerc_Update = New System.Windows.Forms.ToolStripStatusLabel()
    Me.tsslblInfo_Update = New System.Windows.Forms.ToolStripStatusLabel()
    Me.tt_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
    Me.txt_Erro = New System.Windows.Forms.TextBox()
    Me.stsBarraSituacao.SuspendLayout
    Me.SuspendLayout
    '
    'stsBarraSituacao
    '
    Me.stsBarraSituacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.pgb, Me.tsslblPerc, Me.tsslblInfo, Me.pgb_Update, Me.tsslblPerc_Update, Me.tsslblInfo_Update})
    Me.stsBarraSituacao.Location = New System.Drawing.Point(0, 536)
    Me.stsBarraSituacao.Name = "stsBarraSituacao"
    Me.stsBarraSituacao.Size = New System.Drawing.Size(934, 25)
    Me.stsBarraSituacao.SizingGrip = false
    Me.stsBarraSituacao.TabIndex = 3
    Me.stsBarraSituacao.Text = "StatusStrip1"
    '
    'pgb
    '
    Me.pgb.Name = "pgb"
    Me.pgb.Size = New System.Drawing.Size(100, 19)
    '
    'tsslblPerc
    '
    Me.tsslblPerc.AutoSize = false
    Me.tsslblPerc.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
    Me.tsslblPerc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.tsslblPerc.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.tsslblPerc.Margin = New System.Windows.Forms.Padding(2, 3, 0, 2)
    Me.tsslblPerc.Name = "tsslblPerc"
    Me.tsslblPerc.Size = New System.Drawing.Size(50, 20)
    Me.tsslblPerc.Text = "100%"
    '
    'tsslblInfo
    '
    Me.tsslblInfo.AutoSize = false
    Me.tsslblInfo.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
    Me.tsslblInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.tsslblInfo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.tsslblInfo.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
    Me.tsslblInfo.Name = "tsslblInfo"
    Me.tsslblInfo.Size = New System.Drawing.Size(300, 20)
    Me.tsslblInfo.Text = "Processando"
    Me.tsslblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'pgb_Update
    '
    Me.pgb_Update.Name = "pgb_Update"
    Me.pgb_Update.Size = New System.Drawing.Size(100, 19)
    '
    'tsslblPerc_Update
    '
    Me.tsslblPerc_Update.AutoSize = false
    Me.tsslblPerc_Update.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
    Me.tsslblPerc_Update.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.tsslblPerc_Update.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.tsslblPerc_Update.Margin = New System.Windows.Forms.Padding(2, 3, 0, 2)
    Me.tsslblPerc_Update.Name = "tsslblPerc_Update"
    Me.tsslblPerc_Update.Size = New System.Drawing.Size(50, 20)
    Me.tsslblPerc_Update.Text = "100%"
    '
    'tsslblInfo_Update
    '
    Me.tsslblInfo_Update.AutoSize = false
    Me.tsslblInfo_Update.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
    Me.tsslblInfo_Update.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.tsslblInfo_Update.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.tsslblInfo_Update.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
    Me.tsslblInfo_Update.Name = "tsslblInfo_Update"
    Me.tsslblInfo_Update.Size = New System.Drawing.Size(300, 20)
    Me.tsslblInfo_Update.Text = "Processando"
    Me.tsslblInfo_Update.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tt_TextoAjuda
    '
    Me.tt_TextoAjuda.AutoPopDelay = 5000
    Me.tt_TextoAjuda.InitialDelay = 1000
    Me.tt_TextoAjuda.ReshowDelay = 500
    Me.tt_TextoAjuda.ShowAlways = true
    '
    'txt_Erro
    '
    Me.txt_Erro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    Me.txt_Erro.Location = New System.Drawing.Point(147, 12)
    Me.txt_Erro.Multiline = true
    Me.txt_Erro.Name = "txt_Erro"
    Me.txt_Erro.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.txt_Erro.Size = New System.Drawing.Size(775, 521)
    Me.txt_Erro.TabIndex = 2
    '
    'frm_Converte_Ponto_Notavel
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 15!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(934, 561)
    Me.Controls.Add(Me.txt_Erro)
    Me.Controls.Add(Me.stsBarraSituacao)
    Me.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.KeyPreview = true
    Me.Name = "frm_Converte_Ponto_Notavel"
    Me.ShowInTaskbar = false
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Converte Ponto_Notável"
    Me.stsBarraSituacao.ResumeLayout(false)
    Me.stsBarraSituacao.PerformLayout
    Me.ResumeLayout(false)
    Me.PerformLayout

End Sub

    Friend WithEvents stsBarraSituacao As System.Windows.Forms.StatusStrip
    Friend WithEvents pgb As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsslblPerc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pgb_Update As ToolStripProgressBar
    Friend WithEvents tsslblPerc_Update As ToolStripStatusLabel
    Friend WithEvents tsslblInfo_Update As ToolStripStatusLabel
    Friend WithEvents tt_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents txt_Erro As TextBox
End Class
