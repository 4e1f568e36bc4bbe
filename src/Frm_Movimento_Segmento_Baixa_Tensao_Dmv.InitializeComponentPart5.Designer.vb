Partial Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Dim dataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        '
        'Lbl_Saida
        '
        Me.Lbl_Saida.TabIndex = 0
        Me.Lbl_Saida.Text = "Req.:"
        Me.Lbl_Saida.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Lbl_Tipo_Ordem_Saida_Almox
        '
        Me.Lbl_Tipo_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Tipo_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Tipo_Ordem_Saida_Almox.Location = New System.Drawing.Point(677, 36)
        Me.Lbl_Tipo_Ordem_Saida_Almox.Name = "Lbl_Tipo_Ordem_Saida_Almox"
        Me.Lbl_Tipo_Ordem_Saida_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Ordem_Saida_Almox.TabIndex = 12
        Me.Lbl_Tipo_Ordem_Saida_Almox.Text = "Tipo:"
        Me.Lbl_Tipo_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Txt_Ds_Saida_Almox
        '
        Me.Txt_Ds_Saida_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Saida_Almox.Location = New System.Drawing.Point(209, 3)
        Me.Txt_Ds_Saida_Almox.MaxLength = 255
        Me.Txt_Ds_Saida_Almox.Name = "Txt_Ds_Saida_Almox"
        Me.Txt_Ds_Saida_Almox.ReadOnly = True
        Me.Txt_Ds_Saida_Almox.Size = New System.Drawing.Size(723, 23)
        Me.Txt_Ds_Saida_Almox.TabIndex = 3
        Me.Txt_Ds_Saida_Almox.TabStop = False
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
        'Lbl_Sub_Ordem_Saida_Almox
        '
        Me.Lbl_Sub_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Sub_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sub_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Sub_Ordem_Saida_Almox.Location = New System.Drawing.Point(457, 36)
        Me.Lbl_Sub_Ordem_Saida_Almox.Name = "Lbl_Sub_Ordem_Saida_Almox"
        Me.Lbl_Sub_Ordem_Saida_Almox.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Sub_Ordem_Saida_Almox.TabIndex = 10
        Me.Lbl_Sub_Ordem_Saida_Almox.Text = "Sub-Ordem:"
        Me.Lbl_Sub_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Txt_Sub_Ordem_Saida_Almox
        '
        Me.Txt_Sub_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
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
        'Pnl_Laudo_Almox
        '
        Me.Pnl_Laudo_Almox.Controls.Add(Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv)
        Me.Pnl_Laudo_Almox.Controls.Add(Me.Pnl_Laudo_Almox_Dados)
        Me.Pnl_Laudo_Almox.Controls.Add(Me.Pnl_Laudo_Almox_Total)
        Me.Pnl_Laudo_Almox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Laudo_Almox.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Laudo_Almox.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Laudo_Almox.Name = "Pnl_Laudo_Almox"
        Me.Pnl_Laudo_Almox.Size = New System.Drawing.Size(934, 277)
        Me.Pnl_Laudo_Almox.TabIndex = 0
        '
        'Tlp_Segmento_Baixa_Tensao_Laudo_Dmv
        '
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.ColumnCount = 2
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.Controls.Add(Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv, 1, 0)
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.Controls.Add(Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action, 0, 0)
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.Location = New System.Drawing.Point(0, 59)
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.Name = "Tlp_Segmento_Baixa_Tensao_Laudo_Dmv"
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.RowCount = 1
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.Size = New System.Drawing.Size(934, 190)
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.TabIndex = 1
        '
        'Dwg_Segmento_Baixa_Tensao_Laudo_Dmv
        '
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.AllowUserToResizeRows = False
        dataGridViewCellStyle7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle7
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        dataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        dataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle8
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.Location = New System.Drawing.Point(47, 0)
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.Name = "Dwg_Segmento_Baixa_Tensao_Laudo_Dmv"
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.ReadOnly = True
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.RowHeadersVisible = False
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.ShowCellToolTips = False
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.Size = New System.Drawing.Size(887, 190)
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.TabIndex = 1
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.TabStop = False
        '
        'Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action
        '
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action.ColumnCount = 1
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action.Controls.Add(Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv, 0, 0)
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action.Controls.Add(Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv, 0, 1)
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action.Name = "Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action"
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action.RowCount = 2
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action.Size = New System.Drawing.Size(41, 99)
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action.TabIndex = 0
        '
        'Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv
        '
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.AutoSize = True
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.Name = "Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv"
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.TabIndex = 0
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.TabStop = False
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv
        '
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.AutoSize = True
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.Name = "Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv"
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.TabIndex = 1
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.TabStop = False
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.UseVisualStyleBackColor = True
        '
        'Pnl_Laudo_Almox_Dados
        '
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Btn_Localiza_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Id_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Laudo)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Id_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Ds_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Tipo_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Btn_Localiza_Outro_Laudo)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Sub_Ordem_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Txt_Data_Laudo_Almox)
        Me.Pnl_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Ordem_Laudo_Almox)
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
        Me.Pnl_Laudo_Almox_Dados.Size = New System.Drawing.Size(934, 59)
        Me.Pnl_Laudo_Almox_Dados.TabIndex = 0
        '
        'Txt_Id_Laudo_Almox
        '
        Me.Txt_Id_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Laudo_Almox.Location = New System.Drawing.Point(54, 3)
        Me.Txt_Id_Laudo_Almox.MaxLength = 20
        Me.Txt_Id_Laudo_Almox.Name = "Txt_Id_Laudo_Almox"
        Me.Txt_Id_Laudo_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Laudo_Almox.TabIndex = 1
        Me.Txt_Id_Laudo_Almox.Text = "0"
        Me.Txt_Id_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'Txt_Ds_Laudo_Almox
        '
        Me.Txt_Ds_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Laudo_Almox.Location = New System.Drawing.Point(234, 3)
        Me.Txt_Ds_Laudo_Almox.MaxLength = 255
        Me.Txt_Ds_Laudo_Almox.Name = "Txt_Ds_Laudo_Almox"
        Me.Txt_Ds_Laudo_Almox.ReadOnly = True
        Me.Txt_Ds_Laudo_Almox.Size = New System.Drawing.Size(698, 23)
        Me.Txt_Ds_Laudo_Almox.TabIndex = 3
        Me.Txt_Ds_Laudo_Almox.TabStop = False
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
        'Btn_Localiza_Outro_Laudo
        '
        Me.Btn_Localiza_Outro_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outro_Laudo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Localiza_Outro_Laudo.Image = My.Resources.Resources._22
        Me.Btn_Localiza_Outro_Laudo.Location = New System.Drawing.Point(185, 3)
        Me.Btn_Localiza_Outro_Laudo.Name = "Btn_Localiza_Outro_Laudo"
        Me.Btn_Localiza_Outro_Laudo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outro_Laudo.TabIndex = 2
        Me.Btn_Localiza_Outro_Laudo.UseVisualStyleBackColor = True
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
        Me.Pnl_Laudo_Almox_Total.Location = New System.Drawing.Point(0, 249)
        Me.Pnl_Laudo_Almox_Total.Name = "Pnl_Laudo_Almox_Total"
        Me.Pnl_Laudo_Almox_Total.Size = New System.Drawing.Size(934, 28)
        Me.Pnl_Laudo_Almox_Total.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox2.Location = New System.Drawing.Point(577, 3)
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
        Me.Label2.Location = New System.Drawing.Point(496, 7)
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
        Me.Label1.Location = New System.Drawing.Point(707, 7)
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
        Me.Tlp_Validacao.Size = New System.Drawing.Size(934, 555)
        Me.Tlp_Validacao.TabIndex = 0
        '
        'Tlp_Validacao_Requisicao
        '
        Me.Tlp_Validacao_Requisicao.ColumnCount = 1
        Me.Tlp_Validacao_Requisicao.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Validacao_Requisicao.Controls.Add(Me.Dwg_Valida_Total_Instalar, 0, 0)
        Me.Tlp_Validacao_Requisicao.Controls.Add(Me.Txt_Analise_Requisicao, 0, 1)
        Me.Tlp_Validacao_Requisicao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao_Requisicao.Location = New System.Drawing.Point(0, 277)
        Me.Tlp_Validacao_Requisicao.Margin = New System.Windows.Forms.Padding(0)
        Me.Tlp_Validacao_Requisicao.Name = "Tlp_Validacao_Requisicao"
        Me.Tlp_Validacao_Requisicao.RowCount = 2
        Me.Tlp_Validacao_Requisicao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Requisicao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Requisicao.Size = New System.Drawing.Size(934, 278)
        Me.Tlp_Validacao_Requisicao.TabIndex = 1
        '
        'Dwg_Valida_Total_Instalar
        '
        Me.Dwg_Valida_Total_Instalar.AllowUserToOrderColumns = True
        Me.Dwg_Valida_Total_Instalar.AllowUserToResizeRows = False
        dataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Valida_Total_Instalar.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle9
        Me.Dwg_Valida_Total_Instalar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Instalar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Valida_Total_Instalar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        dataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        dataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Valida_Total_Instalar.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle10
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
        Me.Txt_Analise_Requisicao.Size = New System.Drawing.Size(928, 133)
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
        Me.Tlp_Validacao_Laudo.Size = New System.Drawing.Size(934, 277)
        Me.Tlp_Validacao_Laudo.TabIndex = 0
        '
        'Txt_Analise_Laudo
        '
        Me.Txt_Analise_Laudo.AcceptsReturn = True
        Me.Txt_Analise_Laudo.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Laudo.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Analise_Laudo.Location = New System.Drawing.Point(3, 141)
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
        dataGridViewCellStyle11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Valida_Total_Retirar.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle11
        Me.Dwg_Valida_Total_Retirar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Retirar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Valida_Total_Retirar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        dataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        dataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Valida_Total_Retirar.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle12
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
        Me.Dwg_Valida_Total_Retirar.Size = New System.Drawing.Size(928, 132)
        Me.Dwg_Valida_Total_Retirar.TabIndex = 0
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(3, 3)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(948, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
        '
        'Tsp_Barra_Opcoes_Tsb_Novo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Image = My.Resources.Resources.add
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Name = "Tsp_Barra_Opcoes_Tsb_Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Size = New System.Drawing.Size(40, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Text = "&Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Salvar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Image = My.Resources.Resources.accept
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Name = "Tsp_Barra_Opcoes_Tsb_Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Size = New System.Drawing.Size(42, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text = "&Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Excluir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = False
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Image = My.Resources.Resources.remove
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Name = "Tsp_Barra_Opcoes_Tsb_Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text = "&Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Localizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Image = My.Resources.Resources.search
    End Sub
End Class
