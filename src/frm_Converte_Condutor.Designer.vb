<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Converte_Condutor
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btn_Importa_Rede_Primaria = New System.Windows.Forms.Button()
        Me.btn_Importa_Condutor = New System.Windows.Forms.Button()
        Me.btn_Importa_Rede_Secundaria = New System.Windows.Forms.Button()
        Me.txt_Erro = New System.Windows.Forms.TextBox()
        Me.tt_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.stsBarraSituacao = New System.Windows.Forms.StatusStrip()
        Me.pgb = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsslblPerc = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslblInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pgb_Update = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsslblPerc_Update = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslblInfo_Update = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stsBarraSituacao.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Importa_Rede_Primaria
        '
        Me.btn_Importa_Rede_Primaria.Location = New System.Drawing.Point(12, 42)
        Me.btn_Importa_Rede_Primaria.Name = "btn_Importa_Rede_Primaria"
        Me.btn_Importa_Rede_Primaria.Size = New System.Drawing.Size(132, 23)
        Me.btn_Importa_Rede_Primaria.TabIndex = 6
        Me.btn_Importa_Rede_Primaria.Text = "2 - Rede Primária"
        Me.btn_Importa_Rede_Primaria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Importa_Rede_Primaria.UseVisualStyleBackColor = True
        '
        'btn_Importa_Condutor
        '
        Me.btn_Importa_Condutor.Location = New System.Drawing.Point(12, 13)
        Me.btn_Importa_Condutor.Name = "btn_Importa_Condutor"
        Me.btn_Importa_Condutor.Size = New System.Drawing.Size(132, 23)
        Me.btn_Importa_Condutor.TabIndex = 5
        Me.btn_Importa_Condutor.Text = "1 - Tipos de Condutor"
        Me.btn_Importa_Condutor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Importa_Condutor.UseVisualStyleBackColor = True
        '
        'btn_Importa_Rede_Secundaria
        '
        Me.btn_Importa_Rede_Secundaria.Location = New System.Drawing.Point(12, 71)
        Me.btn_Importa_Rede_Secundaria.Name = "btn_Importa_Rede_Secundaria"
        Me.btn_Importa_Rede_Secundaria.Size = New System.Drawing.Size(132, 23)
        Me.btn_Importa_Rede_Secundaria.TabIndex = 7
        Me.btn_Importa_Rede_Secundaria.Text = "3 - Rede Secundária"
        Me.btn_Importa_Rede_Secundaria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Importa_Rede_Secundaria.UseVisualStyleBackColor = True
        '
        'txt_Erro
        '
        Me.txt_Erro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Erro.Location = New System.Drawing.Point(150, 13)
        Me.txt_Erro.Multiline = True
        Me.txt_Erro.Name = "txt_Erro"
        Me.txt_Erro.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Erro.Size = New System.Drawing.Size(772, 521)
        Me.txt_Erro.TabIndex = 8
        '
        'tt_TextoAjuda
        '
        Me.tt_TextoAjuda.AutoPopDelay = 5000
        Me.tt_TextoAjuda.InitialDelay = 1000
        Me.tt_TextoAjuda.ReshowDelay = 500
        Me.tt_TextoAjuda.ShowAlways = True
        '
        'stsBarraSituacao
        '
        Me.stsBarraSituacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.pgb, Me.tsslblPerc, Me.tsslblInfo, Me.pgb_Update, Me.tsslblPerc_Update, Me.tsslblInfo_Update})
        Me.stsBarraSituacao.Location = New System.Drawing.Point(0, 536)
        Me.stsBarraSituacao.Name = "stsBarraSituacao"
        Me.stsBarraSituacao.Size = New System.Drawing.Size(934, 25)
        Me.stsBarraSituacao.SizingGrip = False
        Me.stsBarraSituacao.TabIndex = 9
        Me.stsBarraSituacao.Text = "StatusStrip1"
        '
        'pgb
        '
        Me.pgb.Name = "pgb"
        Me.pgb.Size = New System.Drawing.Size(100, 19)
        '
        'tsslblPerc
        '
        Me.tsslblPerc.AutoSize = False
        Me.tsslblPerc.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsslblPerc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsslblPerc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsslblPerc.Margin = New System.Windows.Forms.Padding(2, 3, 0, 2)
        Me.tsslblPerc.Name = "tsslblPerc"
        Me.tsslblPerc.Size = New System.Drawing.Size(50, 20)
        Me.tsslblPerc.Text = "100%"
        '
        'tsslblInfo
        '
        Me.tsslblInfo.AutoSize = False
        Me.tsslblInfo.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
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
        Me.tsslblPerc_Update.AutoSize = False
        Me.tsslblPerc_Update.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsslblPerc_Update.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsslblPerc_Update.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsslblPerc_Update.Margin = New System.Windows.Forms.Padding(2, 3, 0, 2)
        Me.tsslblPerc_Update.Name = "tsslblPerc_Update"
        Me.tsslblPerc_Update.Size = New System.Drawing.Size(50, 20)
        Me.tsslblPerc_Update.Text = "100%"
        '
        'tsslblInfo_Update
        '
        Me.tsslblInfo_Update.AutoSize = False
        Me.tsslblInfo_Update.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsslblInfo_Update.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tsslblInfo_Update.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsslblInfo_Update.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.tsslblInfo_Update.Name = "tsslblInfo_Update"
        Me.tsslblInfo_Update.Size = New System.Drawing.Size(300, 20)
        Me.tsslblInfo_Update.Text = "Processando"
        Me.tsslblInfo_Update.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_Converte_Condutor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 561)
        Me.Controls.Add(Me.stsBarraSituacao)
        Me.Controls.Add(Me.txt_Erro)
        Me.Controls.Add(Me.btn_Importa_Rede_Secundaria)
        Me.Controls.Add(Me.btn_Importa_Rede_Primaria)
        Me.Controls.Add(Me.btn_Importa_Condutor)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frm_Converte_Condutor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Converte Condutor"
        Me.stsBarraSituacao.ResumeLayout(False)
        Me.stsBarraSituacao.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Importa_Rede_Primaria As System.Windows.Forms.Button
    Friend WithEvents btn_Importa_Condutor As System.Windows.Forms.Button
    Friend WithEvents btn_Importa_Rede_Secundaria As System.Windows.Forms.Button
    Friend WithEvents txt_Erro As System.Windows.Forms.TextBox
    Friend WithEvents tt_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents stsBarraSituacao As System.Windows.Forms.StatusStrip
    Friend WithEvents pgb As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsslblPerc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pgb_Update As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsslblPerc_Update As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblInfo_Update As System.Windows.Forms.ToolStripStatusLabel
End Class
