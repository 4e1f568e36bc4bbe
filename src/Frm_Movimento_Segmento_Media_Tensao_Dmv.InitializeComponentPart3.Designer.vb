Partial Class Frm_Movimento_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.Location = New System.Drawing.Point(47, 0)
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.Name = "Dwg_Segmento_Media_Tensao_Saida_Dmv"
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.ReadOnly = True
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.RowHeadersVisible = False
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.ShowCellToolTips = False
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.Size = New System.Drawing.Size(887, 190)
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.TabIndex = 1
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.TabStop = False
        '
        'Pnl_Saida_Almox_Total
        '
        Me.Pnl_Saida_Almox_Total.Controls.Add(Me.TextBox3)
        Me.Pnl_Saida_Almox_Total.Controls.Add(Me.TextBox4)
        Me.Pnl_Saida_Almox_Total.Controls.Add(Me.Label3)
        Me.Pnl_Saida_Almox_Total.Controls.Add(Me.Label4)
        Me.Pnl_Saida_Almox_Total.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Pnl_Saida_Almox_Total.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Pnl_Saida_Almox_Total.Location = New System.Drawing.Point(0, 250)
        Me.Pnl_Saida_Almox_Total.Name = "Pnl_Saida_Almox_Total"
        Me.Pnl_Saida_Almox_Total.Size = New System.Drawing.Size(934, 28)
        Me.Pnl_Saida_Almox_Total.TabIndex = 2
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox3.Location = New System.Drawing.Point(785, 3)
        Me.TextBox3.MaxLength = 17
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(130, 23)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "0,00000"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox4.Location = New System.Drawing.Point(577, 3)
        Me.TextBox4.MaxLength = 17
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(130, 23)
        Me.TextBox4.TabIndex = 1
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "0,00"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(496, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Total Metros:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(707, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Total Quilos:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Pnl_Saida_Almox_Dados
        '
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Btn_Localiza_Outra_Saida)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Id_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Id_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Saida)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Data_Requisicao_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Data_Requisicao_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Data_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Tipo_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Data_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Ds_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Sub_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Tipo_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Sub_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Saida_Almox_Dados.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Saida_Almox_Dados.Margin = New System.Windows.Forms.Padding(1)
        Me.Pnl_Saida_Almox_Dados.Name = "Pnl_Saida_Almox_Dados"
        Me.Pnl_Saida_Almox_Dados.Size = New System.Drawing.Size(934, 60)
        Me.Pnl_Saida_Almox_Dados.TabIndex = 0
        '
        'Btn_Localiza_Outra_Saida
        '
        Me.Btn_Localiza_Outra_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outra_Saida.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Localiza_Outra_Saida.Image = My.Resources.Resources._22
        Me.Btn_Localiza_Outra_Saida.Location = New System.Drawing.Point(185, 3)
        Me.Btn_Localiza_Outra_Saida.Name = "Btn_Localiza_Outra_Saida"
        Me.Btn_Localiza_Outra_Saida.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outra_Saida.TabIndex = 2
        Me.Btn_Localiza_Outra_Saida.UseVisualStyleBackColor = True
        '
        'Txt_Id_Ordem_Saida_Almox
        '
        Me.Txt_Id_Ordem_Saida_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Id_Ordem_Saida_Almox.Location = New System.Drawing.Point(905, 32)
        Me.Txt_Id_Ordem_Saida_Almox.MaxLength = 20
        Me.Txt_Id_Ordem_Saida_Almox.Name = "Txt_Id_Ordem_Saida_Almox"
        Me.Txt_Id_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Id_Ordem_Saida_Almox.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Id_Ordem_Saida_Almox.TabIndex = 14
        Me.Txt_Id_Ordem_Saida_Almox.TabStop = False
        Me.Txt_Id_Ordem_Saida_Almox.Text = "0"
        Me.Txt_Id_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Ordem_Saida_Almox.Visible = False
        '
        'Txt_Id_Saida_Almox
        '
        Me.Txt_Id_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Saida_Almox.Location = New System.Drawing.Point(54, 3)
        Me.Txt_Id_Saida_Almox.MaxLength = 20
        Me.Txt_Id_Saida_Almox.Name = "Txt_Id_Saida_Almox"
        Me.Txt_Id_Saida_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Saida_Almox.TabIndex = 1
        Me.Txt_Id_Saida_Almox.Text = "0"
        Me.Txt_Id_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Saida
        '
        Me.Lbl_Saida.AutoSize = True
        Me.Lbl_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Saida.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lbl_Saida.Location = New System.Drawing.Point(6, 7)
        Me.Lbl_Saida.Name = "Lbl_Saida"
        Me.Lbl_Saida.Size = New System.Drawing.Size(33, 15)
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
        Me.Pnl_Laudo_Almox.Controls.Add(Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv)
        Me.Pnl_Laudo_Almox.Controls.Add(Me.Pnl_Laudo_Almox_Dados)
        Me.Pnl_Laudo_Almox.Controls.Add(Me.Pnl_Laudo_Almox_Total)
        Me.Pnl_Laudo_Almox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Laudo_Almox.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Laudo_Almox.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Laudo_Almox.Name = "Pnl_Laudo_Almox"
        Me.Pnl_Laudo_Almox.Size = New System.Drawing.Size(934, 277)
        Me.Pnl_Laudo_Almox.TabIndex = 0
        '
        'Tlp_Segmento_Media_Tensao_Laudo_Dmv
        '
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.ColumnCount = 2
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.Controls.Add(Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv, 1, 0)
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.Controls.Add(Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action, 0, 0)
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.Location = New System.Drawing.Point(0, 59)
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.Name = "Tlp_Segmento_Media_Tensao_Laudo_Dmv"
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.RowCount = 1
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.Size = New System.Drawing.Size(934, 190)
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.TabIndex = 1
        '
        'Dwg_Segmento_Media_Tensao_Laudo_Dmv
        '
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.Location = New System.Drawing.Point(47, 0)
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.Name = "Dwg_Segmento_Media_Tensao_Laudo_Dmv"
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.ReadOnly = True
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.RowHeadersVisible = False
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.ShowCellToolTips = False
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.Size = New System.Drawing.Size(887, 190)
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.TabIndex = 1
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.TabStop = False
        '
        'Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action
        '
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.ColumnCount = 1
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.Controls.Add(Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv, 0, 0)
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.Controls.Add(Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv, 0, 1)
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.Name = "Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action"
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.RowCount = 2
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.Size = New System.Drawing.Size(41, 99)
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.TabIndex = 0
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
        Me.Txt_Id_Ordem_Laudo_Almox.TabIndex = 15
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
        Me.Txt_Ds_Laudo_Almox.TabIndex = 4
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
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox1.Location = New System.Drawing.Point(785, 3)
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
        'Lbl_Vl_Total_Kg_Neutro_Old
        '
        Me.Lbl_Vl_Total_Kg_Neutro_Old.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Location = New System.Drawing.Point(550, 116)
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Name = "Lbl_Vl_Total_Kg_Neutro_Old"
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Vl_Total_Kg_Neutro_Old.TabIndex = 28
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Text = "Neutro(Kg):"
        Me.Lbl_Vl_Total_Kg_Neutro_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Kg_Neutro_Old
        '
        Me.Txt_Vl_Total_Kg_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Neutro_Old.Location = New System.Drawing.Point(621, 112)
        Me.Txt_Vl_Total_Kg_Neutro_Old.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Neutro_Old.Name = "Txt_Vl_Total_Kg_Neutro_Old"
        Me.Txt_Vl_Total_Kg_Neutro_Old.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Neutro_Old.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Neutro_Old.TabIndex = 29
        Me.Txt_Vl_Total_Kg_Neutro_Old.TabStop = False
        Me.Txt_Vl_Total_Kg_Neutro_Old.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Neutro_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Total_Kg_Fase_Old
        '
        Me.Lbl_Vl_Total_Kg_Fase_Old.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Fase_Old.Location = New System.Drawing.Point(376, 116)
        Me.Lbl_Vl_Total_Kg_Fase_Old.Name = "Lbl_Vl_Total_Kg_Fase_Old"
        Me.Lbl_Vl_Total_Kg_Fase_Old.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Vl_Total_Kg_Fase_Old.TabIndex = 26
        Me.Lbl_Vl_Total_Kg_Fase_Old.Text = "Fase(Kg):"
        Me.Lbl_Vl_Total_Kg_Fase_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Kg_Fase_Old
        '
        Me.Txt_Vl_Total_Kg_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Fase_Old.Location = New System.Drawing.Point(433, 112)
        Me.Txt_Vl_Total_Kg_Fase_Old.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Fase_Old.Name = "Txt_Vl_Total_Kg_Fase_Old"
        Me.Txt_Vl_Total_Kg_Fase_Old.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Fase_Old.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Fase_Old.TabIndex = 27
        Me.Txt_Vl_Total_Kg_Fase_Old.TabStop = False
        Me.Txt_Vl_Total_Kg_Fase_Old.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Fase_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Total_Comprimento_Old
        '
        Me.Lbl_Vl_Total_Comprimento_Old.AutoSize = True
        Me.Lbl_Vl_Total_Comprimento_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Comprimento_Old.Location = New System.Drawing.Point(207, 116)
        Me.Lbl_Vl_Total_Comprimento_Old.Name = "Lbl_Vl_Total_Comprimento_Old"
        Me.Lbl_Vl_Total_Comprimento_Old.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Vl_Total_Comprimento_Old.TabIndex = 24
        Me.Lbl_Vl_Total_Comprimento_Old.Text = "Total:"
        Me.Lbl_Vl_Total_Comprimento_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Comprimento_Old
        '
        Me.Txt_Vl_Total_Comprimento_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Total_Comprimento_Old.Location = New System.Drawing.Point(244, 112)
        Me.Txt_Vl_Total_Comprimento_Old.MaxLength = 17
        Me.Txt_Vl_Total_Comprimento_Old.Name = "Txt_Vl_Total_Comprimento_Old"
        Me.Txt_Vl_Total_Comprimento_Old.ReadOnly = True
        Me.Txt_Vl_Total_Comprimento_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Total_Comprimento_Old.TabIndex = 25
        Me.Txt_Vl_Total_Comprimento_Old.TabStop = False
        Me.Txt_Vl_Total_Comprimento_Old.Text = "0,00"
        Me.Txt_Vl_Total_Comprimento_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Comprimento_Old
        '
        Me.Lbl_Vl_Comprimento_Old.AutoSize = True
        Me.Lbl_Vl_Comprimento_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Comprimento_Old.Location = New System.Drawing.Point(6, 116)
        Me.Lbl_Vl_Comprimento_Old.Name = "Lbl_Vl_Comprimento_Old"
        Me.Lbl_Vl_Comprimento_Old.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Vl_Comprimento_Old.TabIndex = 22
        Me.Lbl_Vl_Comprimento_Old.Text = "Comp.:"
        Me.Lbl_Vl_Comprimento_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Comprimento_Old
        '
        Me.Txt_Vl_Comprimento_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Comprimento_Old.Location = New System.Drawing.Point(73, 112)
        Me.Txt_Vl_Comprimento_Old.MaxLength = 17
        Me.Txt_Vl_Comprimento_Old.Name = "Txt_Vl_Comprimento_Old"
        Me.Txt_Vl_Comprimento_Old.ReadOnly = True
        Me.Txt_Vl_Comprimento_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Comprimento_Old.TabIndex = 23
        Me.Txt_Vl_Comprimento_Old.TabStop = False
        Me.Txt_Vl_Comprimento_Old.Text = "0,00"
        Me.Txt_Vl_Comprimento_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Qt_Fases_Old
        '
        Me.Txt_Qt_Fases_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fases_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fases_Old.Location = New System.Drawing.Point(881, 112)
        Me.Txt_Qt_Fases_Old.MaxLength = 1
        Me.Txt_Qt_Fases_Old.Name = "Txt_Qt_Fases_Old"
        Me.Txt_Qt_Fases_Old.ReadOnly = True
        Me.Txt_Qt_Fases_Old.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fases_Old.TabIndex = 33
        Me.Txt_Qt_Fases_Old.TabStop = False
        Me.Txt_Qt_Fases_Old.Text = "0"
        Me.Txt_Qt_Fases_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Qt_Fases_Old
        '
        Me.Lbl_Qt_Fases_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases_Old.AutoSize = True
        Me.Lbl_Qt_Fases_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases_Old.Location = New System.Drawing.Point(820, 116)
        Me.Lbl_Qt_Fases_Old.Name = "Lbl_Qt_Fases_Old"
        Me.Lbl_Qt_Fases_Old.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases_Old.TabIndex = 32
        Me.Lbl_Qt_Fases_Old.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Qt_Fios_Old
        '
        Me.Txt_Qt_Fios_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fios_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fios_Old.Location = New System.Drawing.Point(795, 112)
        Me.Txt_Qt_Fios_Old.MaxLength = 1
        Me.Txt_Qt_Fios_Old.Name = "Txt_Qt_Fios_Old"
        Me.Txt_Qt_Fios_Old.ReadOnly = True
        Me.Txt_Qt_Fios_Old.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fios_Old.TabIndex = 31
        Me.Txt_Qt_Fios_Old.TabStop = False
        Me.Txt_Qt_Fios_Old.Text = "0"
        Me.Txt_Qt_Fios_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Qt_Fios_Old
        '
        Me.Lbl_Qt_Fios_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fios_Old.AutoSize = True
        Me.Lbl_Qt_Fios_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios_Old.Location = New System.Drawing.Point(738, 116)
        Me.Lbl_Qt_Fios_Old.Name = "Lbl_Qt_Fios_Old"
        Me.Lbl_Qt_Fios_Old.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Qt_Fios_Old.TabIndex = 30
        Me.Lbl_Qt_Fios_Old.Text = "Qtd. Fios:"
        Me.Lbl_Qt_Fios_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Segmento_Condutor_Old
        '
        Me.Txt_Id_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Condutor_Old.Location = New System.Drawing.Point(73, 136)
        Me.Txt_Id_Segmento_Condutor_Old.MaxLength = 20
        Me.Txt_Id_Segmento_Condutor_Old.Name = "Txt_Id_Segmento_Condutor_Old"
        Me.Txt_Id_Segmento_Condutor_Old.ReadOnly = True
        Me.Txt_Id_Segmento_Condutor_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Condutor_Old.TabIndex = 35
        Me.Txt_Id_Segmento_Condutor_Old.TabStop = False
        Me.Txt_Id_Segmento_Condutor_Old.Text = "0"
        Me.Txt_Id_Segmento_Condutor_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Segmento_Condutor_Old
        '
        Me.Txt_Ds_Segmento_Condutor_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Condutor_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Condutor_Old.Location = New System.Drawing.Point(429, 136)
        Me.Txt_Ds_Segmento_Condutor_Old.MaxLength = 255

    End Sub

End Class
