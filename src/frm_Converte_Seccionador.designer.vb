<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Converte_Seccionador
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
        Me.tt_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.stsBarraSituacao = New System.Windows.Forms.StatusStrip()
        Me.pgb = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsslblPerc = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslblInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pgb_Update = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsslblPerc_Update = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslblInfo_Update = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btn_Converte_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.txt_Erro = New System.Windows.Forms.TextBox()
        Me.btn_Converte_Un_Seccionador = New System.Windows.Forms.Button()
        Me.btn_Vincula_Eq_Seccionador_Un_Seccionador = New System.Windows.Forms.Button()
        Me.stsBarraSituacao.SuspendLayout()
        Me.SuspendLayout()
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
        Me.stsBarraSituacao.TabIndex = 6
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
        Me.tsslblPerc.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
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
        Me.tsslblInfo.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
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
        Me.tsslblPerc_Update.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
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
        Me.tsslblInfo_Update.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.tsslblInfo_Update.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tsslblInfo_Update.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsslblInfo_Update.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.tsslblInfo_Update.Name = "tsslblInfo_Update"
        Me.tsslblInfo_Update.Size = New System.Drawing.Size(300, 20)
        Me.tsslblInfo_Update.Text = "Processando"
        Me.tsslblInfo_Update.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Converte_Eq_Seccionador
        '
        Me.btn_Converte_Eq_Seccionador.Location = New System.Drawing.Point(12, 12)
        Me.btn_Converte_Eq_Seccionador.Name = "btn_Converte_Eq_Seccionador"
        Me.btn_Converte_Eq_Seccionador.Size = New System.Drawing.Size(129, 23)
        Me.btn_Converte_Eq_Seccionador.TabIndex = 7
        Me.btn_Converte_Eq_Seccionador.Text = "1 - Equipamento"
        Me.btn_Converte_Eq_Seccionador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Converte_Eq_Seccionador.UseVisualStyleBackColor = True
        '
        'txt_Erro
        '
        Me.txt_Erro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Erro.Location = New System.Drawing.Point(147, 12)
        Me.txt_Erro.Multiline = True
        Me.txt_Erro.Name = "txt_Erro"
        Me.txt_Erro.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Erro.Size = New System.Drawing.Size(775, 521)
        Me.txt_Erro.TabIndex = 8
        '
        'btn_Converte_Un_Seccionador
        '
        Me.btn_Converte_Un_Seccionador.Location = New System.Drawing.Point(12, 41)
        Me.btn_Converte_Un_Seccionador.Name = "btn_Converte_Un_Seccionador"
        Me.btn_Converte_Un_Seccionador.Size = New System.Drawing.Size(129, 23)
        Me.btn_Converte_Un_Seccionador.TabIndex = 9
        Me.btn_Converte_Un_Seccionador.Text = "2 - Instalação"
        Me.btn_Converte_Un_Seccionador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Converte_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'btn_Vincula_Eq_Seccionador_Un_Seccionador
        '
        Me.btn_Vincula_Eq_Seccionador_Un_Seccionador.Location = New System.Drawing.Point(12, 70)
        Me.btn_Vincula_Eq_Seccionador_Un_Seccionador.Name = "btn_Vincula_Eq_Seccionador_Un_Seccionador"
        Me.btn_Vincula_Eq_Seccionador_Un_Seccionador.Size = New System.Drawing.Size(129, 23)
        Me.btn_Vincula_Eq_Seccionador_Un_Seccionador.TabIndex = 10
        Me.btn_Vincula_Eq_Seccionador_Un_Seccionador.Text = "3 - Instala Eq na Un"
        Me.btn_Vincula_Eq_Seccionador_Un_Seccionador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Vincula_Eq_Seccionador_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'frm_Converte_Seccionador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 561)
        Me.Controls.Add(Me.btn_Vincula_Eq_Seccionador_Un_Seccionador)
        Me.Controls.Add(Me.btn_Converte_Un_Seccionador)
        Me.Controls.Add(Me.txt_Erro)
        Me.Controls.Add(Me.btn_Converte_Eq_Seccionador)
        Me.Controls.Add(Me.stsBarraSituacao)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frm_Converte_Seccionador"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Converte - Seccionador"
        Me.stsBarraSituacao.ResumeLayout(False)
        Me.stsBarraSituacao.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tt_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents stsBarraSituacao As System.Windows.Forms.StatusStrip
    Friend WithEvents pgb As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsslblPerc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pgb_Update As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsslblPerc_Update As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblInfo_Update As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btn_Converte_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents txt_Erro As System.Windows.Forms.TextBox
    Friend WithEvents btn_Converte_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents btn_Vincula_Eq_Seccionador_Un_Seccionador As System.Windows.Forms.Button
End Class
