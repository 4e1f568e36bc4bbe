<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Converte_Tabelas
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.stsBarraSituacao = New System.Windows.Forms.StatusStrip()
        Me.pgb = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsslblPerc = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslblInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pgb_Update = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsslblPerc_Update = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslblInfo_Update = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tt_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_Exclui = New System.Windows.Forms.Button()
        Me.btn_Inclui = New System.Windows.Forms.Button()
        Me.gbx_Tabela_Cv = New System.Windows.Forms.GroupBox()
        Me.dwg_Tabela_Cv = New System.Windows.Forms.DataGridView()
        Me.gbx_Tabela_Falcon = New System.Windows.Forms.GroupBox()
        Me.dwg_Tabela_Falcon = New System.Windows.Forms.DataGridView()
        Me.gbx_Tabela_U = New System.Windows.Forms.GroupBox()
        Me.btn_Carrega = New System.Windows.Forms.Button()
        Me.dwg_Tabela_U = New System.Windows.Forms.DataGridView()
        Me.stsBarraSituacao.SuspendLayout()
        Me.gbx_Tabela_Cv.SuspendLayout()
        CType(Me.dwg_Tabela_Cv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Tabela_Falcon.SuspendLayout()
        CType(Me.dwg_Tabela_Falcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Tabela_U.SuspendLayout()
        CType(Me.dwg_Tabela_U, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'tt_TextoAjuda
        '
        Me.tt_TextoAjuda.AutoPopDelay = 5000
        Me.tt_TextoAjuda.InitialDelay = 1000
        Me.tt_TextoAjuda.ReshowDelay = 500
        Me.tt_TextoAjuda.ShowAlways = True
        '
        'btn_Exclui
        '
        Me.btn_Exclui.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Exclui.Image = My.Resources.Resources.seta_anterior32x32
        Me.btn_Exclui.Location = New System.Drawing.Point(613, 209)
        Me.btn_Exclui.Name = "btn_Exclui"
        Me.btn_Exclui.Size = New System.Drawing.Size(33, 40)
        Me.btn_Exclui.TabIndex = 10
        Me.btn_Exclui.UseVisualStyleBackColor = True
        '
        'btn_Inclui
        '
        Me.btn_Inclui.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Inclui.Image = My.Resources.Resources.seta_proximo32x32
        Me.btn_Inclui.Location = New System.Drawing.Point(613, 163)
        Me.btn_Inclui.Name = "btn_Inclui"
        Me.btn_Inclui.Size = New System.Drawing.Size(33, 40)
        Me.btn_Inclui.TabIndex = 9
        Me.btn_Inclui.UseVisualStyleBackColor = True
        '
        'gbx_Tabela_Cv
        '
        Me.gbx_Tabela_Cv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbx_Tabela_Cv.Controls.Add(Me.dwg_Tabela_Cv)
        Me.gbx_Tabela_Cv.Location = New System.Drawing.Point(652, 12)
        Me.gbx_Tabela_Cv.Name = "gbx_Tabela_Cv"
        Me.gbx_Tabela_Cv.Size = New System.Drawing.Size(270, 521)
        Me.gbx_Tabela_Cv.TabIndex = 11
        Me.gbx_Tabela_Cv.TabStop = False
        Me.gbx_Tabela_Cv.Text = "1 - De >> Para "
        '
        'dwg_Tabela_Cv
        '
        Me.dwg_Tabela_Cv.AllowUserToAddRows = False
        Me.dwg_Tabela_Cv.AllowUserToDeleteRows = False
        Me.dwg_Tabela_Cv.AllowUserToResizeRows = False
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.dwg_Tabela_Cv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle43
        Me.dwg_Tabela_Cv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dwg_Tabela_Cv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dwg_Tabela_Cv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.dwg_Tabela_Cv.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.dwg_Tabela_Cv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle44
        Me.dwg_Tabela_Cv.ColumnHeadersHeight = 26
        Me.dwg_Tabela_Cv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dwg_Tabela_Cv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dwg_Tabela_Cv.GridColor = System.Drawing.SystemColors.Window
        Me.dwg_Tabela_Cv.Location = New System.Drawing.Point(3, 19)
        Me.dwg_Tabela_Cv.Margin = New System.Windows.Forms.Padding(0)
        Me.dwg_Tabela_Cv.MultiSelect = False
        Me.dwg_Tabela_Cv.Name = "dwg_Tabela_Cv"
        Me.dwg_Tabela_Cv.ReadOnly = True
        Me.dwg_Tabela_Cv.RowHeadersVisible = False
        Me.dwg_Tabela_Cv.RowHeadersWidth = 25
        Me.dwg_Tabela_Cv.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dwg_Tabela_Cv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dwg_Tabela_Cv.Size = New System.Drawing.Size(264, 499)
        Me.dwg_Tabela_Cv.TabIndex = 0
        '
        'gbx_Tabela_Falcon
        '
        Me.gbx_Tabela_Falcon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbx_Tabela_Falcon.Controls.Add(Me.dwg_Tabela_Falcon)
        Me.gbx_Tabela_Falcon.Location = New System.Drawing.Point(321, 12)
        Me.gbx_Tabela_Falcon.Name = "gbx_Tabela_Falcon"
        Me.gbx_Tabela_Falcon.Size = New System.Drawing.Size(286, 521)
        Me.gbx_Tabela_Falcon.TabIndex = 8
        Me.gbx_Tabela_Falcon.TabStop = False
        Me.gbx_Tabela_Falcon.Text = "1 - Tabela (Falcon)"
        '
        'dwg_Tabela_Falcon
        '
        Me.dwg_Tabela_Falcon.AllowUserToAddRows = False
        Me.dwg_Tabela_Falcon.AllowUserToDeleteRows = False
        Me.dwg_Tabela_Falcon.AllowUserToResizeRows = False
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.dwg_Tabela_Falcon.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle45
        Me.dwg_Tabela_Falcon.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dwg_Tabela_Falcon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dwg_Tabela_Falcon.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.dwg_Tabela_Falcon.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle46.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.dwg_Tabela_Falcon.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle46
        Me.dwg_Tabela_Falcon.ColumnHeadersHeight = 26
        Me.dwg_Tabela_Falcon.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dwg_Tabela_Falcon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dwg_Tabela_Falcon.GridColor = System.Drawing.SystemColors.Window
        Me.dwg_Tabela_Falcon.Location = New System.Drawing.Point(3, 19)
        Me.dwg_Tabela_Falcon.Margin = New System.Windows.Forms.Padding(0)
        Me.dwg_Tabela_Falcon.MultiSelect = False
        Me.dwg_Tabela_Falcon.Name = "dwg_Tabela_Falcon"
        Me.dwg_Tabela_Falcon.ReadOnly = True
        Me.dwg_Tabela_Falcon.RowHeadersVisible = False
        Me.dwg_Tabela_Falcon.RowHeadersWidth = 25
        Me.dwg_Tabela_Falcon.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dwg_Tabela_Falcon.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dwg_Tabela_Falcon.Size = New System.Drawing.Size(280, 499)
        Me.dwg_Tabela_Falcon.TabIndex = 0
        '
        'gbx_Tabela_U
        '
        Me.gbx_Tabela_U.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gbx_Tabela_U.Controls.Add(Me.btn_Carrega)
        Me.gbx_Tabela_U.Controls.Add(Me.dwg_Tabela_U)
        Me.gbx_Tabela_U.Location = New System.Drawing.Point(12, 12)
        Me.gbx_Tabela_U.Name = "gbx_Tabela_U"
        Me.gbx_Tabela_U.Size = New System.Drawing.Size(303, 521)
        Me.gbx_Tabela_U.TabIndex = 7
        Me.gbx_Tabela_U.TabStop = False
        Me.gbx_Tabela_U.Text = "1 - Tabela (U)"
        '
        'btn_Carrega
        '
        Me.btn_Carrega.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Carrega.Image = My.Resources.Resources._22
        Me.btn_Carrega.Location = New System.Drawing.Point(277, 0)
        Me.btn_Carrega.Name = "btn_Carrega"
        Me.btn_Carrega.Size = New System.Drawing.Size(23, 22)
        Me.btn_Carrega.TabIndex = 0
        Me.btn_Carrega.UseVisualStyleBackColor = True
        '
        'dwg_Tabela_U
        '
        Me.dwg_Tabela_U.AllowUserToAddRows = False
        Me.dwg_Tabela_U.AllowUserToDeleteRows = False
        Me.dwg_Tabela_U.AllowUserToResizeRows = False
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.dwg_Tabela_U.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        Me.dwg_Tabela_U.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dwg_Tabela_U.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dwg_Tabela_U.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.dwg_Tabela_U.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.dwg_Tabela_U.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.dwg_Tabela_U.ColumnHeadersHeight = 26
        Me.dwg_Tabela_U.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dwg_Tabela_U.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dwg_Tabela_U.GridColor = System.Drawing.SystemColors.Window
        Me.dwg_Tabela_U.Location = New System.Drawing.Point(3, 19)
        Me.dwg_Tabela_U.Margin = New System.Windows.Forms.Padding(0)
        Me.dwg_Tabela_U.MultiSelect = False
        Me.dwg_Tabela_U.Name = "dwg_Tabela_U"
        Me.dwg_Tabela_U.ReadOnly = True
        Me.dwg_Tabela_U.RowHeadersVisible = False
        Me.dwg_Tabela_U.RowHeadersWidth = 25
        Me.dwg_Tabela_U.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dwg_Tabela_U.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dwg_Tabela_U.Size = New System.Drawing.Size(297, 499)
        Me.dwg_Tabela_U.TabIndex = 1
        '
        'frm_Converte_Tabelas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 561)
        Me.Controls.Add(Me.btn_Exclui)
        Me.Controls.Add(Me.btn_Inclui)
        Me.Controls.Add(Me.gbx_Tabela_Cv)
        Me.Controls.Add(Me.gbx_Tabela_Falcon)
        Me.Controls.Add(Me.gbx_Tabela_U)
        Me.Controls.Add(Me.stsBarraSituacao)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frm_Converte_Tabelas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Converte"
        Me.stsBarraSituacao.ResumeLayout(False)
        Me.stsBarraSituacao.PerformLayout()
        Me.gbx_Tabela_Cv.ResumeLayout(False)
        CType(Me.dwg_Tabela_Cv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Tabela_Falcon.ResumeLayout(False)
        CType(Me.dwg_Tabela_Falcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Tabela_U.ResumeLayout(False)
        CType(Me.dwg_Tabela_U, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents stsBarraSituacao As System.Windows.Forms.StatusStrip
    Friend WithEvents pgb As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsslblPerc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pgb_Update As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsslblPerc_Update As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblInfo_Update As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tt_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents btn_Exclui As System.Windows.Forms.Button
    Friend WithEvents btn_Inclui As System.Windows.Forms.Button
    Friend WithEvents gbx_Tabela_Cv As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Tabela_Cv As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Tabela_Falcon As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Tabela_Falcon As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Tabela_U As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Carrega As System.Windows.Forms.Button
    Private WithEvents dwg_Tabela_U As System.Windows.Forms.DataGridView
End Class
