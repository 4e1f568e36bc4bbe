<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Converte_Logradouros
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gbx_Tipo_Rua_U = New System.Windows.Forms.GroupBox()
        Me.btn_Carrega_Tipo_Rua_U = New System.Windows.Forms.Button()
        Me.dwg_Tipo_Rua_U = New System.Windows.Forms.DataGridView()
        Me.stsBarraSituacao = New System.Windows.Forms.StatusStrip()
        Me.pgb = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsslblPerc = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslblInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pgb_Update = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsslblPerc_Update = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslblInfo_Update = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tt_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbx_Tplogra = New System.Windows.Forms.GroupBox()
        Me.dwg_Tplogra = New System.Windows.Forms.DataGridView()
        Me.gbx_Cv_TpLogra_U = New System.Windows.Forms.GroupBox()
        Me.dwg_Cv_TpLogra_U = New System.Windows.Forms.DataGridView()
        Me.btn_Exclui_Cv_TpLogra_U = New System.Windows.Forms.Button()
        Me.btn_Inclui_Cv_TpLogra_U = New System.Windows.Forms.Button()
        Me.gbx_Tipo_Rua_U.SuspendLayout()
        CType(Me.dwg_Tipo_Rua_U, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stsBarraSituacao.SuspendLayout()
        Me.gbx_Tplogra.SuspendLayout()
        CType(Me.dwg_Tplogra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Cv_TpLogra_U.SuspendLayout()
        CType(Me.dwg_Cv_TpLogra_U, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbx_Tipo_Rua_U
        '
        Me.gbx_Tipo_Rua_U.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gbx_Tipo_Rua_U.Controls.Add(Me.btn_Carrega_Tipo_Rua_U)
        Me.gbx_Tipo_Rua_U.Controls.Add(Me.dwg_Tipo_Rua_U)
        Me.gbx_Tipo_Rua_U.Location = New System.Drawing.Point(12, 12)
        Me.gbx_Tipo_Rua_U.Name = "gbx_Tipo_Rua_U"
        Me.gbx_Tipo_Rua_U.Size = New System.Drawing.Size(315, 521)
        Me.gbx_Tipo_Rua_U.TabIndex = 3
        Me.gbx_Tipo_Rua_U.TabStop = False
        Me.gbx_Tipo_Rua_U.Text = "1 - Tipo Rua (U)"
        '
        'btn_Carrega_Tipo_Rua_U
        '
        Me.btn_Carrega_Tipo_Rua_U.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Carrega_Tipo_Rua_U.Image = My.Resources.Resources._22
        Me.btn_Carrega_Tipo_Rua_U.Location = New System.Drawing.Point(289, 0)
        Me.btn_Carrega_Tipo_Rua_U.Name = "btn_Carrega_Tipo_Rua_U"
        Me.btn_Carrega_Tipo_Rua_U.Size = New System.Drawing.Size(23, 22)
        Me.btn_Carrega_Tipo_Rua_U.TabIndex = 0
        Me.btn_Carrega_Tipo_Rua_U.UseVisualStyleBackColor = True
        '
        'dwg_Tipo_Rua_U
        '
        Me.dwg_Tipo_Rua_U.AllowUserToAddRows = False
        Me.dwg_Tipo_Rua_U.AllowUserToDeleteRows = False
        Me.dwg_Tipo_Rua_U.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.dwg_Tipo_Rua_U.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dwg_Tipo_Rua_U.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dwg_Tipo_Rua_U.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dwg_Tipo_Rua_U.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.dwg_Tipo_Rua_U.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.dwg_Tipo_Rua_U.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dwg_Tipo_Rua_U.ColumnHeadersHeight = 26
        Me.dwg_Tipo_Rua_U.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dwg_Tipo_Rua_U.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dwg_Tipo_Rua_U.GridColor = System.Drawing.SystemColors.Window
        Me.dwg_Tipo_Rua_U.Location = New System.Drawing.Point(3, 19)
        Me.dwg_Tipo_Rua_U.Margin = New System.Windows.Forms.Padding(0)
        Me.dwg_Tipo_Rua_U.MultiSelect = False
        Me.dwg_Tipo_Rua_U.Name = "dwg_Tipo_Rua_U"
        Me.dwg_Tipo_Rua_U.ReadOnly = True
        Me.dwg_Tipo_Rua_U.RowHeadersVisible = False
        Me.dwg_Tipo_Rua_U.RowHeadersWidth = 25
        Me.dwg_Tipo_Rua_U.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dwg_Tipo_Rua_U.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dwg_Tipo_Rua_U.Size = New System.Drawing.Size(309, 499)
        Me.dwg_Tipo_Rua_U.TabIndex = 1
        '
        'stsBarraSituacao
        '
        Me.stsBarraSituacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.pgb, Me.tsslblPerc, Me.tsslblInfo, Me.pgb_Update, Me.tsslblPerc_Update, Me.tsslblInfo_Update})
        Me.stsBarraSituacao.Location = New System.Drawing.Point(0, 536)
        Me.stsBarraSituacao.Name = "stsBarraSituacao"
        Me.stsBarraSituacao.Size = New System.Drawing.Size(934, 25)
        Me.stsBarraSituacao.SizingGrip = False
        Me.stsBarraSituacao.TabIndex = 8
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
        'gbx_Tplogra
        '
        Me.gbx_Tplogra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gbx_Tplogra.Controls.Add(Me.dwg_Tplogra)
        Me.gbx_Tplogra.Location = New System.Drawing.Point(333, 12)
        Me.gbx_Tplogra.Name = "gbx_Tplogra"
        Me.gbx_Tplogra.Size = New System.Drawing.Size(286, 521)
        Me.gbx_Tplogra.TabIndex = 4
        Me.gbx_Tplogra.TabStop = False
        Me.gbx_Tplogra.Text = "1 - Tipo Rua (Falcon)"
        '
        'dwg_Tplogra
        '
        Me.dwg_Tplogra.AllowUserToAddRows = False
        Me.dwg_Tplogra.AllowUserToDeleteRows = False
        Me.dwg_Tplogra.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.dwg_Tplogra.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dwg_Tplogra.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dwg_Tplogra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dwg_Tplogra.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.dwg_Tplogra.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.dwg_Tplogra.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dwg_Tplogra.ColumnHeadersHeight = 26
        Me.dwg_Tplogra.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dwg_Tplogra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dwg_Tplogra.GridColor = System.Drawing.SystemColors.Window
        Me.dwg_Tplogra.Location = New System.Drawing.Point(3, 19)
        Me.dwg_Tplogra.Margin = New System.Windows.Forms.Padding(0)
        Me.dwg_Tplogra.MultiSelect = False
        Me.dwg_Tplogra.Name = "dwg_Tplogra"
        Me.dwg_Tplogra.ReadOnly = True
        Me.dwg_Tplogra.RowHeadersVisible = False
        Me.dwg_Tplogra.RowHeadersWidth = 25
        Me.dwg_Tplogra.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dwg_Tplogra.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dwg_Tplogra.Size = New System.Drawing.Size(280, 499)
        Me.dwg_Tplogra.TabIndex = 0
        '
        'gbx_Cv_TpLogra_U
        '
        Me.gbx_Cv_TpLogra_U.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbx_Cv_TpLogra_U.Controls.Add(Me.dwg_Cv_TpLogra_U)
        Me.gbx_Cv_TpLogra_U.Location = New System.Drawing.Point(664, 12)
        Me.gbx_Cv_TpLogra_U.Name = "gbx_Cv_TpLogra_U"
        Me.gbx_Cv_TpLogra_U.Size = New System.Drawing.Size(258, 521)
        Me.gbx_Cv_TpLogra_U.TabIndex = 7
        Me.gbx_Cv_TpLogra_U.TabStop = False
        Me.gbx_Cv_TpLogra_U.Text = "1 - De >> Para - Tipos de Ruas"
        '
        'dwg_Cv_TpLogra_U
        '
        Me.dwg_Cv_TpLogra_U.AllowUserToAddRows = False
        Me.dwg_Cv_TpLogra_U.AllowUserToDeleteRows = False
        Me.dwg_Cv_TpLogra_U.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.dwg_Cv_TpLogra_U.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dwg_Cv_TpLogra_U.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dwg_Cv_TpLogra_U.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dwg_Cv_TpLogra_U.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.dwg_Cv_TpLogra_U.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.dwg_Cv_TpLogra_U.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dwg_Cv_TpLogra_U.ColumnHeadersHeight = 26
        Me.dwg_Cv_TpLogra_U.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dwg_Cv_TpLogra_U.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dwg_Cv_TpLogra_U.GridColor = System.Drawing.SystemColors.Window
        Me.dwg_Cv_TpLogra_U.Location = New System.Drawing.Point(3, 19)
        Me.dwg_Cv_TpLogra_U.Margin = New System.Windows.Forms.Padding(0)
        Me.dwg_Cv_TpLogra_U.MultiSelect = False
        Me.dwg_Cv_TpLogra_U.Name = "dwg_Cv_TpLogra_U"
        Me.dwg_Cv_TpLogra_U.ReadOnly = True
        Me.dwg_Cv_TpLogra_U.RowHeadersVisible = False
        Me.dwg_Cv_TpLogra_U.RowHeadersWidth = 25
        Me.dwg_Cv_TpLogra_U.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dwg_Cv_TpLogra_U.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dwg_Cv_TpLogra_U.Size = New System.Drawing.Size(252, 499)
        Me.dwg_Cv_TpLogra_U.TabIndex = 0
        '
        'btn_Exclui_Cv_TpLogra_U
        '
        Me.btn_Exclui_Cv_TpLogra_U.Image = My.Resources.Resources.seta_anterior32x32
        Me.btn_Exclui_Cv_TpLogra_U.Location = New System.Drawing.Point(625, 209)
        Me.btn_Exclui_Cv_TpLogra_U.Name = "btn_Exclui_Cv_TpLogra_U"
        Me.btn_Exclui_Cv_TpLogra_U.Size = New System.Drawing.Size(33, 40)
        Me.btn_Exclui_Cv_TpLogra_U.TabIndex = 6
        Me.btn_Exclui_Cv_TpLogra_U.UseVisualStyleBackColor = True
        '
        'btn_Inclui_Cv_TpLogra_U
        '
        Me.btn_Inclui_Cv_TpLogra_U.Image = My.Resources.Resources.seta_proximo32x32
        Me.btn_Inclui_Cv_TpLogra_U.Location = New System.Drawing.Point(625, 163)
        Me.btn_Inclui_Cv_TpLogra_U.Name = "btn_Inclui_Cv_TpLogra_U"
        Me.btn_Inclui_Cv_TpLogra_U.Size = New System.Drawing.Size(33, 40)
        Me.btn_Inclui_Cv_TpLogra_U.TabIndex = 5
        Me.btn_Inclui_Cv_TpLogra_U.UseVisualStyleBackColor = True
        '
        'frm_Converte_Logradouros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 561)
        Me.Controls.Add(Me.btn_Exclui_Cv_TpLogra_U)
        Me.Controls.Add(Me.btn_Inclui_Cv_TpLogra_U)
        Me.Controls.Add(Me.gbx_Cv_TpLogra_U)
        Me.Controls.Add(Me.gbx_Tplogra)
        Me.Controls.Add(Me.stsBarraSituacao)
        Me.Controls.Add(Me.gbx_Tipo_Rua_U)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frm_Converte_Logradouros"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Converte Logradouros"
        Me.gbx_Tipo_Rua_U.ResumeLayout(False)
        CType(Me.dwg_Tipo_Rua_U, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stsBarraSituacao.ResumeLayout(False)
        Me.stsBarraSituacao.PerformLayout()
        Me.gbx_Tplogra.ResumeLayout(False)
        CType(Me.dwg_Tplogra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Cv_TpLogra_U.ResumeLayout(False)
        CType(Me.dwg_Cv_TpLogra_U, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbx_Tipo_Rua_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Tipo_Rua_U As System.Windows.Forms.DataGridView
    Friend WithEvents stsBarraSituacao As System.Windows.Forms.StatusStrip
    Friend WithEvents pgb As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsslblPerc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pgb_Update As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsslblPerc_Update As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblInfo_Update As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tt_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents btn_Carrega_Tipo_Rua_U As System.Windows.Forms.Button
    Friend WithEvents gbx_Tplogra As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Tplogra As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Cv_TpLogra_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Cv_TpLogra_U As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Inclui_Cv_TpLogra_U As System.Windows.Forms.Button
    Friend WithEvents btn_Exclui_Cv_TpLogra_U As System.Windows.Forms.Button
End Class
