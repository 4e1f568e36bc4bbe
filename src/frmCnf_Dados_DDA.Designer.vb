<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCnf_Dados_DDA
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
        Me.ts_Barra_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.tsb_Salvar = New System.Windows.Forms.ToolStripButton()
        Me.tsb_Excluir = New System.Windows.Forms.ToolStripButton()
        Me.tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsb_Ativar = New System.Windows.Forms.ToolStripButton()
        Me.tsb_Desativar = New System.Windows.Forms.ToolStripButton()
        Me.tss_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.ss_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.dwg_Cf_Dados_Falcon_DDA = New System.Windows.Forms.DataGridView()
        Me.lbl_Dt_Vigencia = New System.Windows.Forms.Label()
        Me.dtp_Dt_Vigência = New System.Windows.Forms.DateTimePicker()
        Me.dwg_Tabela_DDA_Dados = New System.Windows.Forms.DataGridView()
        Me.dwg_Tabela_Falcon_Dados = New System.Windows.Forms.DataGridView()
        Me.dwg_Cf_Falcon_DDA = New System.Windows.Forms.DataGridView()
        Me.ts_Barra_Opcoes.SuspendLayout()
        Me.ss_Barra_Situacao.SuspendLayout()
        Me.gbx_Dados.SuspendLayout()
        CType(Me.dwg_Cf_Dados_Falcon_DDA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dwg_Tabela_DDA_Dados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dwg_Tabela_Falcon_Dados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dwg_Cf_Falcon_DDA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ts_Barra_Opcoes
        '
        Me.ts_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ts_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsb_Salvar, Me.tsb_Excluir, Me.tss_Separator1, Me.tsb_Ativar, Me.tsb_Desativar, Me.tss_Separator2, Me.tsb_Fechar})
        Me.ts_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.ts_Barra_Opcoes.Name = "ts_Barra_Opcoes"
        Me.ts_Barra_Opcoes.Size = New System.Drawing.Size(949, 54)
        Me.ts_Barra_Opcoes.TabIndex = 1
        Me.ts_Barra_Opcoes.Text = "ToolStrip1"
        '
        'tsb_Salvar
        '
        Me.tsb_Salvar.Image = My.Resources.Resources.add
        Me.tsb_Salvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsb_Salvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb_Salvar.Name = "tsb_Salvar"
        Me.tsb_Salvar.Size = New System.Drawing.Size(62, 51)
        Me.tsb_Salvar.Text = "&Adicionar"
        Me.tsb_Salvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsb_Excluir
        '
        Me.tsb_Excluir.Image = My.Resources.Resources.remove
        Me.tsb_Excluir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsb_Excluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb_Excluir.Name = "tsb_Excluir"
        Me.tsb_Excluir.Size = New System.Drawing.Size(46, 51)
        Me.tsb_Excluir.Text = "&Excluir"
        Me.tsb_Excluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tss_Separator1
        '
        Me.tss_Separator1.Name = "tss_Separator1"
        Me.tss_Separator1.Size = New System.Drawing.Size(6, 54)
        '
        'tsb_Ativar
        '
        Me.tsb_Ativar.Image = My.Resources.Resources.accept_azul32x32
        Me.tsb_Ativar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsb_Ativar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb_Ativar.Name = "tsb_Ativar"
        Me.tsb_Ativar.Size = New System.Drawing.Size(42, 51)
        Me.tsb_Ativar.Text = "Ati&var"
        Me.tsb_Ativar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsb_Desativar
        '
        Me.tsb_Desativar.Image = My.Resources.Resources.accept_vermelho32x32
        Me.tsb_Desativar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsb_Desativar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb_Desativar.Name = "tsb_Desativar"
        Me.tsb_Desativar.Size = New System.Drawing.Size(59, 51)
        Me.tsb_Desativar.Text = "&Desativar"
        Me.tsb_Desativar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tss_Separator2
        '
        Me.tss_Separator2.Name = "tss_Separator2"
        Me.tss_Separator2.Size = New System.Drawing.Size(6, 54)
        '
        'tsb_Fechar
        '
        Me.tsb_Fechar.Image = My.Resources.Resources.home
        Me.tsb_Fechar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsb_Fechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb_Fechar.Name = "tsb_Fechar"
        Me.tsb_Fechar.Size = New System.Drawing.Size(46, 51)
        Me.tsb_Fechar.Text = "&Fechar"
        Me.tsb_Fechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ss_Barra_Situacao
        '
        Me.ss_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssl_Data_Cadastro, Me.tssl_Ultima_Movimentacao, Me.tssl_Usuario_Data})
        Me.ss_Barra_Situacao.Location = New System.Drawing.Point(0, 539)
        Me.ss_Barra_Situacao.Name = "ss_Barra_Situacao"
        Me.ss_Barra_Situacao.Size = New System.Drawing.Size(949, 22)
        Me.ss_Barra_Situacao.TabIndex = 5
        Me.ss_Barra_Situacao.Text = "StatusStrip1"
        '
        'tssl_Data_Cadastro
        '
        Me.tssl_Data_Cadastro.Name = "tssl_Data_Cadastro"
        Me.tssl_Data_Cadastro.Size = New System.Drawing.Size(140, 17)
        Me.tssl_Data_Cadastro.Text = "Cadastrado em:__/__/____"
        '
        'tssl_Ultima_Movimentacao
        '
        Me.tssl_Ultima_Movimentacao.Name = "tssl_Ultima_Movimentacao"
        Me.tssl_Ultima_Movimentacao.Size = New System.Drawing.Size(128, 17)
        Me.tssl_Ultima_Movimentacao.Text = "Última Movimentação:"
        '
        'tssl_Usuario_Data
        '
        Me.tssl_Usuario_Data.Name = "tssl_Usuario_Data"
        Me.tssl_Usuario_Data.Size = New System.Drawing.Size(0, 17)
        '
        'gbx_Dados
        '
        Me.gbx_Dados.Controls.Add(Me.dwg_Cf_Dados_Falcon_DDA)
        Me.gbx_Dados.Controls.Add(Me.lbl_Dt_Vigencia)
        Me.gbx_Dados.Controls.Add(Me.dtp_Dt_Vigência)
        Me.gbx_Dados.Controls.Add(Me.dwg_Tabela_DDA_Dados)
        Me.gbx_Dados.Controls.Add(Me.dwg_Tabela_Falcon_Dados)
        Me.gbx_Dados.Controls.Add(Me.dwg_Cf_Falcon_DDA)
        Me.gbx_Dados.Location = New System.Drawing.Point(12, 57)
        Me.gbx_Dados.Name = "gbx_Dados"
        Me.gbx_Dados.Size = New System.Drawing.Size(925, 479)
        Me.gbx_Dados.TabIndex = 6
        Me.gbx_Dados.TabStop = False
        '
        'dwg_Cf_Dados_Falcon_DDA
        '
        Me.dwg_Cf_Dados_Falcon_DDA.AllowUserToAddRows = False
        Me.dwg_Cf_Dados_Falcon_DDA.AllowUserToDeleteRows = False
        Me.dwg_Cf_Dados_Falcon_DDA.AllowUserToOrderColumns = True
        Me.dwg_Cf_Dados_Falcon_DDA.AllowUserToResizeColumns = False
        Me.dwg_Cf_Dados_Falcon_DDA.AllowUserToResizeRows = False
        Me.dwg_Cf_Dados_Falcon_DDA.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dwg_Cf_Dados_Falcon_DDA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwg_Cf_Dados_Falcon_DDA.EnableHeadersVisualStyles = False
        Me.dwg_Cf_Dados_Falcon_DDA.Location = New System.Drawing.Point(6, 339)
        Me.dwg_Cf_Dados_Falcon_DDA.MultiSelect = False
        Me.dwg_Cf_Dados_Falcon_DDA.Name = "dwg_Cf_Dados_Falcon_DDA"
        Me.dwg_Cf_Dados_Falcon_DDA.ReadOnly = True
        Me.dwg_Cf_Dados_Falcon_DDA.RowHeadersVisible = False
        Me.dwg_Cf_Dados_Falcon_DDA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.dwg_Cf_Dados_Falcon_DDA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dwg_Cf_Dados_Falcon_DDA.ShowCellErrors = False
        Me.dwg_Cf_Dados_Falcon_DDA.ShowCellToolTips = False
        Me.dwg_Cf_Dados_Falcon_DDA.ShowEditingIcon = False
        Me.dwg_Cf_Dados_Falcon_DDA.ShowRowErrors = False
        Me.dwg_Cf_Dados_Falcon_DDA.Size = New System.Drawing.Size(912, 134)
        Me.dwg_Cf_Dados_Falcon_DDA.TabIndex = 10
        '
        'lbl_Dt_Vigencia
        '
        Me.lbl_Dt_Vigencia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lbl_Dt_Vigencia.AutoSize = True
        Me.lbl_Dt_Vigencia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Dt_Vigencia.Location = New System.Drawing.Point(6, 19)
        Me.lbl_Dt_Vigencia.Name = "lbl_Dt_Vigencia"
        Me.lbl_Dt_Vigencia.Size = New System.Drawing.Size(52, 15)
        Me.lbl_Dt_Vigencia.TabIndex = 8
        Me.lbl_Dt_Vigencia.Text = "Vigência"
        Me.lbl_Dt_Vigencia.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dtp_Dt_Vigência
        '
        Me.dtp_Dt_Vigência.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Dt_Vigência.Location = New System.Drawing.Point(75, 15)
        Me.dtp_Dt_Vigência.Name = "dtp_Dt_Vigência"
        Me.dtp_Dt_Vigência.Size = New System.Drawing.Size(95, 23)
        Me.dtp_Dt_Vigência.TabIndex = 9
        '
        'dwg_Tabela_DDA_Dados
        '
        Me.dwg_Tabela_DDA_Dados.AllowUserToAddRows = False
        Me.dwg_Tabela_DDA_Dados.AllowUserToDeleteRows = False
        Me.dwg_Tabela_DDA_Dados.AllowUserToOrderColumns = True
        Me.dwg_Tabela_DDA_Dados.AllowUserToResizeColumns = False
        Me.dwg_Tabela_DDA_Dados.AllowUserToResizeRows = False
        Me.dwg_Tabela_DDA_Dados.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dwg_Tabela_DDA_Dados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwg_Tabela_DDA_Dados.EnableHeadersVisualStyles = False
        Me.dwg_Tabela_DDA_Dados.Location = New System.Drawing.Point(467, 160)
        Me.dwg_Tabela_DDA_Dados.MultiSelect = False
        Me.dwg_Tabela_DDA_Dados.Name = "dwg_Tabela_DDA_Dados"
        Me.dwg_Tabela_DDA_Dados.ReadOnly = True
        Me.dwg_Tabela_DDA_Dados.RowHeadersVisible = False
        Me.dwg_Tabela_DDA_Dados.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.dwg_Tabela_DDA_Dados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dwg_Tabela_DDA_Dados.ShowCellErrors = False
        Me.dwg_Tabela_DDA_Dados.ShowCellToolTips = False
        Me.dwg_Tabela_DDA_Dados.ShowEditingIcon = False
        Me.dwg_Tabela_DDA_Dados.ShowRowErrors = False
        Me.dwg_Tabela_DDA_Dados.Size = New System.Drawing.Size(451, 173)
        Me.dwg_Tabela_DDA_Dados.TabIndex = 7
        '
        'dwg_Tabela_Falcon_Dados
        '
        Me.dwg_Tabela_Falcon_Dados.AllowUserToAddRows = False
        Me.dwg_Tabela_Falcon_Dados.AllowUserToDeleteRows = False
        Me.dwg_Tabela_Falcon_Dados.AllowUserToOrderColumns = True
        Me.dwg_Tabela_Falcon_Dados.AllowUserToResizeColumns = False
        Me.dwg_Tabela_Falcon_Dados.AllowUserToResizeRows = False
        Me.dwg_Tabela_Falcon_Dados.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dwg_Tabela_Falcon_Dados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwg_Tabela_Falcon_Dados.EnableHeadersVisualStyles = False
        Me.dwg_Tabela_Falcon_Dados.Location = New System.Drawing.Point(6, 160)
        Me.dwg_Tabela_Falcon_Dados.MultiSelect = False
        Me.dwg_Tabela_Falcon_Dados.Name = "dwg_Tabela_Falcon_Dados"
        Me.dwg_Tabela_Falcon_Dados.ReadOnly = True
        Me.dwg_Tabela_Falcon_Dados.RowHeadersVisible = False
        Me.dwg_Tabela_Falcon_Dados.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.dwg_Tabela_Falcon_Dados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dwg_Tabela_Falcon_Dados.ShowCellErrors = False
        Me.dwg_Tabela_Falcon_Dados.ShowCellToolTips = False
        Me.dwg_Tabela_Falcon_Dados.ShowEditingIcon = False
        Me.dwg_Tabela_Falcon_Dados.ShowRowErrors = False
        Me.dwg_Tabela_Falcon_Dados.Size = New System.Drawing.Size(451, 173)
        Me.dwg_Tabela_Falcon_Dados.TabIndex = 6
        '
        'dwg_Cf_Falcon_DDA
        '
        Me.dwg_Cf_Falcon_DDA.AllowUserToAddRows = False
        Me.dwg_Cf_Falcon_DDA.AllowUserToDeleteRows = False
        Me.dwg_Cf_Falcon_DDA.AllowUserToOrderColumns = True
        Me.dwg_Cf_Falcon_DDA.AllowUserToResizeColumns = False
        Me.dwg_Cf_Falcon_DDA.AllowUserToResizeRows = False
        Me.dwg_Cf_Falcon_DDA.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dwg_Cf_Falcon_DDA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwg_Cf_Falcon_DDA.EnableHeadersVisualStyles = False
        Me.dwg_Cf_Falcon_DDA.Location = New System.Drawing.Point(6, 44)
        Me.dwg_Cf_Falcon_DDA.MultiSelect = False
        Me.dwg_Cf_Falcon_DDA.Name = "dwg_Cf_Falcon_DDA"
        Me.dwg_Cf_Falcon_DDA.ReadOnly = True
        Me.dwg_Cf_Falcon_DDA.RowHeadersVisible = False
        Me.dwg_Cf_Falcon_DDA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.dwg_Cf_Falcon_DDA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dwg_Cf_Falcon_DDA.ShowCellErrors = False
        Me.dwg_Cf_Falcon_DDA.ShowCellToolTips = False
        Me.dwg_Cf_Falcon_DDA.ShowEditingIcon = False
        Me.dwg_Cf_Falcon_DDA.ShowRowErrors = False
        Me.dwg_Cf_Falcon_DDA.Size = New System.Drawing.Size(912, 110)
        Me.dwg_Cf_Falcon_DDA.TabIndex = 5
        '
        'frmCnf_Dados_DDA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(949, 561)
        Me.Controls.Add(Me.gbx_Dados)
        Me.Controls.Add(Me.ss_Barra_Situacao)
        Me.Controls.Add(Me.ts_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCnf_Dados_DDA"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuração de Relacionamento do Dados Falcon vs DDA"
        Me.ts_Barra_Opcoes.ResumeLayout(False)
        Me.ts_Barra_Opcoes.PerformLayout()
        Me.ss_Barra_Situacao.ResumeLayout(False)
        Me.ss_Barra_Situacao.PerformLayout()
        Me.gbx_Dados.ResumeLayout(False)
        Me.gbx_Dados.PerformLayout()
        CType(Me.dwg_Cf_Dados_Falcon_DDA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwg_Tabela_DDA_Dados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwg_Tabela_Falcon_Dados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwg_Cf_Falcon_DDA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ts_Barra_Opcoes As System.Windows.Forms.ToolStrip
    Friend WithEvents tsb_Salvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb_Excluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsb_Ativar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb_Desativar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ss_Barra_Situacao As System.Windows.Forms.StatusStrip
    Friend WithEvents tssl_Data_Cadastro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tssl_Ultima_Movimentacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tssl_Usuario_Data As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents gbx_Dados As System.Windows.Forms.GroupBox
    Friend WithEvents dwg_Cf_Falcon_DDA As System.Windows.Forms.DataGridView
    Friend WithEvents dwg_Tabela_DDA_Dados As System.Windows.Forms.DataGridView
    Friend WithEvents dwg_Tabela_Falcon_Dados As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_Dt_Vigencia As System.Windows.Forms.Label
    Friend WithEvents dtp_Dt_Vigência As System.Windows.Forms.DateTimePicker
    Friend WithEvents dwg_Cf_Dados_Falcon_DDA As System.Windows.Forms.DataGridView
End Class
