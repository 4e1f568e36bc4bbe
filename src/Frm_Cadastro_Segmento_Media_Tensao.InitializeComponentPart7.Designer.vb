Partial Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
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
        Me.Pnl_Mcpse.Controls.Add(Me.Btn_Refresh_Mcpse)
        Me.Pnl_Mcpse.Controls.Add(Me.Lbl_Dt_Desativado)
        Me.Pnl_Mcpse.Controls.Add(Me.Txt_Odi)
        Me.Pnl_Mcpse.Controls.Add(Me.Lbl_Dt_Imobilizacao)
        Me.Pnl_Mcpse.Controls.Add(Me.Dtp_Dt_Desativacao)
        Me.Pnl_Mcpse.Controls.Add(Me.Dtp_Dt_Imobilizacao)
        Me.Pnl_Mcpse.Controls.Add(Me.Lbl_Ti)
        Me.Pnl_Mcpse.Controls.Add(Me.Txt_Ti)
        Me.Pnl_Mcpse.Controls.Add(Me.Txt_Ds_Ti)
        Me.Pnl_Mcpse.Controls.Add(Me.Lbl_Uar)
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
        'Pnl_Margin
        '
        Me.Pnl_Margin.Controls.Add(Me.Gbx_Dados)
        Me.Pnl_Margin.Controls.Add(Me.Tcl_Dados)
        Me.Pnl_Margin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Margin.Location = New System.Drawing.Point(0, 54)
        Me.Pnl_Margin.Name = "Pnl_Margin"
        Me.Pnl_Margin.Padding = New System.Windows.Forms.Padding(3)
        Me.Pnl_Margin.Size = New System.Drawing.Size(979, 425)
        Me.Pnl_Margin.TabIndex = 1
        '
        'Tsp_Barra_Opcoes_Tsb_Atualizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Image = My.Resources.Resources.Refresh32x32
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Name = "Tsp_Barra_Opcoes_Tsb_Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Text = "&Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ToolTipText = "Atualizar (Alt + A ou F5)"
        '
        'Frm_Cadastro_Segmento_Media_Tensao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(979, 501)
        Me.Controls.Add(Me.Pnl_Margin)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(995, 540)
        Me.Name = "Frm_Cadastro_Segmento_Media_Tensao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro do Segmento de Média Tensão"
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.PerformLayout()
        Me.Tcl_Dados_Tpg_Condutores.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Condutores.PerformLayout()
        Me.Tcl_Dados_Condutor.ResumeLayout(False)
        Me.Tcl_Dados_Condutor_Tpg_Material.ResumeLayout(False)
        Me.Tcl_Dados_Condutor_Tpg_Material.PerformLayout()
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.ResumeLayout(False)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.PerformLayout()
        Me.Tcl_Dados_Condutor_Tpg_Bitola.ResumeLayout(False)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.PerformLayout()
        Me.Tcl_Dados_Condutor_Tpg_Outros.ResumeLayout(False)
        Me.Gbx_Dados_Fator_Conversao.ResumeLayout(False)
        Me.Gbx_Dados_Fator_Conversao.PerformLayout()
        Me.Gbx_Dados_Tracao_Projeto.ResumeLayout(False)
        Me.Gbx_Dados_Tracao_Projeto.PerformLayout()
        Me.Gbx_Dados_Corrente.ResumeLayout(False)
        Me.Gbx_Dados_Corrente.PerformLayout()
        Me.Gbx_Dados_RN_XN_Neutro.ResumeLayout(False)
        Me.Gbx_Dados_RN_XN_Neutro.PerformLayout()
        Me.Gbx_Dados_R1_X1_Positiva.ResumeLayout(False)
        Me.Gbx_Dados_R1_X1_Positiva.PerformLayout()
        Me.Gbx_Dados_R0_X0_Zero.ResumeLayout(False)
        Me.Gbx_Dados_R0_X0_Zero.PerformLayout()
        Me.Tcl_Dados_Tpg_Localizacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Localizacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Coordenadas.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Coordenadas.PerformLayout()
        Me.Tcl_Dados_Tpg_MCPSE.ResumeLayout(False)
        Me.Tlp_Mcpse.ResumeLayout(False)
        Me.Tlp_Mcpse_Atributos.ResumeLayout(False)
        Me.Pnl_Mcpse_Atributos_Neutro.ResumeLayout(False)
        Me.Pnl_Mcpse_Atributos_Neutro.PerformLayout()
        Me.Pnl_Mcpse_Atributos_Fase.ResumeLayout(False)
        Me.Pnl_Mcpse_Atributos_Fase.PerformLayout()
        Me.Pnl_Mcpse.ResumeLayout(False)
        Me.Pnl_Mcpse.PerformLayout()
        Me.Pnl_Margin.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
