Partial Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Tcl_Dados_Tpg_MCPSE
        '
        Me.Tcl_Dados_Tpg_MCPSE.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Tlp_Mcpse)
        Me.Tcl_Dados_Tpg_MCPSE.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_MCPSE.Name = "Tcl_Dados_Tpg_MCPSE"
        Me.Tcl_Dados_Tpg_MCPSE.Size = New System.Drawing.Size(957, 273)
        Me.Tcl_Dados_Tpg_MCPSE.TabIndex = 4
        Me.Tcl_Dados_Tpg_MCPSE.Text = "Contábil"
        '
        'Tlp_Mcpse
        '
        Me.Tlp_Mcpse.ColumnCount = 1
        Me.Tlp_Mcpse.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Mcpse.Controls.Add(Me.Tlp_Mcpse_Atributos, 0, 1)
        Me.Tlp_Mcpse.Controls.Add(Me.Pnl_Mcpse, 0, 0)
        Me.Tlp_Mcpse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Mcpse.Location = New System.Drawing.Point(0, 0)
        Me.Tlp_Mcpse.Margin = New System.Windows.Forms.Padding(0)
        Me.Tlp_Mcpse.Name = "Tlp_Mcpse"
        Me.Tlp_Mcpse.RowCount = 2
        Me.Tlp_Mcpse.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.Tlp_Mcpse.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Mcpse.Size = New System.Drawing.Size(957, 273)
        Me.Tlp_Mcpse.TabIndex = 0
        '
        'Tlp_Mcpse_Atributos
        '
        Me.Tlp_Mcpse_Atributos.ColumnCount = 2
        Me.Tlp_Mcpse_Atributos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Mcpse_Atributos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Mcpse_Atributos.Controls.Add(Me.Pnl_Mcpse_Atributos_Neutro, 1, 1)
        Me.Tlp_Mcpse_Atributos.Controls.Add(Me.Lbl_Fase, 0, 0)
        Me.Tlp_Mcpse_Atributos.Controls.Add(Me.Pnl_Mcpse_Atributos_Fase, 0, 1)
        Me.Tlp_Mcpse_Atributos.Controls.Add(Me.Lbl_Neutro, 1, 0)
        Me.Tlp_Mcpse_Atributos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Mcpse_Atributos.Location = New System.Drawing.Point(0, 74)
        Me.Tlp_Mcpse_Atributos.Margin = New System.Windows.Forms.Padding(0)
        Me.Tlp_Mcpse_Atributos.Name = "Tlp_Mcpse_Atributos"
        Me.Tlp_Mcpse_Atributos.RowCount = 2
        Me.Tlp_Mcpse_Atributos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.Tlp_Mcpse_Atributos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Mcpse_Atributos.Size = New System.Drawing.Size(957, 199)
        Me.Tlp_Mcpse_Atributos.TabIndex = 1
        '
        'Pnl_Mcpse_Atributos_Neutro
        '
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_Tuc_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Lbl_Tuc_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_Ds_Tuc_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Lbl_Cm_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_Cm_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_Ds_Cm_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Lbl_A1_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_A1_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_Ds_A1_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Lbl_A2_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_A2_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_Ds_A6_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_Ds_A2_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_A6_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Lbl_A3_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Lbl_A6_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_A3_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_Ds_A5_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_Ds_A3_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_A5_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Lbl_A4_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Lbl_A5_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_A4_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Controls.Add(Me.Txt_Ds_A4_Neutro)
        Me.Pnl_Mcpse_Atributos_Neutro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Mcpse_Atributos_Neutro.Location = New System.Drawing.Point(478, 15)
        Me.Pnl_Mcpse_Atributos_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Mcpse_Atributos_Neutro.Name = "Pnl_Mcpse_Atributos_Neutro"
        Me.Pnl_Mcpse_Atributos_Neutro.Size = New System.Drawing.Size(479, 184)
        Me.Pnl_Mcpse_Atributos_Neutro.TabIndex = 3
        '
        'Txt_Tuc_Neutro
        '
        Me.Txt_Tuc_Neutro.Location = New System.Drawing.Point(42, 3)
        Me.Txt_Tuc_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Tuc_Neutro.MaxLength = 3
        Me.Txt_Tuc_Neutro.Name = "Txt_Tuc_Neutro"
        Me.Txt_Tuc_Neutro.ReadOnly = True
        Me.Txt_Tuc_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Tuc_Neutro.TabIndex = 1
        Me.Txt_Tuc_Neutro.TabStop = False
        Me.Txt_Tuc_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tuc_Neutro
        '
        Me.Lbl_Tuc_Neutro.AutoSize = True
        Me.Lbl_Tuc_Neutro.Location = New System.Drawing.Point(5, 7)
        Me.Lbl_Tuc_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_Tuc_Neutro.Name = "Lbl_Tuc_Neutro"
        Me.Lbl_Tuc_Neutro.Size = New System.Drawing.Size(32, 15)
        Me.Lbl_Tuc_Neutro.TabIndex = 0
        Me.Lbl_Tuc_Neutro.Text = "TUC:"
        '
        'Txt_Ds_Tuc_Neutro
        '
        Me.Txt_Ds_Tuc_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tuc_Neutro.Location = New System.Drawing.Point(87, 3)
        Me.Txt_Ds_Tuc_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_Tuc_Neutro.MaxLength = 255
        Me.Txt_Ds_Tuc_Neutro.Name = "Txt_Ds_Tuc_Neutro"
        Me.Txt_Ds_Tuc_Neutro.ReadOnly = True
        Me.Txt_Ds_Tuc_Neutro.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_Tuc_Neutro.TabIndex = 2
        Me.Txt_Ds_Tuc_Neutro.TabStop = False
        '
        'Lbl_Cm_Neutro
        '
        Me.Lbl_Cm_Neutro.AutoSize = True
        Me.Lbl_Cm_Neutro.Location = New System.Drawing.Point(5, 29)
        Me.Lbl_Cm_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_Cm_Neutro.Name = "Lbl_Cm_Neutro"
        Me.Lbl_Cm_Neutro.Size = New System.Drawing.Size(29, 15)
        Me.Lbl_Cm_Neutro.TabIndex = 3
        Me.Lbl_Cm_Neutro.Text = "CM:"
        '
        'Txt_Cm_Neutro
        '
        Me.Txt_Cm_Neutro.Location = New System.Drawing.Point(42, 25)
        Me.Txt_Cm_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Cm_Neutro.MaxLength = 3
        Me.Txt_Cm_Neutro.Name = "Txt_Cm_Neutro"
        Me.Txt_Cm_Neutro.ReadOnly = True
        Me.Txt_Cm_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Cm_Neutro.TabIndex = 4
        Me.Txt_Cm_Neutro.TabStop = False
        Me.Txt_Cm_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Cm_Neutro
        '
        Me.Txt_Ds_Cm_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Cm_Neutro.Location = New System.Drawing.Point(87, 25)
        Me.Txt_Ds_Cm_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_Cm_Neutro.MaxLength = 255
        Me.Txt_Ds_Cm_Neutro.Name = "Txt_Ds_Cm_Neutro"
        Me.Txt_Ds_Cm_Neutro.ReadOnly = True
        Me.Txt_Ds_Cm_Neutro.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_Cm_Neutro.TabIndex = 5
        Me.Txt_Ds_Cm_Neutro.TabStop = False
        '
        'Lbl_A1_Neutro
        '
        Me.Lbl_A1_Neutro.AutoSize = True
        Me.Lbl_A1_Neutro.Location = New System.Drawing.Point(5, 51)
        Me.Lbl_A1_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_A1_Neutro.Name = "Lbl_A1_Neutro"
        Me.Lbl_A1_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A1_Neutro.TabIndex = 6
        Me.Lbl_A1_Neutro.Text = "A1:"
        '
        'Txt_A1_Neutro
        '
        Me.Txt_A1_Neutro.Location = New System.Drawing.Point(42, 47)
        Me.Txt_A1_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_A1_Neutro.MaxLength = 2
        Me.Txt_A1_Neutro.Name = "Txt_A1_Neutro"
        Me.Txt_A1_Neutro.ReadOnly = True
        Me.Txt_A1_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A1_Neutro.TabIndex = 7
        Me.Txt_A1_Neutro.TabStop = False
        Me.Txt_A1_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_A1_Neutro
        '
        Me.Txt_Ds_A1_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A1_Neutro.Location = New System.Drawing.Point(87, 47)
        Me.Txt_Ds_A1_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_A1_Neutro.MaxLength = 255
        Me.Txt_Ds_A1_Neutro.Name = "Txt_Ds_A1_Neutro"
        Me.Txt_Ds_A1_Neutro.ReadOnly = True
        Me.Txt_Ds_A1_Neutro.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_A1_Neutro.TabIndex = 8
        Me.Txt_Ds_A1_Neutro.TabStop = False
        '
        'Lbl_A2_Neutro
        '
        Me.Lbl_A2_Neutro.AutoSize = True
        Me.Lbl_A2_Neutro.Location = New System.Drawing.Point(5, 73)
        Me.Lbl_A2_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_A2_Neutro.Name = "Lbl_A2_Neutro"
        Me.Lbl_A2_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A2_Neutro.TabIndex = 9
        Me.Lbl_A2_Neutro.Text = "A2:"
        '
        'Txt_A2_Neutro
        '
        Me.Txt_A2_Neutro.Location = New System.Drawing.Point(42, 69)
        Me.Txt_A2_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_A2_Neutro.MaxLength = 2
        Me.Txt_A2_Neutro.Name = "Txt_A2_Neutro"
        Me.Txt_A2_Neutro.ReadOnly = True
        Me.Txt_A2_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A2_Neutro.TabIndex = 10
        Me.Txt_A2_Neutro.TabStop = False
        Me.Txt_A2_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_A6_Neutro
        '
        Me.Txt_Ds_A6_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A6_Neutro.Location = New System.Drawing.Point(87, 157)
        Me.Txt_Ds_A6_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_A6_Neutro.MaxLength = 255
        Me.Txt_Ds_A6_Neutro.Name = "Txt_Ds_A6_Neutro"
        Me.Txt_Ds_A6_Neutro.ReadOnly = True
        Me.Txt_Ds_A6_Neutro.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_A6_Neutro.TabIndex = 23
        Me.Txt_Ds_A6_Neutro.TabStop = False
        '
        'Txt_Ds_A2_Neutro
        '
        Me.Txt_Ds_A2_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A2_Neutro.Location = New System.Drawing.Point(87, 69)
        Me.Txt_Ds_A2_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_A2_Neutro.MaxLength = 255
        Me.Txt_Ds_A2_Neutro.Name = "Txt_Ds_A2_Neutro"
        Me.Txt_Ds_A2_Neutro.ReadOnly = True
        Me.Txt_Ds_A2_Neutro.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_A2_Neutro.TabIndex = 11
        Me.Txt_Ds_A2_Neutro.TabStop = False
        '
        'Txt_A6_Neutro
        '
        Me.Txt_A6_Neutro.Location = New System.Drawing.Point(42, 157)
        Me.Txt_A6_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_A6_Neutro.MaxLength = 2
        Me.Txt_A6_Neutro.Name = "Txt_A6_Neutro"
        Me.Txt_A6_Neutro.ReadOnly = True
        Me.Txt_A6_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A6_Neutro.TabIndex = 22
        Me.Txt_A6_Neutro.TabStop = False
        Me.Txt_A6_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A3_Neutro
        '
        Me.Lbl_A3_Neutro.AutoSize = True
        Me.Lbl_A3_Neutro.Location = New System.Drawing.Point(5, 95)
        Me.Lbl_A3_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_A3_Neutro.Name = "Lbl_A3_Neutro"
        Me.Lbl_A3_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A3_Neutro.TabIndex = 12
        Me.Lbl_A3_Neutro.Text = "A3:"
        '
        'Lbl_A6_Neutro
        '
        Me.Lbl_A6_Neutro.AutoSize = True
        Me.Lbl_A6_Neutro.Location = New System.Drawing.Point(5, 161)
        Me.Lbl_A6_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_A6_Neutro.Name = "Lbl_A6_Neutro"
        Me.Lbl_A6_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A6_Neutro.TabIndex = 21
        Me.Lbl_A6_Neutro.Text = "A6:"
        '
        'Txt_A3_Neutro
        '
        Me.Txt_A3_Neutro.Location = New System.Drawing.Point(42, 91)
        Me.Txt_A3_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_A3_Neutro.MaxLength = 2
        Me.Txt_A3_Neutro.Name = "Txt_A3_Neutro"
        Me.Txt_A3_Neutro.ReadOnly = True
        Me.Txt_A3_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A3_Neutro.TabIndex = 13
        Me.Txt_A3_Neutro.TabStop = False
        Me.Txt_A3_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_A5_Neutro
        '
        Me.Txt_Ds_A5_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A5_Neutro.Location = New System.Drawing.Point(87, 135)
        Me.Txt_Ds_A5_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_A5_Neutro.MaxLength = 255
        Me.Txt_Ds_A5_Neutro.Name = "Txt_Ds_A5_Neutro"
        Me.Txt_Ds_A5_Neutro.ReadOnly = True
        Me.Txt_Ds_A5_Neutro.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_A5_Neutro.TabIndex = 20
        Me.Txt_Ds_A5_Neutro.TabStop = False
        '
        'Txt_Ds_A3_Neutro
        '
        Me.Txt_Ds_A3_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A3_Neutro.Location = New System.Drawing.Point(87, 91)
        Me.Txt_Ds_A3_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_A3_Neutro.MaxLength = 255
        Me.Txt_Ds_A3_Neutro.Name = "Txt_Ds_A3_Neutro"
        Me.Txt_Ds_A3_Neutro.ReadOnly = True
        Me.Txt_Ds_A3_Neutro.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_A3_Neutro.TabIndex = 14
        Me.Txt_Ds_A3_Neutro.TabStop = False
        '
        'Txt_A5_Neutro
        '
        Me.Txt_A5_Neutro.Location = New System.Drawing.Point(42, 135)
        Me.Txt_A5_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_A5_Neutro.MaxLength = 2
        Me.Txt_A5_Neutro.Name = "Txt_A5_Neutro"
        Me.Txt_A5_Neutro.ReadOnly = True
        Me.Txt_A5_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A5_Neutro.TabIndex = 19
        Me.Txt_A5_Neutro.TabStop = False
        Me.Txt_A5_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A4_Neutro
        '
        Me.Lbl_A4_Neutro.AutoSize = True
        Me.Lbl_A4_Neutro.Location = New System.Drawing.Point(5, 117)
        Me.Lbl_A4_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_A4_Neutro.Name = "Lbl_A4_Neutro"
        Me.Lbl_A4_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A4_Neutro.TabIndex = 15
        Me.Lbl_A4_Neutro.Text = "A4:"
        '
        'Lbl_A5_Neutro
        '
        Me.Lbl_A5_Neutro.AutoSize = True
        Me.Lbl_A5_Neutro.Location = New System.Drawing.Point(5, 139)
        Me.Lbl_A5_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_A5_Neutro.Name = "Lbl_A5_Neutro"
        Me.Lbl_A5_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A5_Neutro.TabIndex = 18
        Me.Lbl_A5_Neutro.Text = "A5:"
        '
        'Txt_A4_Neutro
        '
        Me.Txt_A4_Neutro.Location = New System.Drawing.Point(42, 113)
        Me.Txt_A4_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_A4_Neutro.MaxLength = 2
        Me.Txt_A4_Neutro.Name = "Txt_A4_Neutro"
        Me.Txt_A4_Neutro.ReadOnly = True
        Me.Txt_A4_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A4_Neutro.TabIndex = 16
        Me.Txt_A4_Neutro.TabStop = False
        Me.Txt_A4_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_A4_Neutro
        '
        Me.Txt_Ds_A4_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A4_Neutro.Location = New System.Drawing.Point(87, 113)
        Me.Txt_Ds_A4_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_A4_Neutro.MaxLength = 255
        Me.Txt_Ds_A4_Neutro.Name = "Txt_Ds_A4_Neutro"
        Me.Txt_Ds_A4_Neutro.ReadOnly = True
        Me.Txt_Ds_A4_Neutro.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_A4_Neutro.TabIndex = 17
        Me.Txt_Ds_A4_Neutro.TabStop = False
        '
        'Lbl_Fase
        '
        Me.Lbl_Fase.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_Fase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lbl_Fase.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_Fase.Name = "Lbl_Fase"
        Me.Lbl_Fase.Size = New System.Drawing.Size(478, 15)
        Me.Lbl_Fase.TabIndex = 0
        Me.Lbl_Fase.Text = "F A S E"
        Me.Lbl_Fase.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_Mcpse_Atributos_Fase
        '
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_Tuc_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Lbl_Tuc_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_Ds_Tuc_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_A1_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_Ds_A1_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_A2_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_Ds_A2_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_A3_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_Ds_A3_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_A4_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_Ds_A4_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_A5_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_Ds_A5_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_A6_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_Ds_A6_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_Cm_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Txt_Ds_Cm_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Lbl_A1_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Lbl_A2_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Lbl_A3_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Lbl_A4_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Lbl_A5_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Lbl_A6_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Controls.Add(Me.Lbl_Cm_Fase)
        Me.Pnl_Mcpse_Atributos_Fase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Mcpse_Atributos_Fase.Location = New System.Drawing.Point(0, 15)
        Me.Pnl_Mcpse_Atributos_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Mcpse_Atributos_Fase.Name = "Pnl_Mcpse_Atributos_Fase"
        Me.Pnl_Mcpse_Atributos_Fase.Size = New System.Drawing.Size(478, 184)
        Me.Pnl_Mcpse_Atributos_Fase.TabIndex = 2
        '
        'Txt_Tuc_Fase
        '
        Me.Txt_Tuc_Fase.Location = New System.Drawing.Point(42, 3)
        Me.Txt_Tuc_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Tuc_Fase.MaxLength = 3
        Me.Txt_Tuc_Fase.Name = "Txt_Tuc_Fase"
        Me.Txt_Tuc_Fase.ReadOnly = True
        Me.Txt_Tuc_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Tuc_Fase.TabIndex = 1
        Me.Txt_Tuc_Fase.TabStop = False
        Me.Txt_Tuc_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tuc_Fase
        '
        Me.Lbl_Tuc_Fase.AutoSize = True
        Me.Lbl_Tuc_Fase.Location = New System.Drawing.Point(5, 7)
        Me.Lbl_Tuc_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_Tuc_Fase.Name = "Lbl_Tuc_Fase"
        Me.Lbl_Tuc_Fase.Size = New System.Drawing.Size(32, 15)
        Me.Lbl_Tuc_Fase.TabIndex = 0
        Me.Lbl_Tuc_Fase.Text = "TUC:"
        '
        'Txt_Ds_Tuc_Fase
        '
        Me.Txt_Ds_Tuc_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tuc_Fase.Location = New System.Drawing.Point(87, 3)
        Me.Txt_Ds_Tuc_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_Tuc_Fase.MaxLength = 255
        Me.Txt_Ds_Tuc_Fase.Name = "Txt_Ds_Tuc_Fase"
        Me.Txt_Ds_Tuc_Fase.ReadOnly = True
        Me.Txt_Ds_Tuc_Fase.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_Tuc_Fase.TabIndex = 2
        Me.Txt_Ds_Tuc_Fase.TabStop = False
        '
        'Txt_A1_Fase
        '
        Me.Txt_A1_Fase.Location = New System.Drawing.Point(42, 47)
        Me.Txt_A1_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_A1_Fase.MaxLength = 2
        Me.Txt_A1_Fase.Name = "Txt_A1_Fase"
        Me.Txt_A1_Fase.ReadOnly = True
        Me.Txt_A1_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A1_Fase.TabIndex = 7
        Me.Txt_A1_Fase.TabStop = False
        Me.Txt_A1_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_A1_Fase
        '
        Me.Txt_Ds_A1_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A1_Fase.Location = New System.Drawing.Point(87, 47)
        Me.Txt_Ds_A1_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_A1_Fase.MaxLength = 255
        Me.Txt_Ds_A1_Fase.Name = "Txt_Ds_A1_Fase"
        Me.Txt_Ds_A1_Fase.ReadOnly = True
        Me.Txt_Ds_A1_Fase.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_A1_Fase.TabIndex = 8
        Me.Txt_Ds_A1_Fase.TabStop = False
        '
        'Txt_A2_Fase
        '
        Me.Txt_A2_Fase.Location = New System.Drawing.Point(42, 69)
        Me.Txt_A2_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_A2_Fase.MaxLength = 2
        Me.Txt_A2_Fase.Name = "Txt_A2_Fase"
        Me.Txt_A2_Fase.ReadOnly = True
        Me.Txt_A2_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A2_Fase.TabIndex = 10
        Me.Txt_A2_Fase.TabStop = False
        Me.Txt_A2_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_A2_Fase
        '
        Me.Txt_Ds_A2_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A2_Fase.Location = New System.Drawing.Point(87, 69)
        Me.Txt_Ds_A2_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_A2_Fase.MaxLength = 255
        Me.Txt_Ds_A2_Fase.Name = "Txt_Ds_A2_Fase"
        Me.Txt_Ds_A2_Fase.ReadOnly = True
        Me.Txt_Ds_A2_Fase.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_A2_Fase.TabIndex = 11
        Me.Txt_Ds_A2_Fase.TabStop = False
        '
        'Txt_A3_Fase
        '
        Me.Txt_A3_Fase.Location = New System.Drawing.Point(42, 91)
        Me.Txt_A3_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_A3_Fase.MaxLength = 2
        Me.Txt_A3_Fase.Name = "Txt_A3_Fase"
        Me.Txt_A3_Fase.ReadOnly = True
        Me.Txt_A3_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A3_Fase.TabIndex = 13
        Me.Txt_A3_Fase.TabStop = False
        Me.Txt_A3_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_A3_Fase
        '
        Me.Txt_Ds_A3_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A3_Fase.Location = New System.Drawing.Point(87, 91)
        Me.Txt_Ds_A3_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_A3_Fase.MaxLength = 255
        Me.Txt_Ds_A3_Fase.Name = "Txt_Ds_A3_Fase"
        Me.Txt_Ds_A3_Fase.ReadOnly = True
        Me.Txt_Ds_A3_Fase.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_A3_Fase.TabIndex = 14
        Me.Txt_Ds_A3_Fase.TabStop = False
        '
        'Txt_A4_Fase
        '
        Me.Txt_A4_Fase.Location = New System.Drawing.Point(42, 113)
        Me.Txt_A4_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_A4_Fase.MaxLength = 2
        Me.Txt_A4_Fase.Name = "Txt_A4_Fase"
        Me.Txt_A4_Fase.ReadOnly = True
        Me.Txt_A4_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A4_Fase.TabIndex = 16
        Me.Txt_A4_Fase.TabStop = False
        Me.Txt_A4_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_A4_Fase
        '
        Me.Txt_Ds_A4_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A4_Fase.Location = New System.Drawing.Point(87, 113)
        Me.Txt_Ds_A4_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_A4_Fase.MaxLength = 255
        Me.Txt_Ds_A4_Fase.Name = "Txt_Ds_A4_Fase"
        Me.Txt_Ds_A4_Fase.ReadOnly = True
        Me.Txt_Ds_A4_Fase.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_A4_Fase.TabIndex = 17
        Me.Txt_Ds_A4_Fase.TabStop = False
        '
        'Txt_A5_Fase
        '
        Me.Txt_A5_Fase.Location = New System.Drawing.Point(42, 135)
        Me.Txt_A5_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_A5_Fase.MaxLength = 2
        Me.Txt_A5_Fase.Name = "Txt_A5_Fase"
        Me.Txt_A5_Fase.ReadOnly = True
        Me.Txt_A5_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A5_Fase.TabIndex = 19
        Me.Txt_A5_Fase.TabStop = False
        Me.Txt_A5_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_A5_Fase
        '
        Me.Txt_Ds_A5_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A5_Fase.Location = New System.Drawing.Point(87, 135)
        Me.Txt_Ds_A5_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_A5_Fase.MaxLength = 255
        Me.Txt_Ds_A5_Fase.Name = "Txt_Ds_A5_Fase"
        Me.Txt_Ds_A5_Fase.ReadOnly = True
        Me.Txt_Ds_A5_Fase.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_A5_Fase.TabIndex = 20
        Me.Txt_Ds_A5_Fase.TabStop = False
        '
        'Txt_A6_Fase
        '
        Me.Txt_A6_Fase.Location = New System.Drawing.Point(42, 157)
        Me.Txt_A6_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_A6_Fase.MaxLength = 2
        Me.Txt_A6_Fase.Name = "Txt_A6_Fase"
        Me.Txt_A6_Fase.ReadOnly = True
        Me.Txt_A6_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A6_Fase.TabIndex = 22
        Me.Txt_A6_Fase.TabStop = False
        Me.Txt_A6_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_A6_Fase
        '
        Me.Txt_Ds_A6_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A6_Fase.Location = New System.Drawing.Point(87, 157)
        Me.Txt_Ds_A6_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_A6_Fase.MaxLength = 255
        Me.Txt_Ds_A6_Fase.Name = "Txt_Ds_A6_Fase"
        Me.Txt_Ds_A6_Fase.ReadOnly = True
        Me.Txt_Ds_A6_Fase.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_A6_Fase.TabIndex = 23
        Me.Txt_Ds_A6_Fase.TabStop = False
        '
        'Txt_Cm_Fase
        '
        Me.Txt_Cm_Fase.Location = New System.Drawing.Point(42, 25)
        Me.Txt_Cm_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Cm_Fase.MaxLength = 3
        Me.Txt_Cm_Fase.Name = "Txt_Cm_Fase"
        Me.Txt_Cm_Fase.ReadOnly = True
        Me.Txt_Cm_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Cm_Fase.TabIndex = 4
        Me.Txt_Cm_Fase.TabStop = False
        Me.Txt_Cm_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Cm_Fase
        '
        Me.Txt_Ds_Cm_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Cm_Fase.Location = New System.Drawing.Point(87, 25)
        Me.Txt_Ds_Cm_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Ds_Cm_Fase.MaxLength = 255
        Me.Txt_Ds_Cm_Fase.Name = "Txt_Ds_Cm_Fase"
        Me.Txt_Ds_Cm_Fase.ReadOnly = True
        Me.Txt_Ds_Cm_Fase.Size = New System.Drawing.Size(388, 23)
        Me.Txt_Ds_Cm_Fase.TabIndex = 5
        Me.Txt_Ds_Cm_Fase.TabStop = False
        '
        'Lbl_A1_Fase
        '
        Me.Lbl_A1_Fase.AutoSize = True
        Me.Lbl_A1_Fase.Location = New System.Drawing.Point(5, 51)
        Me.Lbl_A1_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_A1_Fase.Name = "Lbl_A1_Fase"
        Me.Lbl_A1_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A1_Fase.TabIndex = 6
        Me.Lbl_A1_Fase.Text = "A1:"
        '
        'Lbl_A2_Fase
        '
        Me.Lbl_A2_Fase.AutoSize = True
        Me.Lbl_A2_Fase.Location = New System.Drawing.Point(5, 73)
        Me.Lbl_A2_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_A2_Fase.Name = "Lbl_A2_Fase"
        Me.Lbl_A2_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A2_Fase.TabIndex = 9
        Me.Lbl_A2_Fase.Text = "A2:"
        '
        'Lbl_A3_Fase
        '
        Me.Lbl_A3_Fase.AutoSize = True
        Me.Lbl_A3_Fase.Location = New System.Drawing.Point(5, 95)
        Me.Lbl_A3_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_A3_Fase.Name = "Lbl_A3_Fase"
        Me.Lbl_A3_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A3_Fase.TabIndex = 12
        Me.Lbl_A3_Fase.Text = "A3:"
        '
        'Lbl_A4_Fase
        '
        Me.Lbl_A4_Fase.AutoSize = True
        Me.Lbl_A4_Fase.Location = New System.Drawing.Point(5, 117)
        Me.Lbl_A4_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_A4_Fase.Name = "Lbl_A4_Fase"
        Me.Lbl_A4_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A4_Fase.TabIndex = 15
        Me.Lbl_A4_Fase.Text = "A4:"
        '
        'Lbl_A5_Fase
        '
        Me.Lbl_A5_Fase.AutoSize = True
        Me.Lbl_A5_Fase.Location = New System.Drawing.Point(5, 139)
        Me.Lbl_A5_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_A5_Fase.Name = "Lbl_A5_Fase"
        Me.Lbl_A5_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A5_Fase.TabIndex = 18
        Me.Lbl_A5_Fase.Text = "A5:"
        '
        'Lbl_A6_Fase
        '
        Me.Lbl_A6_Fase.AutoSize = True
        Me.Lbl_A6_Fase.Location = New System.Drawing.Point(5, 161)
        Me.Lbl_A6_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_A6_Fase.Name = "Lbl_A6_Fase"
        Me.Lbl_A6_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A6_Fase.TabIndex = 21
        Me.Lbl_A6_Fase.Text = "A6:"
        '
        'Lbl_Cm_Fase
        '
        Me.Lbl_Cm_Fase.AutoSize = True
        Me.Lbl_Cm_Fase.Location = New System.Drawing.Point(5, 29)
        Me.Lbl_Cm_Fase.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_Cm_Fase.Name = "Lbl_Cm_Fase"
        Me.Lbl_Cm_Fase.Size = New System.Drawing.Size(29, 15)
        Me.Lbl_Cm_Fase.TabIndex = 3
        Me.Lbl_Cm_Fase.Text = "CM:"
        '
        'Lbl_Neutro
        '
        Me.Lbl_Neutro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lbl_Neutro.Location = New System.Drawing.Point(478, 0)
        Me.Lbl_Neutro.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_Neutro.Name = "Lbl_Neutro"
        Me.Lbl_Neutro.Size = New System.Drawing.Size(479, 15)
        Me.Lbl_Neutro.TabIndex = 1
        Me.Lbl_Neutro.Text = "N E U T R O"
        Me.Lbl_Neutro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_Mcpse
        '
        Me.Pnl_Mcpse.Controls.Add(Me.Txt_Odi)
        Me.Pnl_Mcpse.Controls.Add(Me.Lbl_Ti)
        Me.Pnl_Mcpse.Controls.Add(Me.Txt_Ti)
        Me.Pnl_Mcpse.Controls.Add(Me.Lbl_Dt_Desativado)
        Me.Pnl_Mcpse.Controls.Add(Me.Btn_Refresh_Mcpse)
        Me.Pnl_Mcpse.Controls.Add(Me.Dtp_Dt_Desativacao)
        Me.Pnl_Mcpse.Controls.Add(Me.Lbl_Dt_Imobilizacao)
        Me.Pnl_Mcpse.Controls.Add(Me.Txt_Ds_Ti)
        Me.Pnl_Mcpse.Controls.Add(Me.Lbl_Uar)
        Me.Pnl_Mcpse.Controls.Add(Me.Dtp_Dt_Imobilizacao)
        Me.Pnl_Mcpse.Controls.Add(Me.Txt_Uar)
        Me.Pnl_Mcpse.Controls.Add(Me.Txt_Ds_Sc)
        Me.Pnl_Mcpse.Controls.Add(Me.Txt_Ds_Uar)
        Me.Pnl_Mcpse.Controls.Add(Me.Txt_Sc)
        Me.Pnl_Mcpse.Controls.Add(Me.Lbl_Sc)
        Me.Pnl_Mcpse.Controls.Add(Me.Lbl_Odi)
        Me.Pnl_Mcpse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Mcpse.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Mcpse.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Mcpse.Name = "Pnl_Mcpse"
        Me.Pnl_Mcpse.Size = New System.Drawing.Size(957, 74)
        Me.Pnl_Mcpse.TabIndex = 0
        '
        'Txt_Odi
        '
        Me.Txt_Odi.Location = New System.Drawing.Point(42, 4)
        Me.Txt_Odi.MaxLength = 99
        Me.Txt_Odi.Name = "Txt_Odi"
        Me.Txt_Odi.ReadOnly = True
        Me.Txt_Odi.Size = New System.Drawing.Size(75, 23)
        Me.Txt_Odi.TabIndex = 1
        Me.Txt_Odi.TabStop = False
        Me.Txt_Odi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ti
        '
        Me.Lbl_Ti.AutoSize = True
        Me.Lbl_Ti.Location = New System.Drawing.Point(5, 51)
        Me.Lbl_Ti.Name = "Lbl_Ti"
        Me.Lbl_Ti.Size = New System.Drawing.Size(19, 15)
        Me.Lbl_Ti.TabIndex = 10
        Me.Lbl_Ti.Text = "TI:"
        '
        'Txt_Ti
        '
        Me.Txt_Ti.Location = New System.Drawing.Point(42, 48)
        Me.Txt_Ti.MaxLength = 2
        Me.Txt_Ti.Name = "Txt_Ti"
        Me.Txt_Ti.ReadOnly = True
        Me.Txt_Ti.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Ti.TabIndex = 11
        Me.Txt_Ti.TabStop = False
        Me.Txt_Ti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Desativado
        '
        Me.Lbl_Dt_Desativado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Desativado.AutoSize = True
        Me.Lbl_Dt_Desativado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Desativado.Location = New System.Drawing.Point(784, 7)
        Me.Lbl_Dt_Desativado.Name = "Lbl_Dt_Desativado"
        Me.Lbl_Dt_Desativado.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Dt_Desativado.TabIndex = 5
        Me.Lbl_Dt_Desativado.Text = "Desativação:"
        Me.Lbl_Dt_Desativado.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Refresh_Mcpse
        '
        Me.Btn_Refresh_Mcpse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Refresh_Mcpse.Image = Global.Falcon_Cad.My.Resources.Resources._22
        Me.Btn_Refresh_Mcpse.Location = New System.Drawing.Point(119, 3)
        Me.Btn_Refresh_Mcpse.Name = "Btn_Refresh_Mcpse"
        Me.Btn_Refresh_Mcpse.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Refresh_Mcpse.TabIndex = 2
        Me.Btn_Refresh_Mcpse.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Refresh_Mcpse, "Localiza")
        Me.Btn_Refresh_Mcpse.UseVisualStyleBackColor = True
        '
        'Dtp_Dt_Desativacao
        '
        Me.Dtp_Dt_Desativacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Desativacao.Enabled = False
        Me.Dtp_Dt_Desativacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Desativacao.Location = New System.Drawing.Point(858, 4)
        Me.Dtp_Dt_Desativacao.Name = "Dtp_Dt_Desativacao"
        Me.Dtp_Dt_Desativacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Desativacao.TabIndex = 6
        Me.Dtp_Dt_Desativacao.TabStop = False
        '
        'Lbl_Dt_Imobilizacao
        '
        Me.Lbl_Dt_Imobilizacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Imobilizacao.AutoSize = True
        Me.Lbl_Dt_Imobilizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Imobilizacao.Location = New System.Drawing.Point(600, 7)
        Me.Lbl_Dt_Imobilizacao.Name = "Lbl_Dt_Imobilizacao"
        Me.Lbl_Dt_Imobilizacao.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Dt_Imobilizacao.TabIndex = 3
        Me.Lbl_Dt_Imobilizacao.Text = "Imobilização:"
        Me.Lbl_Dt_Imobilizacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ti
        '
        Me.Txt_Ds_Ti.Location = New System.Drawing.Point(87, 48)
        Me.Txt_Ds_Ti.MaxLength = 255
        Me.Txt_Ds_Ti.Name = "Txt_Ds_Ti"
        Me.Txt_Ds_Ti.ReadOnly = True
        Me.Txt_Ds_Ti.Size = New System.Drawing.Size(385, 23)
        Me.Txt_Ds_Ti.TabIndex = 12
        Me.Txt_Ds_Ti.TabStop = False
        '
        'Lbl_Uar
        '
        Me.Lbl_Uar.AutoSize = True
        Me.Lbl_Uar.Location = New System.Drawing.Point(5, 29)
        Me.Lbl_Uar.Name = "Lbl_Uar"
        Me.Lbl_Uar.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Uar.TabIndex = 7
        Me.Lbl_Uar.Text = "UAR:"
        '
        'Dtp_Dt_Imobilizacao
        '
        Me.Dtp_Dt_Imobilizacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Imobilizacao.Enabled = False
        Me.Dtp_Dt_Imobilizacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Imobilizacao.Location = New System.Drawing.Point(684, 4)
        Me.Dtp_Dt_Imobilizacao.Name = "Dtp_Dt_Imobilizacao"
        Me.Dtp_Dt_Imobilizacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Imobilizacao.TabIndex = 4
        Me.Dtp_Dt_Imobilizacao.TabStop = False
        '
        'Txt_Uar
        '
        Me.Txt_Uar.Location = New System.Drawing.Point(42, 26)
        Me.Txt_Uar.MaxLength = 6
        Me.Txt_Uar.Name = "Txt_Uar"
        Me.Txt_Uar.ReadOnly = True
        Me.Txt_Uar.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Uar.TabIndex = 8
        Me.Txt_Uar.TabStop = False
        Me.Txt_Uar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Sc
        '
        Me.Txt_Ds_Sc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Sc.Location = New System.Drawing.Point(562, 48)
        Me.Txt_Ds_Sc.MaxLength = 255
        Me.Txt_Ds_Sc.Name = "Txt_Ds_Sc"
        Me.Txt_Ds_Sc.ReadOnly = True
        Me.Txt_Ds_Sc.Size = New System.Drawing.Size(391, 23)
        Me.Txt_Ds_Sc.TabIndex = 15
        Me.Txt_Ds_Sc.TabStop = False
        '
        'Txt_Ds_Uar
        '
        Me.Txt_Ds_Uar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Uar.Location = New System.Drawing.Point(87, 26)
        Me.Txt_Ds_Uar.MaxLength = 255
        Me.Txt_Ds_Uar.Name = "Txt_Ds_Uar"
        Me.Txt_Ds_Uar.ReadOnly = True
        Me.Txt_Ds_Uar.Size = New System.Drawing.Size(866, 23)
        Me.Txt_Ds_Uar.TabIndex = 9
        Me.Txt_Ds_Uar.TabStop = False
        '
        'Txt_Sc
        '
        Me.Txt_Sc.Location = New System.Drawing.Point(517, 48)
        Me.Txt_Sc.MaxLength = 3
        Me.Txt_Sc.Name = "Txt_Sc"
        Me.Txt_Sc.ReadOnly = True
        Me.Txt_Sc.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Sc.TabIndex = 14
        Me.Txt_Sc.TabStop = False
        Me.Txt_Sc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Sc
        '
        Me.Lbl_Sc.AutoSize = True
        Me.Lbl_Sc.Location = New System.Drawing.Point(490, 51)
        Me.Lbl_Sc.Name = "Lbl_Sc"
        Me.Lbl_Sc.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_Sc.TabIndex = 13
        Me.Lbl_Sc.Text = "SC:"
        '
        'Lbl_Odi
        '
        Me.Lbl_Odi.AutoSize = True
        Me.Lbl_Odi.Location = New System.Drawing.Point(5, 7)
        Me.Lbl_Odi.Name = "Lbl_Odi"
        Me.Lbl_Odi.Size = New System.Drawing.Size(30, 15)
        Me.Lbl_Odi.TabIndex = 0
        Me.Lbl_Odi.Text = "ODI:"
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(902, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 6
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Txt_Descricao
        '
        Me.Txt_Descricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(73, 49)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.ReadOnly = True
        Me.Txt_Descricao.Size = New System.Drawing.Size(886, 23)
        Me.Txt_Descricao.TabIndex = 8
        Me.Txt_Descricao.TabStop = False
        '
        'Lbl_Descricao
        '
        Me.Lbl_Descricao.AutoSize = True
        Me.Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Descricao.Location = New System.Drawing.Point(6, 52)
        Me.Lbl_Descricao.Name = "Lbl_Descricao"
        Me.Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Descricao.TabIndex = 7
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sigla
        '
        Me.Txt_Sigla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sigla.Location = New System.Drawing.Point(316, 20)
        Me.Txt_Sigla.MaxLength = 50
        Me.Txt_Sigla.Name = "Txt_Sigla"
        Me.Txt_Sigla.ReadOnly = True
        Me.Txt_Sigla.Size = New System.Drawing.Size(580, 23)
        Me.Txt_Sigla.TabIndex = 5
        Me.Txt_Sigla.TabStop = False
        '
        'Lbl_Sigla
        '
        Me.Lbl_Sigla.AutoSize = True
        Me.Lbl_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sigla.Location = New System.Drawing.Point(275, 24)
        Me.Lbl_Sigla.Name = "Lbl_Sigla"
        Me.Lbl_Sigla.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Sigla.TabIndex = 4
        Me.Lbl_Sigla.Text = "Sigla:"
        Me.Lbl_Sigla.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Subestacao
        '
        Me.Txt_Ds_Subestacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Subestacao.Location = New System.Drawing.Point(480, 36)
        Me.Txt_Ds_Subestacao.MaxLength = 255
        Me.Txt_Ds_Subestacao.Name = "Txt_Ds_Subestacao"
        Me.Txt_Ds_Subestacao.ReadOnly = True
        Me.Txt_Ds_Subestacao.Size = New System.Drawing.Size(471, 23)
        Me.Txt_Ds_Subestacao.TabIndex = 19
        Me.Txt_Ds_Subestacao.TabStop = False
        '
        'Lbl_Id
        '
        Me.Lbl_Id.AutoSize = True
        Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id.Location = New System.Drawing.Point(6, 23)
        Me.Lbl_Id.Name = "Lbl_Id"
        Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id.TabIndex = 0
        Me.Lbl_Id.Text = "Código:"
        Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados_Tpg_Localizacao
        '
        Me.Tcl_Dados_Tpg_Localizacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Texto)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Texto)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Situacao_Segmento_Baixa_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Situacao_Segmento_Baixa_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_In_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_In_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Situacao_Segmento_Baixa_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Situacao_Segmento_Baixa_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Proprietario)
    End Sub

End Class
