Partial Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Txt_Sub_Ordem_Saida_Almox
        '
        Me.Txt_Sub_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sub_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Sub_Ordem_Saida_Almox.Location = New System.Drawing.Point(535, 32)
        Me.Txt_Sub_Ordem_Saida_Almox.MaxLength = 255
        Me.Txt_Sub_Ordem_Saida_Almox.Name = "Txt_Sub_Ordem_Saida_Almox"
        Me.Txt_Sub_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Sub_Ordem_Saida_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Sub_Ordem_Saida_Almox.TabIndex = 11
        Me.Txt_Sub_Ordem_Saida_Almox.TabStop = False
        '
        'Txt_Tipo_Ordem_Saida_Almox
        '
        Me.Txt_Tipo_Ordem_Saida_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Tipo_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Tipo_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tipo_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Tipo_Ordem_Saida_Almox.Location = New System.Drawing.Point(716, 32)
        Me.Txt_Tipo_Ordem_Saida_Almox.MaxLength = 10
        Me.Txt_Tipo_Ordem_Saida_Almox.Name = "Txt_Tipo_Ordem_Saida_Almox"
        Me.Txt_Tipo_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Tipo_Ordem_Saida_Almox.Size = New System.Drawing.Size(216, 23)
        Me.Txt_Tipo_Ordem_Saida_Almox.TabIndex = 13
        Me.Txt_Tipo_Ordem_Saida_Almox.TabStop = False
        Me.Txt_Tipo_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'Lbl_Data_Requisicao_Almox
        '
        Me.Lbl_Data_Requisicao_Almox.AutoSize = True
        Me.Lbl_Data_Requisicao_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Requisicao_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Requisicao_Almox.Location = New System.Drawing.Point(6, 36)
        Me.Lbl_Data_Requisicao_Almox.Name = "Lbl_Data_Requisicao_Almox"
        Me.Lbl_Data_Requisicao_Almox.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Data_Requisicao_Almox.TabIndex = 4
        Me.Lbl_Data_Requisicao_Almox.Text = "Lancto:"
        Me.Lbl_Data_Requisicao_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Data_Saida_Almox
        '
        Me.Lbl_Data_Saida_Almox.AutoSize = True
        Me.Lbl_Data_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Saida_Almox.Location = New System.Drawing.Point(132, 36)
        Me.Lbl_Data_Saida_Almox.Name = "Lbl_Data_Saida_Almox"
        Me.Lbl_Data_Saida_Almox.Size = New System.Drawing.Size(38, 15)
        Me.Lbl_Data_Saida_Almox.TabIndex = 6
        Me.Lbl_Data_Saida_Almox.Text = "Saída:"
        Me.Lbl_Data_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ordem_Saida_Almox
        '
        Me.Txt_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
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
        'Pnl_Laudo_Almox
        '
        Me.Pnl_Laudo_Almox.Controls.Add(Me.Tlp_Ponto_Notavel_Laudo_Dmv)
        Me.Pnl_Laudo_Almox.Controls.Add(Me.Pnl_Laudo_Almox_Dados)
        Me.Pnl_Laudo_Almox.Controls.Add(Me.Pnl_Laudo_Almox_Total)
        Me.Pnl_Laudo_Almox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Laudo_Almox.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Laudo_Almox.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Laudo_Almox.Name = "Pnl_Laudo_Almox"
        Me.Pnl_Laudo_Almox.Size = New System.Drawing.Size(937, 280)
        Me.Pnl_Laudo_Almox.TabIndex = 0
        '
        'Tlp_Ponto_Notavel_Laudo_Dmv
        '
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.ColumnCount = 2
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.Controls.Add(Me.Dwg_Ponto_Notavel_Laudo_Dmv, 1, 0)
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.Controls.Add(Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action, 0, 0)
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.Location = New System.Drawing.Point(0, 59)
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.Name = "Tlp_Ponto_Notavel_Laudo_Dmv"
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.RowCount = 1
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.Size = New System.Drawing.Size(937, 193)
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.TabIndex = 1
        '
        'Dwg_Ponto_Notavel_Laudo_Dmv
        '
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle26
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.Location = New System.Drawing.Point(50, 3)
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.Name = "Dwg_Ponto_Notavel_Laudo_Dmv"
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.ReadOnly = True
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.RowHeadersVisible = False
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.ShowCellToolTips = False
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.Size = New System.Drawing.Size(884, 187)
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.TabIndex = 1
        Me.Dwg_Ponto_Notavel_Laudo_Dmv.TabStop = False
        '
        'Tlp_Ponto_Notavel_Laudo_Dmv_Action
        '
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.ColumnCount = 1
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.Controls.Add(Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv, 0, 0)
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.Controls.Add(Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv, 0, 1)
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.Name = "Tlp_Ponto_Notavel_Laudo_Dmv_Action"
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.RowCount = 2
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.Size = New System.Drawing.Size(41, 99)
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.TabIndex = 0
        '
        'Pnl_Laudo_Almox_Dados
        '
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Id_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Id_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Btn_Localiza_Outro_Laudo)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Tipo_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Ds_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Sub_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Laudo)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Data_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Data_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Sub_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Data_Apontamento_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Tipo_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Data_Apontamento_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Laudo_Almox_Dados.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Laudo_Almox_Dados.Margin = New System.Windows.Forms.Padding(1)
        Me.Pnl_Laudo_Almox_Dados.Name = "Pnl_Laudo_Almox_Dados"
        Me.Pnl_Laudo_Almox_Dados.Size = New System.Drawing.Size(937, 59)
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
        Me.Txt_Id_Ordem_Laudo_Almox.TabIndex = 14
        Me.Txt_Id_Ordem_Laudo_Almox.TabStop = False
        Me.Txt_Id_Ordem_Laudo_Almox.Text = "0"
        Me.Txt_Id_Ordem_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Ordem_Laudo_Almox.Visible = False
        '
        'Lbl_Tipo_Ordem_Laudo_Almox
        '
        Me.Lbl_Tipo_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Location = New System.Drawing.Point(677, 36)
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Name = "Lbl_Tipo_Ordem_Laudo_Almox"
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Ordem_Laudo_Almox.TabIndex = 12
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
        Me.Lbl_Sub_Ordem_Laudo_Almox.TabIndex = 10
        Me.Lbl_Sub_Ordem_Laudo_Almox.Text = "Sub-Ordem:"
        Me.Lbl_Sub_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ordem_Laudo_Almox
        '
        Me.Lbl_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ordem_Laudo_Almox.Location = New System.Drawing.Point(262, 36)
        Me.Lbl_Ordem_Laudo_Almox.Name = "Lbl_Ordem_Laudo_Almox"
        Me.Lbl_Ordem_Laudo_Almox.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Ordem_Laudo_Almox.TabIndex = 8
        Me.Lbl_Ordem_Laudo_Almox.Text = "Ordem:"
        Me.Lbl_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Txt_Data_Laudo_Almox.TabIndex = 5
        Me.Txt_Data_Laudo_Almox.TabStop = False
        Me.Txt_Data_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Laudo_Almox
        '
        Me.Lbl_Data_Laudo_Almox.AutoSize = True
        Me.Lbl_Data_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Laudo_Almox.Location = New System.Drawing.Point(6, 36)
        Me.Lbl_Data_Laudo_Almox.Name = "Lbl_Data_Laudo_Almox"
        Me.Lbl_Data_Laudo_Almox.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Data_Laudo_Almox.TabIndex = 4
        Me.Lbl_Data_Laudo_Almox.Text = "Lancto:"
        Me.Lbl_Data_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Txt_Sub_Ordem_Laudo_Almox.TabIndex = 11
        Me.Txt_Sub_Ordem_Laudo_Almox.TabStop = False
        '
        'Lbl_Data_Apontamento_Laudo_Almox
        '
        Me.Lbl_Data_Apontamento_Laudo_Almox.AutoSize = True
        Me.Lbl_Data_Apontamento_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Apontamento_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Apontamento_Laudo_Almox.Location = New System.Drawing.Point(132, 36)
        Me.Lbl_Data_Apontamento_Laudo_Almox.Name = "Lbl_Data_Apontamento_Laudo_Almox"
        Me.Lbl_Data_Apontamento_Laudo_Almox.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Data_Apontamento_Laudo_Almox.TabIndex = 6
        Me.Lbl_Data_Apontamento_Laudo_Almox.Text = "Apont.:"
        Me.Lbl_Data_Apontamento_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Txt_Tipo_Ordem_Laudo_Almox.TabIndex = 13
        Me.Txt_Tipo_Ordem_Laudo_Almox.TabStop = False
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
        Me.Txt_Data_Apontamento_Laudo_Almox.TabIndex = 7
        Me.Txt_Data_Apontamento_Laudo_Almox.TabStop = False
        Me.Txt_Data_Apontamento_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Txt_Ordem_Laudo_Almox.TabIndex = 9
        Me.Txt_Ordem_Laudo_Almox.TabStop = False
        '
        'Pnl_Laudo_Almox_Total
        '
        Me.Pnl_Laudo_Almox_Total.Controls.Add(Me.TextBox1)
        Me.Pnl_Laudo_Almox_Total.Controls.Add(Me.TextBox2)
        Me.Pnl_Laudo_Almox_Total.Controls.Add(Me.Label2)
        Me.Pnl_Laudo_Almox_Total.Controls.Add(Me.Label1)
        Me.Pnl_Laudo_Almox_Total.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Pnl_Laudo_Almox_Total.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Pnl_Laudo_Almox_Total.Location = New System.Drawing.Point(0, 252)
        Me.Pnl_Laudo_Almox_Total.Name = "Pnl_Laudo_Almox_Total"
        Me.Pnl_Laudo_Almox_Total.Size = New System.Drawing.Size(937, 28)
        Me.Pnl_Laudo_Almox_Total.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox1.Location = New System.Drawing.Point(802, 3)
        Me.TextBox1.MaxLength = 17
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(130, 23)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "0,00000"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox2.Location = New System.Drawing.Point(594, 3)
        Me.TextBox2.MaxLength = 17
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(130, 23)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "0,00"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(513, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Total Metros:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(724, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Total Quilos:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados_Tpg_Validacao
        '
        Me.Tcl_Dados_Tpg_Validacao.AutoScroll = True
        Me.Tcl_Dados_Tpg_Validacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Validacao.Controls.Add(Me.Tlp_Validacao)
        Me.Tcl_Dados_Tpg_Validacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Validacao.Name = "Tcl_Dados_Tpg_Validacao"
        Me.Tcl_Dados_Tpg_Validacao.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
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
        Me.Tlp_Validacao.Location = New System.Drawing.Point(3, 0)
        Me.Tlp_Validacao.Margin = New System.Windows.Forms.Padding(0)
        Me.Tlp_Validacao.Name = "Tlp_Validacao"
        Me.Tlp_Validacao.RowCount = 2
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao.Size = New System.Drawing.Size(937, 561)
        Me.Tlp_Validacao.TabIndex = 0
        '
        'Tlp_Validacao_Requisicao
        '
        Me.Tlp_Validacao_Requisicao.ColumnCount = 1
        Me.Tlp_Validacao_Requisicao.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Validacao_Requisicao.Controls.Add(Me.Dwg_Valida_Total_Instalar, 0, 0)
        Me.Tlp_Validacao_Requisicao.Controls.Add(Me.Txt_Analise_Requisicao, 0, 1)
        Me.Tlp_Validacao_Requisicao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao_Requisicao.Location = New System.Drawing.Point(0, 280)
        Me.Tlp_Validacao_Requisicao.Margin = New System.Windows.Forms.Padding(0)
        Me.Tlp_Validacao_Requisicao.Name = "Tlp_Validacao_Requisicao"
        Me.Tlp_Validacao_Requisicao.RowCount = 2
        Me.Tlp_Validacao_Requisicao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Requisicao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Requisicao.Size = New System.Drawing.Size(937, 281)
        Me.Tlp_Validacao_Requisicao.TabIndex = 1
        '
        'Dwg_Valida_Total_Instalar
        '
        Me.Dwg_Valida_Total_Instalar.AllowUserToOrderColumns = True
        Me.Dwg_Valida_Total_Instalar.AllowUserToResizeRows = False
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Valida_Total_Instalar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle28
        Me.Dwg_Valida_Total_Instalar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Instalar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Valida_Total_Instalar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Valida_Total_Instalar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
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
        Me.Dwg_Valida_Total_Instalar.Size = New System.Drawing.Size(931, 134)
        Me.Dwg_Valida_Total_Instalar.TabIndex = 0
        Me.Dwg_Valida_Total_Instalar.TabStop = False
        '
        'Txt_Analise_Requisicao
        '
        Me.Txt_Analise_Requisicao.AcceptsReturn = True
        Me.Txt_Analise_Requisicao.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Requisicao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Requisicao.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Analise_Requisicao.Location = New System.Drawing.Point(3, 143)
        Me.Txt_Analise_Requisicao.Multiline = True
        Me.Txt_Analise_Requisicao.Name = "Txt_Analise_Requisicao"
        Me.Txt_Analise_Requisicao.ReadOnly = True
        Me.Txt_Analise_Requisicao.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Requisicao.Size = New System.Drawing.Size(931, 135)
        Me.Txt_Analise_Requisicao.TabIndex = 1
        Me.Txt_Analise_Requisicao.TabStop = False
        '
        'Tlp_Validacao_Laudo
        '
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
        Me.Tlp_Validacao_Laudo.Size = New System.Drawing.Size(937, 280)
        Me.Tlp_Validacao_Laudo.TabIndex = 0
        '
        'Txt_Analise_Laudo
        '
        Me.Txt_Analise_Laudo.AcceptsReturn = True
        Me.Txt_Analise_Laudo.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Laudo.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Analise_Laudo.Location = New System.Drawing.Point(3, 143)
        Me.Txt_Analise_Laudo.Multiline = True
        Me.Txt_Analise_Laudo.Name = "Txt_Analise_Laudo"
        Me.Txt_Analise_Laudo.ReadOnly = True
        Me.Txt_Analise_Laudo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Laudo.Size = New System.Drawing.Size(931, 134)
        Me.Txt_Analise_Laudo.TabIndex = 1
        Me.Txt_Analise_Laudo.TabStop = False
        '
        'Dwg_Valida_Total_Retirar
        '
        Me.Dwg_Valida_Total_Retirar.AllowUserToOrderColumns = True
        Me.Dwg_Valida_Total_Retirar.AllowUserToResizeRows = False
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Valida_Total_Retirar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle30
        Me.Dwg_Valida_Total_Retirar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Retirar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Valida_Total_Retirar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Valida_Total_Retirar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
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
        Me.Dwg_Valida_Total_Retirar.Size = New System.Drawing.Size(931, 134)
        Me.Dwg_Valida_Total_Retirar.TabIndex = 0
        Me.Dwg_Valida_Total_Retirar.TabStop = False
        '
        'Tcl_Dados_Tpg_Laudo
        '
        Me.Tcl_Dados_Tpg_Laudo.AutoScroll = True
        Me.Tcl_Dados_Tpg_Laudo.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Laudo.Controls.Add(Me.Txt_Parecer)
        Me.Tcl_Dados_Tpg_Laudo.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Laudo.Name = "Tcl_Dados_Tpg_Laudo"
        Me.Tcl_Dados_Tpg_Laudo.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Tcl_Dados_Tpg_Laudo.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Laudo.TabIndex = 3
        Me.Tcl_Dados_Tpg_Laudo.Text = "Laudo Técnico"
        '
        'Txt_Parecer
        '
        Me.Txt_Parecer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Parecer.Location = New System.Drawing.Point(3, 0)
        Me.Txt_Parecer.MaxLength = 255
        Me.Txt_Parecer.Multiline = True
        Me.Txt_Parecer.Name = "Txt_Parecer"
        Me.Txt_Parecer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Parecer.Size = New System.Drawing.Size(937, 561)
        Me.Txt_Parecer.TabIndex = 0
        '
        'Pnl_Margin
        '
        Me.Pnl_Margin.Controls.Add(Me.Tcl_Dados)
        Me.Pnl_Margin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Margin.Location = New System.Drawing.Point(0, 54)
        Me.Pnl_Margin.Name = "Pnl_Margin"
        Me.Pnl_Margin.Padding = New System.Windows.Forms.Padding(3)
        Me.Pnl_Margin.Size = New System.Drawing.Size(954, 595)
        Me.Pnl_Margin.TabIndex = 1
        '
        'Frm_Movimento_Ponto_Notavel_Dmv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(954, 671)
        Me.Controls.Add(Me.Pnl_Margin)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(970, 710)
        Me.Name = "Frm_Movimento_Ponto_Notavel_Dmv"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Movimento do Ponto Notável"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Ponto_Notavel_Retirar.ResumeLayout(False)
        Me.Gbx_Ponto_Notavel_Retirar.PerformLayout()
        Me.Gbx_Ponto_Notavel_Instalar.ResumeLayout(False)
        Me.Gbx_Ponto_Notavel_Instalar.PerformLayout()
        Me.Gbx_Tipo_Pnt_Causas.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Causas.PerformLayout()
        Me.Gbx_Os_Comercial.ResumeLayout(False)
        Me.Gbx_Os_Comercial.PerformLayout()
        Me.Gbx_Tipo_Pnt_Movimento.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Movimento.PerformLayout()
        Me.Gbx_Tipo_Pnt_Mov_Clas.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Mov_Clas.PerformLayout()
        Me.Gbx_Pat.ResumeLayout(False)
        Me.Gbx_Pat.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tlp_Ponto_Notavel_Instalar.ResumeLayout(False)
        Me.Tlp_Ponto_Notavel_Instalar_Action.ResumeLayout(False)
        Me.Tlp_Ponto_Notavel_Instalar_Action.PerformLayout()
        CType(Me.Dwg_Ponto_Notavel_Instalar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tlp_Ponto_Notavel_Retirar.ResumeLayout(False)
        Me.Tlp_Ponto_Notavel_Retirar_Action.ResumeLayout(False)
        Me.Tlp_Ponto_Notavel_Retirar_Action.PerformLayout()
        CType(Me.Dwg_Ponto_Notavel_Retirar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Almoxarifado.ResumeLayout(False)
        Me.Tlp_Almoxarifado.ResumeLayout(False)
        Me.Pnl_Saida_Almox.ResumeLayout(False)
        Me.Tlp_Ponto_Notavel_Saida_Dmv.ResumeLayout(False)
        Me.Tlp_Ponto_Notavel_Saida_Dmv_Action.ResumeLayout(False)
        Me.Tlp_Ponto_Notavel_Saida_Dmv_Action.PerformLayout()
        CType(Me.Dwg_Ponto_Notavel_Saida_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_Saida_Almox_Total.ResumeLayout(False)
        Me.Pnl_Saida_Almox_Total.PerformLayout()
        Me.Pnl_Saida_Almox_Dados.ResumeLayout(False)
        Me.Pnl_Saida_Almox_Dados.PerformLayout()
        Me.Pnl_Laudo_Almox.ResumeLayout(False)
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.ResumeLayout(False)
        CType(Me.Dwg_Ponto_Notavel_Laudo_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.ResumeLayout(False)
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.PerformLayout()
        Me.Pnl_Laudo_Almox_Dados.ResumeLayout(False)
        Me.Pnl_Laudo_Almox_Dados.PerformLayout()
        Me.Pnl_Laudo_Almox_Total.ResumeLayout(False)
        Me.Pnl_Laudo_Almox_Total.PerformLayout()
        Me.Tcl_Dados_Tpg_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao_Requisicao.ResumeLayout(False)
        Me.Tlp_Validacao_Requisicao.PerformLayout()
        CType(Me.Dwg_Valida_Total_Instalar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tlp_Validacao_Laudo.ResumeLayout(False)
        Me.Tlp_Validacao_Laudo.PerformLayout()
        CType(Me.Dwg_Valida_Total_Retirar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Laudo.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Laudo.PerformLayout()
        Me.Pnl_Margin.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
