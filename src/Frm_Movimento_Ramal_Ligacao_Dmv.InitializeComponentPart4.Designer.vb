Partial Class Frm_Movimento_Ramal_Ligacao_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Txt_Ordem_Saida_Almox
        '
        Me.Txt_Ordem_Saida_Almox.Location = New System.Drawing.Point(315, 32)
        Me.Txt_Ordem_Saida_Almox.MaxLength = 255
        Me.Txt_Ordem_Saida_Almox.Name = "Txt_Ordem_Saida_Almox"
        Me.Txt_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Ordem_Saida_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Ordem_Saida_Almox.TabIndex = 9
        Me.Txt_Ordem_Saida_Almox.TabStop = False
        '
        'Txt_Data_Saida_Almox
        '
        Me.Txt_Data_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Saida_Almox.Location = New System.Drawing.Point(184, 32)
        Me.Txt_Data_Saida_Almox.MaxLength = 255
        Me.Txt_Data_Saida_Almox.Name = "Txt_Data_Saida_Almox"
        Me.Txt_Data_Saida_Almox.ReadOnly = True
        Me.Txt_Data_Saida_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Saida_Almox.TabIndex = 7
        Me.Txt_Data_Saida_Almox.TabStop = False
        Me.Txt_Data_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Data_Requisicao_Almox
        '
        Me.Txt_Data_Requisicao_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Requisicao_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Requisicao_Almox.Location = New System.Drawing.Point(54, 32)
        Me.Txt_Data_Requisicao_Almox.MaxLength = 255
        Me.Txt_Data_Requisicao_Almox.Name = "Txt_Data_Requisicao_Almox"
        Me.Txt_Data_Requisicao_Almox.ReadOnly = True
        Me.Txt_Data_Requisicao_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Requisicao_Almox.TabIndex = 5
        Me.Txt_Data_Requisicao_Almox.TabStop = False
        Me.Txt_Data_Requisicao_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ordem_Saida_Almox
        '
        Me.Lbl_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ordem_Saida_Almox.Location = New System.Drawing.Point(262, 36)
        Me.Lbl_Ordem_Saida_Almox.Name = "Lbl_Ordem_Saida_Almox"
        Me.Lbl_Ordem_Saida_Almox.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Ordem_Saida_Almox.TabIndex = 8
        Me.Lbl_Ordem_Saida_Almox.Text = "Ordem:"
        Me.Lbl_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Pnl_Laudo_Almox
        '
        Me.Pnl_Laudo_Almox.Controls.Add(Me.Tlp_Ramal_Ligacao_Laudo_Dmv)
        Me.Pnl_Laudo_Almox.Controls.Add(Me.Pnl_Laudo_Almox_Dados)
        Me.Pnl_Laudo_Almox.Controls.Add(Me.Pnl_Laudo_Almox_Total)
        Me.Pnl_Laudo_Almox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Laudo_Almox.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Laudo_Almox.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Laudo_Almox.Name = "Pnl_Laudo_Almox"
        Me.Pnl_Laudo_Almox.Size = New System.Drawing.Size(934, 278)
        Me.Pnl_Laudo_Almox.TabIndex = 0
        '
        'Tlp_Ramal_Ligacao_Laudo_Dmv
        '
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.ColumnCount = 2
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.Controls.Add(Me.Dwg_Ramal_Ligacao_Laudo_Dmv, 1, 0)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.Controls.Add(Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action, 0, 0)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.Location = New System.Drawing.Point(0, 59)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.Name = "Tlp_Ramal_Ligacao_Laudo_Dmv"
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.RowCount = 1
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.Size = New System.Drawing.Size(934, 191)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.TabIndex = 1
        '
        'Dwg_Ramal_Ligacao_Laudo_Dmv
        '
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Location = New System.Drawing.Point(47, 0)
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Name = "Dwg_Ramal_Ligacao_Laudo_Dmv"
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.ReadOnly = True
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.RowHeadersVisible = False
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.ShowCellToolTips = False
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Size = New System.Drawing.Size(887, 191)
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.TabIndex = 1
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.TabStop = False
        '
        'Tlp_Ramal_Ligacao_Laudo_Dmv_Action
        '
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.ColumnCount = 1
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.Controls.Add(Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv, 0, 0)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.Controls.Add(Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv, 0, 1)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.Name = "Tlp_Ramal_Ligacao_Laudo_Dmv_Action"
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.RowCount = 2
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.Size = New System.Drawing.Size(41, 99)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.TabIndex = 0
        '
        'Pnl_Laudo_Almox_Dados
        '
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Id_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Btn_Localiza_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Laudo)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Tipo_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Sub_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Tipo_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Sub_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Id_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Ds_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Data_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Data_Apontamento_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Data_Apontamento_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Data_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Btn_Localiza_Outro_Laudo)
        Me.Pnl_Laudo_Almox_Dados.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Laudo_Almox_Dados.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Laudo_Almox_Dados.Margin = New System.Windows.Forms.Padding(1)
        Me.Pnl_Laudo_Almox_Dados.Name = "Pnl_Laudo_Almox_Dados"
        Me.Pnl_Laudo_Almox_Dados.Size = New System.Drawing.Size(934, 59)
        Me.Pnl_Laudo_Almox_Dados.TabIndex = 0
        '
        'Txt_Id_Ordem_Laudo_Almox
        '
        Me.Txt_Id_Ordem_Laudo_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Id_Ordem_Laudo_Almox.Location = New System.Drawing.Point(905, 32)
        Me.Txt_Id_Ordem_Laudo_Almox.MaxLength = 20
        Me.Txt_Id_Ordem_Laudo_Almox.Name = "Txt_Id_Ordem_Laudo_Almox"
        Me.Txt_Id_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Id_Ordem_Laudo_Almox.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Id_Ordem_Laudo_Almox.TabIndex = 15
        Me.Txt_Id_Ordem_Laudo_Almox.TabStop = False
        Me.Txt_Id_Ordem_Laudo_Almox.Text = "0"
        Me.Txt_Id_Ordem_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Ordem_Laudo_Almox.Visible = False
        '
        'Lbl_Laudo
        '
        Me.Lbl_Laudo.AutoSize = True
        Me.Lbl_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Laudo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lbl_Laudo.Location = New System.Drawing.Point(6, 7)
        Me.Lbl_Laudo.Name = "Lbl_Laudo"
        Me.Lbl_Laudo.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Laudo.TabIndex = 0
        Me.Lbl_Laudo.Text = "Laudo:"
        Me.Lbl_Laudo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Tipo_Ordem_Laudo_Almox
        '
        Me.Lbl_Tipo_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Location = New System.Drawing.Point(677, 36)
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Name = "Lbl_Tipo_Ordem_Laudo_Almox"
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Ordem_Laudo_Almox.TabIndex = 13
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Text = "Tipo:"
        Me.Lbl_Tipo_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Sub_Ordem_Laudo_Almox
        '
        Me.Lbl_Sub_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Sub_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sub_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Sub_Ordem_Laudo_Almox.Location = New System.Drawing.Point(457, 36)
        Me.Lbl_Sub_Ordem_Laudo_Almox.Name = "Lbl_Sub_Ordem_Laudo_Almox"
        Me.Lbl_Sub_Ordem_Laudo_Almox.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Sub_Ordem_Laudo_Almox.TabIndex = 11
        Me.Lbl_Sub_Ordem_Laudo_Almox.Text = "Sub-Ordem:"
        Me.Lbl_Sub_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Tipo_Ordem_Laudo_Almox
        '
        Me.Txt_Tipo_Ordem_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Tipo_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Tipo_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tipo_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Tipo_Ordem_Laudo_Almox.Location = New System.Drawing.Point(716, 32)
        Me.Txt_Tipo_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Tipo_Ordem_Laudo_Almox.Name = "Txt_Tipo_Ordem_Laudo_Almox"
        Me.Txt_Tipo_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Tipo_Ordem_Laudo_Almox.Size = New System.Drawing.Size(216, 23)
        Me.Txt_Tipo_Ordem_Laudo_Almox.TabIndex = 14
        Me.Txt_Tipo_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Sub_Ordem_Laudo_Almox
        '
        Me.Txt_Sub_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sub_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sub_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Sub_Ordem_Laudo_Almox.Location = New System.Drawing.Point(535, 32)
        Me.Txt_Sub_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Sub_Ordem_Laudo_Almox.Name = "Txt_Sub_Ordem_Laudo_Almox"
        Me.Txt_Sub_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Sub_Ordem_Laudo_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Sub_Ordem_Laudo_Almox.TabIndex = 12
        Me.Txt_Sub_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Ordem_Laudo_Almox
        '
        Me.Txt_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ordem_Laudo_Almox.Location = New System.Drawing.Point(315, 32)
        Me.Txt_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Ordem_Laudo_Almox.Name = "Txt_Ordem_Laudo_Almox"
        Me.Txt_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Ordem_Laudo_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Ordem_Laudo_Almox.TabIndex = 10
        Me.Txt_Ordem_Laudo_Almox.TabStop = False
        '
        'Lbl_Ordem_Laudo_Almox
        '
        Me.Lbl_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ordem_Laudo_Almox.Location = New System.Drawing.Point(262, 36)
        Me.Lbl_Ordem_Laudo_Almox.Name = "Lbl_Ordem_Laudo_Almox"
        Me.Lbl_Ordem_Laudo_Almox.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Ordem_Laudo_Almox.TabIndex = 9
        Me.Lbl_Ordem_Laudo_Almox.Text = "Ordem:"
        Me.Lbl_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Data_Laudo_Almox
        '
        Me.Lbl_Data_Laudo_Almox.AutoSize = True
        Me.Lbl_Data_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Laudo_Almox.Location = New System.Drawing.Point(6, 36)
        Me.Lbl_Data_Laudo_Almox.Name = "Lbl_Data_Laudo_Almox"
        Me.Lbl_Data_Laudo_Almox.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Data_Laudo_Almox.TabIndex = 5
        Me.Lbl_Data_Laudo_Almox.Text = "Lancto:"
        Me.Lbl_Data_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Data_Apontamento_Laudo_Almox
        '
        Me.Txt_Data_Apontamento_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Apontamento_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Apontamento_Laudo_Almox.Location = New System.Drawing.Point(184, 32)
        Me.Txt_Data_Apontamento_Laudo_Almox.MaxLength = 255
        Me.Txt_Data_Apontamento_Laudo_Almox.Name = "Txt_Data_Apontamento_Laudo_Almox"
        Me.Txt_Data_Apontamento_Laudo_Almox.ReadOnly = True
        Me.Txt_Data_Apontamento_Laudo_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Apontamento_Laudo_Almox.TabIndex = 8
        Me.Txt_Data_Apontamento_Laudo_Almox.TabStop = False
        Me.Txt_Data_Apontamento_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Apontamento_Laudo_Almox
        '
        Me.Lbl_Data_Apontamento_Laudo_Almox.AutoSize = True
        Me.Lbl_Data_Apontamento_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Apontamento_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Apontamento_Laudo_Almox.Location = New System.Drawing.Point(132, 36)
        Me.Lbl_Data_Apontamento_Laudo_Almox.Name = "Lbl_Data_Apontamento_Laudo_Almox"
        Me.Lbl_Data_Apontamento_Laudo_Almox.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Data_Apontamento_Laudo_Almox.TabIndex = 7
        Me.Lbl_Data_Apontamento_Laudo_Almox.Text = "Apont.:"
        Me.Lbl_Data_Apontamento_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Data_Laudo_Almox
        '
        Me.Txt_Data_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Laudo_Almox.Location = New System.Drawing.Point(54, 32)
        Me.Txt_Data_Laudo_Almox.MaxLength = 255
        Me.Txt_Data_Laudo_Almox.Name = "Txt_Data_Laudo_Almox"
        Me.Txt_Data_Laudo_Almox.ReadOnly = True
        Me.Txt_Data_Laudo_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Laudo_Almox.TabIndex = 6
        Me.Txt_Data_Laudo_Almox.TabStop = False
        Me.Txt_Data_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pnl_Laudo_Almox_Total
        '
        Me.Pnl_Laudo_Almox_Total.Controls.Add(Me.TextBox19)
        Me.Pnl_Laudo_Almox_Total.Controls.Add(Me.TextBox20)
        Me.Pnl_Laudo_Almox_Total.Controls.Add(Me.Label15)
        Me.Pnl_Laudo_Almox_Total.Controls.Add(Me.Label16)
        Me.Pnl_Laudo_Almox_Total.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Pnl_Laudo_Almox_Total.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Pnl_Laudo_Almox_Total.Location = New System.Drawing.Point(0, 250)
        Me.Pnl_Laudo_Almox_Total.Name = "Pnl_Laudo_Almox_Total"
        Me.Pnl_Laudo_Almox_Total.Size = New System.Drawing.Size(934, 28)
        Me.Pnl_Laudo_Almox_Total.TabIndex = 2
        '
        'TextBox19
        '
        Me.TextBox19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox19.Location = New System.Drawing.Point(785, 3)
        Me.TextBox19.MaxLength = 17
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(130, 23)
        Me.TextBox19.TabIndex = 3
        Me.TextBox19.TabStop = False
        Me.TextBox19.Text = "0,00000"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox20
        '
        Me.TextBox20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox20.Location = New System.Drawing.Point(577, 3)
        Me.TextBox20.MaxLength = 17
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(130, 23)
        Me.TextBox20.TabIndex = 1
        Me.TextBox20.TabStop = False
        Me.TextBox20.Text = "0,00"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(496, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(75, 15)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Total Metros:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(707, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 15)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Total Quilos:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados_Tpg_Validacao
        '
        Me.Tcl_Dados_Tpg_Validacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Validacao.Controls.Add(Me.Tlp_Validacao)
        Me.Tcl_Dados_Tpg_Validacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Validacao.Name = "Tcl_Dados_Tpg_Validacao"
        Me.Tcl_Dados_Tpg_Validacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Validacao.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Validacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Validacao.Text = "Validação"
        '
        'Tlp_Validacao
        '
        Me.Tlp_Validacao.ColumnCount = 1
        Me.Tlp_Validacao.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Validacao.Controls.Add(Me.Tlp_Validacao_Requisicao, 0, 1)
        Me.Tlp_Validacao.Controls.Add(Me.Tlp_Validacao_Laudo, 0, 0)
        Me.Tlp_Validacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Validacao.Margin = New System.Windows.Forms.Padding(0)
        Me.Tlp_Validacao.Name = "Tlp_Validacao"
        Me.Tlp_Validacao.RowCount = 2
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao.Size = New System.Drawing.Size(934, 557)
        Me.Tlp_Validacao.TabIndex = 0
        '
        'Tlp_Validacao_Requisicao
        '
        Me.Tlp_Validacao_Requisicao.ColumnCount = 1
        Me.Tlp_Validacao_Requisicao.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Validacao_Requisicao.Controls.Add(Me.Dwg_Valida_Total_Instalar, 0, 0)
        Me.Tlp_Validacao_Requisicao.Controls.Add(Me.Txt_Analise_Requisicao, 0, 1)
        Me.Tlp_Validacao_Requisicao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao_Requisicao.Location = New System.Drawing.Point(0, 278)
        Me.Tlp_Validacao_Requisicao.Margin = New System.Windows.Forms.Padding(0)
        Me.Tlp_Validacao_Requisicao.Name = "Tlp_Validacao_Requisicao"
        Me.Tlp_Validacao_Requisicao.RowCount = 2
        Me.Tlp_Validacao_Requisicao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Requisicao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Requisicao.Size = New System.Drawing.Size(934, 279)
        Me.Tlp_Validacao_Requisicao.TabIndex = 1
        '
        'Dwg_Valida_Total_Instalar
        '
        Me.Dwg_Valida_Total_Instalar.AllowUserToOrderColumns = True
        Me.Dwg_Valida_Total_Instalar.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Valida_Total_Instalar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dwg_Valida_Total_Instalar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Instalar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Valida_Total_Instalar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Valida_Total_Instalar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Dwg_Valida_Total_Instalar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Valida_Total_Instalar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Valida_Total_Instalar.EnableHeadersVisualStyles = False
        Me.Dwg_Valida_Total_Instalar.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Instalar.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Valida_Total_Instalar.Name = "Dwg_Valida_Total_Instalar"
        Me.Dwg_Valida_Total_Instalar.ReadOnly = True
        Me.Dwg_Valida_Total_Instalar.RowHeadersVisible = False
        Me.Dwg_Valida_Total_Instalar.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Valida_Total_Instalar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Valida_Total_Instalar.ShowCellToolTips = False
        Me.Dwg_Valida_Total_Instalar.Size = New System.Drawing.Size(928, 133)
        Me.Dwg_Valida_Total_Instalar.TabIndex = 0
        Me.Dwg_Valida_Total_Instalar.TabStop = False
        '
        'Txt_Analise_Requisicao
        '
        Me.Txt_Analise_Requisicao.AcceptsReturn = True
        Me.Txt_Analise_Requisicao.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Requisicao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Requisicao.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Analise_Requisicao.Location = New System.Drawing.Point(3, 142)
        Me.Txt_Analise_Requisicao.Multiline = True
        Me.Txt_Analise_Requisicao.Name = "Txt_Analise_Requisicao"
        Me.Txt_Analise_Requisicao.ReadOnly = True
        Me.Txt_Analise_Requisicao.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Requisicao.Size = New System.Drawing.Size(928, 134)
        Me.Txt_Analise_Requisicao.TabIndex = 1
        Me.Txt_Analise_Requisicao.TabStop = False
        '
        'Tlp_Validacao_Laudo
        '
        Me.Tlp_Validacao_Laudo.AutoScroll = True
        Me.Tlp_Validacao_Laudo.ColumnCount = 1
        Me.Tlp_Validacao_Laudo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Validacao_Laudo.Controls.Add(Me.Txt_Analise_Laudo, 0, 1)
        Me.Tlp_Validacao_Laudo.Controls.Add(Me.Dwg_Valida_Total_Retirar, 0, 0)
        Me.Tlp_Validacao_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao_Laudo.Location = New System.Drawing.Point(0, 0)
        Me.Tlp_Validacao_Laudo.Margin = New System.Windows.Forms.Padding(0)
        Me.Tlp_Validacao_Laudo.Name = "Tlp_Validacao_Laudo"
        Me.Tlp_Validacao_Laudo.RowCount = 2
        Me.Tlp_Validacao_Laudo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Laudo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Laudo.Size = New System.Drawing.Size(934, 278)
        Me.Tlp_Validacao_Laudo.TabIndex = 0
        '
        'Txt_Analise_Laudo
        '
        Me.Txt_Analise_Laudo.AcceptsReturn = True
        Me.Txt_Analise_Laudo.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Laudo.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Analise_Laudo.Location = New System.Drawing.Point(3, 142)
        Me.Txt_Analise_Laudo.Multiline = True
        Me.Txt_Analise_Laudo.Name = "Txt_Analise_Laudo"
        Me.Txt_Analise_Laudo.ReadOnly = True
        Me.Txt_Analise_Laudo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Laudo.Size = New System.Drawing.Size(928, 133)
        Me.Txt_Analise_Laudo.TabIndex = 1
        Me.Txt_Analise_Laudo.TabStop = False
        '
        'Dwg_Valida_Total_Retirar
        '
        Me.Dwg_Valida_Total_Retirar.AllowUserToOrderColumns = True
        Me.Dwg_Valida_Total_Retirar.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Valida_Total_Retirar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Dwg_Valida_Total_Retirar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Retirar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Valida_Total_Retirar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Valida_Total_Retirar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Dwg_Valida_Total_Retirar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Valida_Total_Retirar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Valida_Total_Retirar.EnableHeadersVisualStyles = False
        Me.Dwg_Valida_Total_Retirar.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Retirar.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Valida_Total_Retirar.Name = "Dwg_Valida_Total_Retirar"
        Me.Dwg_Valida_Total_Retirar.ReadOnly = True
        Me.Dwg_Valida_Total_Retirar.RowHeadersVisible = False
        Me.Dwg_Valida_Total_Retirar.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Valida_Total_Retirar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Valida_Total_Retirar.ShowCellToolTips = False
        Me.Dwg_Valida_Total_Retirar.Size = New System.Drawing.Size(928, 133)
        Me.Dwg_Valida_Total_Retirar.TabIndex = 0
        Me.Dwg_Valida_Total_Retirar.TabStop = False
        '
        'Tcl_Dados_Tpg_Laudo
        '
        Me.Tcl_Dados_Tpg_Laudo.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Laudo.Controls.Add(Me.Gbx_Laudo)
        Me.Tcl_Dados_Tpg_Laudo.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Laudo.Name = "Tcl_Dados_Tpg_Laudo"
        Me.Tcl_Dados_Tpg_Laudo.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Tcl_Dados_Tpg_Laudo.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Laudo.TabIndex = 3
        Me.Tcl_Dados_Tpg_Laudo.Text = "Laudo Técnico"
        '
        'Gbx_Laudo
        '
        Me.Gbx_Laudo.Controls.Add(Me.Txt_Parecer)
        Me.Gbx_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Gbx_Laudo.Location = New System.Drawing.Point(6, 3)
        Me.Gbx_Laudo.Name = "Gbx_Laudo"
        Me.Gbx_Laudo.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Gbx_Laudo.Size = New System.Drawing.Size(928, 557)
        Me.Gbx_Laudo.TabIndex = 0
        Me.Gbx_Laudo.TabStop = False
        Me.Gbx_Laudo.Text = "Parecer Técnico"
        '
        'Txt_Parecer
        '
        Me.Txt_Parecer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Parecer.Location = New System.Drawing.Point(6, 19)
        Me.Txt_Parecer.MaxLength = 255
        Me.Txt_Parecer.Multiline = True
        Me.Txt_Parecer.Name = "Txt_Parecer"
        Me.Txt_Parecer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Parecer.Size = New System.Drawing.Size(916, 535)
        Me.Txt_Parecer.TabIndex = 0
        '
        'Btn_Cadastro_Ramal_Ligacao_New
        '
        Me.Btn_Cadastro_Ramal_Ligacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Ramal_Ligacao_New.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Ramal_Ligacao_New.Location = New System.Drawing.Point(227, 16)
        Me.Btn_Cadastro_Ramal_Ligacao_New.Name = "Btn_Cadastro_Ramal_Ligacao_New"
        Me.Btn_Cadastro_Ramal_Ligacao_New.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Ramal_Ligacao_New.TabIndex = 3
        Me.Btn_Cadastro_Ramal_Ligacao_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Ramal_Ligacao_New, "Cadastro")
        Me.Btn_Cadastro_Ramal_Ligacao_New.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Ramal_Ligacao_New
        '
        Me.Btn_Localiza_Ramal_Ligacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Ramal_Ligacao_New.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Ramal_Ligacao_New.Location = New System.Drawing.Point(204, 16)
        Me.Btn_Localiza_Ramal_Ligacao_New.Name = "Btn_Localiza_Ramal_Ligacao_New"
        Me.Btn_Localiza_Ramal_Ligacao_New.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Ramal_Ligacao_New.TabIndex = 2
        Me.Btn_Localiza_Ramal_Ligacao_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Ramal_Ligacao_New, "Localiza")
        Me.Btn_Localiza_Ramal_Ligacao_New.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Pat
        '
        Me.Btn_Cadastro_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Pat.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Pat.Location = New System.Drawing.Point(227, 16)
        Me.Btn_Cadastro_Pat.Name = "Btn_Cadastro_Pat"
        Me.Btn_Cadastro_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Pat.TabIndex = 3
        Me.Btn_Cadastro_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Pat, "Cadastro")
        Me.Btn_Cadastro_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Pat
        '
        Me.Btn_Localiza_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Pat.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Pat.Location = New System.Drawing.Point(204, 16)
        Me.Btn_Localiza_Pat.Name = "Btn_Localiza_Pat"
        Me.Btn_Localiza_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Pat.TabIndex = 2
        Me.Btn_Localiza_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Pat, "Localiza")
        Me.Btn_Localiza_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(296, 16)
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Name = "Btn_Reg_Ult_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Motivo_Movimento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(227, 16)
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Name = "Btn_Reg_Pri_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Motivo_Movimento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(273, 16)
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Name = "Btn_Reg_Prox_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Motivo_Movimento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(250, 16)
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Name = "Btn_Reg_Ant_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Motivo_Movimento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Motivo_Movimento
        '
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(319, 16)
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Name = "Btn_Cadastro_Tipo_Motivo_Movimento"
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Motivo_Movimento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Motivo_Movimento
        '
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(204, 16)
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Name = "Btn_Localiza_Tipo_Motivo_Movimento"
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Motivo_Movimento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Motivo_Movimento, "Localiza")
        Me.Btn_Localiza_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Adiciona_Ramal_Ligacao_Saida_Dmv
        '
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.AutoSize = True
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Image = My.Resources.Resources.add

    End Sub

End Class
