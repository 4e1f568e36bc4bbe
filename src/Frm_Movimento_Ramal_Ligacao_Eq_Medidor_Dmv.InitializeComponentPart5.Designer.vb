Partial Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Txt_Sg_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fases_Polos.Location = New System.Drawing.Point(209, 149)
        Me.Txt_Sg_Tipo_Fases_Polos.MaxLength = 1
        Me.Txt_Sg_Tipo_Fases_Polos.Name = "Txt_Sg_Tipo_Fases_Polos"
        Me.Txt_Sg_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Sg_Tipo_Fases_Polos.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Fases_Polos.TabIndex = 24
        Me.Txt_Sg_Tipo_Fases_Polos.TabStop = False
        Me.Txt_Sg_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Eq_Medidor
        '
        Me.Txt_Id_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Eq_Medidor.Location = New System.Drawing.Point(73, 4)
        Me.Txt_Id_Eq_Medidor.MaxLength = 20
        Me.Txt_Id_Eq_Medidor.Name = "Txt_Id_Eq_Medidor"
        Me.Txt_Id_Eq_Medidor.ReadOnly = True
        Me.Txt_Id_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Eq_Medidor.TabIndex = 1
        Me.Txt_Id_Eq_Medidor.TabStop = False
        Me.Txt_Id_Eq_Medidor.Text = "0"
        Me.Txt_Id_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Fases_Polos
        '
        Me.Lbl_Tipo_Fases_Polos.AutoSize = True
        Me.Lbl_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fases_Polos.Location = New System.Drawing.Point(6, 153)
        Me.Lbl_Tipo_Fases_Polos.Name = "Lbl_Tipo_Fases_Polos"
        Me.Lbl_Tipo_Fases_Polos.Size = New System.Drawing.Size(39, 15)
        Me.Lbl_Tipo_Fases_Polos.TabIndex = 22
        Me.Lbl_Tipo_Fases_Polos.Text = "Polos:"
        Me.Lbl_Tipo_Fases_Polos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Eq_Medidor
        '
        Me.Txt_Ds_Tipo_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Eq_Medidor.Location = New System.Drawing.Point(316, 91)
        Me.Txt_Ds_Tipo_Eq_Medidor.MaxLength = 255
        Me.Txt_Ds_Tipo_Eq_Medidor.Name = "Txt_Ds_Tipo_Eq_Medidor"
        Me.Txt_Ds_Tipo_Eq_Medidor.ReadOnly = True
        Me.Txt_Ds_Tipo_Eq_Medidor.Size = New System.Drawing.Size(612, 23)
        Me.Txt_Ds_Tipo_Eq_Medidor.TabIndex = 17
        Me.Txt_Ds_Tipo_Eq_Medidor.TabStop = False
        '
        'Txt_Id_Tipo_Eq_Medidor
        '
        Me.Txt_Id_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Eq_Medidor.Location = New System.Drawing.Point(73, 91)
        Me.Txt_Id_Tipo_Eq_Medidor.MaxLength = 20
        Me.Txt_Id_Tipo_Eq_Medidor.Name = "Txt_Id_Tipo_Eq_Medidor"
        Me.Txt_Id_Tipo_Eq_Medidor.ReadOnly = True
        Me.Txt_Id_Tipo_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Eq_Medidor.TabIndex = 15
        Me.Txt_Id_Tipo_Eq_Medidor.TabStop = False
        Me.Txt_Id_Tipo_Eq_Medidor.Text = "0"
        Me.Txt_Id_Tipo_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Fases_Polos
        '
        Me.Txt_Ds_Tipo_Fases_Polos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fases_Polos.Location = New System.Drawing.Point(258, 149)
        Me.Txt_Ds_Tipo_Fases_Polos.MaxLength = 255
        Me.Txt_Ds_Tipo_Fases_Polos.Name = "Txt_Ds_Tipo_Fases_Polos"
        Me.Txt_Ds_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Ds_Tipo_Fases_Polos.Size = New System.Drawing.Size(670, 23)
        Me.Txt_Ds_Tipo_Fases_Polos.TabIndex = 25
        Me.Txt_Ds_Tipo_Fases_Polos.TabStop = False
        '
        'Lbl_Tipo_Eq_Medidor
        '
        Me.Lbl_Tipo_Eq_Medidor.AutoSize = True
        Me.Lbl_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Eq_Medidor.Location = New System.Drawing.Point(6, 95)
        Me.Lbl_Tipo_Eq_Medidor.Name = "Lbl_Tipo_Eq_Medidor"
        Me.Lbl_Tipo_Eq_Medidor.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Eq_Medidor.TabIndex = 14
        Me.Lbl_Tipo_Eq_Medidor.Text = "Tipo:"
        Me.Lbl_Tipo_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Id_Eq_Medidor
        '
        Me.Lbl_Id_Eq_Medidor.AutoSize = True
        Me.Lbl_Id_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Eq_Medidor.Location = New System.Drawing.Point(6, 8)
        Me.Lbl_Id_Eq_Medidor.Name = "Lbl_Id_Eq_Medidor"
        Me.Lbl_Id_Eq_Medidor.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Eq_Medidor.TabIndex = 0
        Me.Lbl_Id_Eq_Medidor.Text = "Código:"
        Me.Lbl_Id_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Fases_Polos
        '
        Me.Txt_Id_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fases_Polos.Location = New System.Drawing.Point(73, 149)
        Me.Txt_Id_Tipo_Fases_Polos.MaxLength = 20
        Me.Txt_Id_Tipo_Fases_Polos.Name = "Txt_Id_Tipo_Fases_Polos"
        Me.Txt_Id_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Id_Tipo_Fases_Polos.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fases_Polos.TabIndex = 23
        Me.Txt_Id_Tipo_Fases_Polos.TabStop = False
        Me.Txt_Id_Tipo_Fases_Polos.Text = "0"
        Me.Txt_Id_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Eq_Medidor
        '
        Me.Txt_Sg_Tipo_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Eq_Medidor.Location = New System.Drawing.Point(209, 91)
        Me.Txt_Sg_Tipo_Eq_Medidor.MaxLength = 12
        Me.Txt_Sg_Tipo_Eq_Medidor.Name = "Txt_Sg_Tipo_Eq_Medidor"
        Me.Txt_Sg_Tipo_Eq_Medidor.ReadOnly = True
        Me.Txt_Sg_Tipo_Eq_Medidor.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Eq_Medidor.TabIndex = 16
        Me.Txt_Sg_Tipo_Eq_Medidor.TabStop = False
        Me.Txt_Sg_Tipo_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ds_Eq_Medidor
        '
        Me.Lbl_Ds_Eq_Medidor.AutoSize = True
        Me.Lbl_Ds_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Eq_Medidor.Location = New System.Drawing.Point(6, 37)
        Me.Lbl_Ds_Eq_Medidor.Name = "Lbl_Ds_Eq_Medidor"
        Me.Lbl_Ds_Eq_Medidor.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Eq_Medidor.TabIndex = 6
        Me.Lbl_Ds_Eq_Medidor.Text = "Descrição:"
        Me.Lbl_Ds_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Grandeza_Medida_Eq_Medidor
        '
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(209, 120)
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.MaxLength = 2
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.Name = "Txt_Sg_Grandeza_Medida_Eq_Medidor"
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.ReadOnly = True
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.TabIndex = 20
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.TabStop = False
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Material_Almox
        '
        Me.Txt_Id_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox.Location = New System.Drawing.Point(73, 178)
        Me.Txt_Id_Material_Almox.MaxLength = 20
        Me.Txt_Id_Material_Almox.Name = "Txt_Id_Material_Almox"
        Me.Txt_Id_Material_Almox.ReadOnly = True
        Me.Txt_Id_Material_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox.TabIndex = 27
        Me.Txt_Id_Material_Almox.TabStop = False
        Me.Txt_Id_Material_Almox.Text = "0"
        Me.Txt_Id_Material_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Eq_Medidor
        '
        Me.Txt_Sg_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Eq_Medidor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sg_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Eq_Medidor.Location = New System.Drawing.Point(269, 4)
        Me.Txt_Sg_Eq_Medidor.MaxLength = 50
        Me.Txt_Sg_Eq_Medidor.Name = "Txt_Sg_Eq_Medidor"
        Me.Txt_Sg_Eq_Medidor.ReadOnly = True
        Me.Txt_Sg_Eq_Medidor.Size = New System.Drawing.Size(494, 23)
        Me.Txt_Sg_Eq_Medidor.TabIndex = 3
        Me.Txt_Sg_Eq_Medidor.TabStop = False
        '
        'Txt_Ds_Eq_Medidor
        '
        Me.Txt_Ds_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Eq_Medidor.Location = New System.Drawing.Point(73, 33)
        Me.Txt_Ds_Eq_Medidor.MaxLength = 255
        Me.Txt_Ds_Eq_Medidor.Name = "Txt_Ds_Eq_Medidor"
        Me.Txt_Ds_Eq_Medidor.ReadOnly = True
        Me.Txt_Ds_Eq_Medidor.Size = New System.Drawing.Size(690, 23)
        Me.Txt_Ds_Eq_Medidor.TabIndex = 7
        Me.Txt_Ds_Eq_Medidor.TabStop = False
        '
        'Lbl_Grandeza_Medida_Eq_Medidor
        '
        Me.Lbl_Grandeza_Medida_Eq_Medidor.AutoSize = True
        Me.Lbl_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(6, 124)
        Me.Lbl_Grandeza_Medida_Eq_Medidor.Name = "Lbl_Grandeza_Medida_Eq_Medidor"
        Me.Lbl_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(59, 15)
        Me.Lbl_Grandeza_Medida_Eq_Medidor.TabIndex = 18
        Me.Lbl_Grandeza_Medida_Eq_Medidor.Text = "Grandeza:"
        Me.Lbl_Grandeza_Medida_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox
        '
        Me.Txt_Ds_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox.Location = New System.Drawing.Point(209, 178)
        Me.Txt_Ds_Material_Almox.MaxLength = 255
        Me.Txt_Ds_Material_Almox.Name = "Txt_Ds_Material_Almox"
        Me.Txt_Ds_Material_Almox.ReadOnly = True
        Me.Txt_Ds_Material_Almox.Size = New System.Drawing.Size(719, 23)
        Me.Txt_Ds_Material_Almox.TabIndex = 28
        Me.Txt_Ds_Material_Almox.TabStop = False
        '
        'Lbl_Sg_Eq_Medidor
        '
        Me.Lbl_Sg_Eq_Medidor.AutoSize = True
        Me.Lbl_Sg_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sg_Eq_Medidor.Location = New System.Drawing.Point(209, 8)
        Me.Lbl_Sg_Eq_Medidor.Name = "Lbl_Sg_Eq_Medidor"
        Me.Lbl_Sg_Eq_Medidor.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Sg_Eq_Medidor.TabIndex = 2
        Me.Lbl_Sg_Eq_Medidor.Text = "Número:"
        Me.Lbl_Sg_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Grandeza_Medida_Eq_Medidor
        '
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(258, 120)
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.MaxLength = 255
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.Name = "Txt_Ds_Grandeza_Medida_Eq_Medidor"
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.ReadOnly = True
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(670, 23)
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.TabIndex = 21
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.TabStop = False
        '
        'Lbl_Material_Almox
        '
        Me.Lbl_Material_Almox.AutoSize = True
        Me.Lbl_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox.Location = New System.Drawing.Point(6, 182)
        Me.Lbl_Material_Almox.Name = "Lbl_Material_Almox"
        Me.Lbl_Material_Almox.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Material_Almox.TabIndex = 26
        Me.Lbl_Material_Almox.Text = "Material:"
        Me.Lbl_Material_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Grandeza_Medida_Eq_Medidor
        '
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(73, 120)
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.MaxLength = 20
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.Name = "Txt_Id_Grandeza_Medida_Eq_Medidor"
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.ReadOnly = True
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.TabIndex = 19
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.TabStop = False
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.Text = "0"
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado
        '
        Me.Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado.Controls.Add(Me.Gbx_Eq_Medidor_Laudo_Almox)
        Me.Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado.Name = "Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado"
        Me.Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado.Size = New System.Drawing.Size(934, 459)
        Me.Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado.TabIndex = 1
        Me.Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado.Text = "Almox. - Laudo"
        '
        'Gbx_Eq_Medidor_Laudo_Almox
        '
        Me.Gbx_Eq_Medidor_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Gbx_Eq_Medidor_Laudo_Almox.Controls.Add(Me.Dwg_Laudo_Det_Almox)
        Me.Gbx_Eq_Medidor_Laudo_Almox.Controls.Add(Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox)
        Me.Gbx_Eq_Medidor_Laudo_Almox.Controls.Add(Me.Lbl_Eq_Medidor_Tipo_Ordem_Laudo_Almox)
        Me.Gbx_Eq_Medidor_Laudo_Almox.Controls.Add(Me.Lbl_Eq_Medidor_Sub_Ordem_Laudo_Almox)
        Me.Gbx_Eq_Medidor_Laudo_Almox.Controls.Add(Me.Lbl_Eq_Medidor_Ordem_Laudo_Almox)
        Me.Gbx_Eq_Medidor_Laudo_Almox.Controls.Add(Me.Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox)
        Me.Gbx_Eq_Medidor_Laudo_Almox.Controls.Add(Me.Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox)
        Me.Gbx_Eq_Medidor_Laudo_Almox.Controls.Add(Me.Txt_Eq_Medidor_Ordem_Laudo_Almox)
        Me.Gbx_Eq_Medidor_Laudo_Almox.Controls.Add(Me.Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox)
        Me.Gbx_Eq_Medidor_Laudo_Almox.Controls.Add(Me.Lbl_Eq_Medidor_Data_Apontamento_Laudo_Almox)
        Me.Gbx_Eq_Medidor_Laudo_Almox.Controls.Add(Me.Txt_Eq_Medidor_Data_Laudo_Almox)
        Me.Gbx_Eq_Medidor_Laudo_Almox.Controls.Add(Me.Lbl_Eq_Medidor_Data_Laudo_Almox)
        Me.Gbx_Eq_Medidor_Laudo_Almox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Gbx_Eq_Medidor_Laudo_Almox.Location = New System.Drawing.Point(3, 3)
        Me.Gbx_Eq_Medidor_Laudo_Almox.Name = "Gbx_Eq_Medidor_Laudo_Almox"
        Me.Gbx_Eq_Medidor_Laudo_Almox.Size = New System.Drawing.Size(928, 453)
        Me.Gbx_Eq_Medidor_Laudo_Almox.TabIndex = 0
        Me.Gbx_Eq_Medidor_Laudo_Almox.TabStop = False
        '
        'Dwg_Laudo_Det_Almox
        '
        Me.Dwg_Laudo_Det_Almox.AllowUserToAddRows = False
        Me.Dwg_Laudo_Det_Almox.AllowUserToDeleteRows = False
        Me.Dwg_Laudo_Det_Almox.AllowUserToOrderColumns = True
        Me.Dwg_Laudo_Det_Almox.AllowUserToResizeRows = False
        Me.Dwg_Laudo_Det_Almox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dwg_Laudo_Det_Almox.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Laudo_Det_Almox.EnableHeadersVisualStyles = False
        Me.Dwg_Laudo_Det_Almox.Location = New System.Drawing.Point(9, 45)
        Me.Dwg_Laudo_Det_Almox.MultiSelect = False
        Me.Dwg_Laudo_Det_Almox.Name = "Dwg_Laudo_Det_Almox"
        Me.Dwg_Laudo_Det_Almox.ReadOnly = True
        Me.Dwg_Laudo_Det_Almox.RowHeadersVisible = False
        Me.Dwg_Laudo_Det_Almox.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Laudo_Det_Almox.ShowCellErrors = False
        Me.Dwg_Laudo_Det_Almox.ShowCellToolTips = False
        Me.Dwg_Laudo_Det_Almox.ShowEditingIcon = False
        Me.Dwg_Laudo_Det_Almox.ShowRowErrors = False
        Me.Dwg_Laudo_Det_Almox.Size = New System.Drawing.Size(913, 402)
        Me.Dwg_Laudo_Det_Almox.TabIndex = 11
        '
        'Txt_Eq_Medidor_Id_Ordem_Laudo_Almox
        '
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.Location = New System.Drawing.Point(895, 16)
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.MaxLength = 20
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.Name = "Txt_Eq_Medidor_Id_Ordem_Laudo_Almox"
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.TabIndex = 10
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.TabStop = False
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.Text = "0"
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.Visible = False
        '
        'Lbl_Eq_Medidor_Tipo_Ordem_Laudo_Almox
        '
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Laudo_Almox.Location = New System.Drawing.Point(677, 20)
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Laudo_Almox.Name = "Lbl_Eq_Medidor_Tipo_Ordem_Laudo_Almox"
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Laudo_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Laudo_Almox.TabIndex = 8
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Laudo_Almox.Text = "Tipo:"
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Eq_Medidor_Sub_Ordem_Laudo_Almox
        '
        Me.Lbl_Eq_Medidor_Sub_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Eq_Medidor_Sub_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Sub_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Eq_Medidor_Sub_Ordem_Laudo_Almox.Location = New System.Drawing.Point(457, 20)
        Me.Lbl_Eq_Medidor_Sub_Ordem_Laudo_Almox.Name = "Lbl_Eq_Medidor_Sub_Ordem_Laudo_Almox"
        Me.Lbl_Eq_Medidor_Sub_Ordem_Laudo_Almox.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Eq_Medidor_Sub_Ordem_Laudo_Almox.TabIndex = 6
        Me.Lbl_Eq_Medidor_Sub_Ordem_Laudo_Almox.Text = "Sub-Ordem:"
        Me.Lbl_Eq_Medidor_Sub_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Eq_Medidor_Ordem_Laudo_Almox
        '
        Me.Lbl_Eq_Medidor_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Eq_Medidor_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Eq_Medidor_Ordem_Laudo_Almox.Location = New System.Drawing.Point(262, 20)
        Me.Lbl_Eq_Medidor_Ordem_Laudo_Almox.Name = "Lbl_Eq_Medidor_Ordem_Laudo_Almox"
        Me.Lbl_Eq_Medidor_Ordem_Laudo_Almox.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Eq_Medidor_Ordem_Laudo_Almox.TabIndex = 4
        Me.Lbl_Eq_Medidor_Ordem_Laudo_Almox.Text = "Ordem:"
        Me.Lbl_Eq_Medidor_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox
        '
        Me.Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox.Location = New System.Drawing.Point(535, 16)
        Me.Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox.Name = "Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox"
        Me.Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox.TabIndex = 7
        Me.Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox
        '
        Me.Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox.Location = New System.Drawing.Point(716, 16)
        Me.Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox.Name = "Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox"
        Me.Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox.Size = New System.Drawing.Size(206, 23)
        Me.Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox.TabIndex = 9
        Me.Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Eq_Medidor_Ordem_Laudo_Almox
        '
        Me.Txt_Eq_Medidor_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Eq_Medidor_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Eq_Medidor_Ordem_Laudo_Almox.Location = New System.Drawing.Point(315, 16)
        Me.Txt_Eq_Medidor_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Eq_Medidor_Ordem_Laudo_Almox.Name = "Txt_Eq_Medidor_Ordem_Laudo_Almox"
        Me.Txt_Eq_Medidor_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Ordem_Laudo_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Eq_Medidor_Ordem_Laudo_Almox.TabIndex = 5
        Me.Txt_Eq_Medidor_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox
        '
        Me.Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox.Location = New System.Drawing.Point(184, 16)
        Me.Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox.MaxLength = 255
        Me.Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox.Name = "Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox"
        Me.Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox.TabIndex = 3
        Me.Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox.TabStop = False
        Me.Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Eq_Medidor_Data_Apontamento_Laudo_Almox
        '
        Me.Lbl_Eq_Medidor_Data_Apontamento_Laudo_Almox.AutoSize = True
        Me.Lbl_Eq_Medidor_Data_Apontamento_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Data_Apontamento_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Eq_Medidor_Data_Apontamento_Laudo_Almox.Location = New System.Drawing.Point(132, 20)
        Me.Lbl_Eq_Medidor_Data_Apontamento_Laudo_Almox.Name = "Lbl_Eq_Medidor_Data_Apontamento_Laudo_Almox"
        Me.Lbl_Eq_Medidor_Data_Apontamento_Laudo_Almox.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Eq_Medidor_Data_Apontamento_Laudo_Almox.TabIndex = 2
        Me.Lbl_Eq_Medidor_Data_Apontamento_Laudo_Almox.Text = "Apont.:"
        Me.Lbl_Eq_Medidor_Data_Apontamento_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Eq_Medidor_Data_Laudo_Almox
        '
        Me.Txt_Eq_Medidor_Data_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Data_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Eq_Medidor_Data_Laudo_Almox.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Eq_Medidor_Data_Laudo_Almox.MaxLength = 255
        Me.Txt_Eq_Medidor_Data_Laudo_Almox.Name = "Txt_Eq_Medidor_Data_Laudo_Almox"
        Me.Txt_Eq_Medidor_Data_Laudo_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Data_Laudo_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Eq_Medidor_Data_Laudo_Almox.TabIndex = 1
        Me.Txt_Eq_Medidor_Data_Laudo_Almox.TabStop = False
        Me.Txt_Eq_Medidor_Data_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Eq_Medidor_Data_Laudo_Almox
        '
        Me.Lbl_Eq_Medidor_Data_Laudo_Almox.AutoSize = True
        Me.Lbl_Eq_Medidor_Data_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Data_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Eq_Medidor_Data_Laudo_Almox.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Eq_Medidor_Data_Laudo_Almox.Name = "Lbl_Eq_Medidor_Data_Laudo_Almox"
        Me.Lbl_Eq_Medidor_Data_Laudo_Almox.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Eq_Medidor_Data_Laudo_Almox.TabIndex = 0
        Me.Lbl_Eq_Medidor_Data_Laudo_Almox.Text = "Laudo:"
        Me.Lbl_Eq_Medidor_Data_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado
        '
        Me.Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado.Controls.Add(Me.Gbx_Eq_Medidor_Saida_Almox)
        Me.Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado.Name = "Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado"
        Me.Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado.Size = New System.Drawing.Size(934, 459)
        Me.Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado.TabIndex = 2
        Me.Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado.Text = "Almox. - Requisição"
        '
        'Gbx_Eq_Medidor_Saida_Almox
        '
        Me.Gbx_Eq_Medidor_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Gbx_Eq_Medidor_Saida_Almox.Controls.Add(Me.Dwg_Saida_Det_Almox)
        Me.Gbx_Eq_Medidor_Saida_Almox.Controls.Add(Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox)
        Me.Gbx_Eq_Medidor_Saida_Almox.Controls.Add(Me.Lbl_Eq_Medidor_Tipo_Ordem_Saida_Almox)
        Me.Gbx_Eq_Medidor_Saida_Almox.Controls.Add(Me.Lbl_Eq_Medidor_Sub_Ordem_Saida_Almox)
        Me.Gbx_Eq_Medidor_Saida_Almox.Controls.Add(Me.Lbl_Eq_Medidor_Ordem_Saida_Almox)
        Me.Gbx_Eq_Medidor_Saida_Almox.Controls.Add(Me.Txt_Eq_Medidor_Sub_Ordem_Saida_Almox)
        Me.Gbx_Eq_Medidor_Saida_Almox.Controls.Add(Me.Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox)
        Me.Gbx_Eq_Medidor_Saida_Almox.Controls.Add(Me.Txt_Eq_Medidor_Ordem_Saida_Almox)
        Me.Gbx_Eq_Medidor_Saida_Almox.Controls.Add(Me.Txt_Eq_Medidor_Data_Saida_Almox)
        Me.Gbx_Eq_Medidor_Saida_Almox.Controls.Add(Me.Lbl_Eq_Medidor_Data_Saida_Almox)
        Me.Gbx_Eq_Medidor_Saida_Almox.Controls.Add(Me.Txt_Eq_Medidor_Data_Requisicao_Almox)
        Me.Gbx_Eq_Medidor_Saida_Almox.Controls.Add(Me.Lbl_Eq_Medidor_Data_Requisicao_Almox)
        Me.Gbx_Eq_Medidor_Saida_Almox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Gbx_Eq_Medidor_Saida_Almox.Location = New System.Drawing.Point(3, 3)
        Me.Gbx_Eq_Medidor_Saida_Almox.Name = "Gbx_Eq_Medidor_Saida_Almox"
        Me.Gbx_Eq_Medidor_Saida_Almox.Size = New System.Drawing.Size(928, 453)
        Me.Gbx_Eq_Medidor_Saida_Almox.TabIndex = 0
        Me.Gbx_Eq_Medidor_Saida_Almox.TabStop = False
        '
        'Dwg_Saida_Det_Almox
        '
        Me.Dwg_Saida_Det_Almox.AllowUserToAddRows = False
        Me.Dwg_Saida_Det_Almox.AllowUserToDeleteRows = False
        Me.Dwg_Saida_Det_Almox.AllowUserToOrderColumns = True
        Me.Dwg_Saida_Det_Almox.AllowUserToResizeRows = False
        Me.Dwg_Saida_Det_Almox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dwg_Saida_Det_Almox.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Saida_Det_Almox.EnableHeadersVisualStyles = False
        Me.Dwg_Saida_Det_Almox.Location = New System.Drawing.Point(9, 45)
        Me.Dwg_Saida_Det_Almox.MultiSelect = False
        Me.Dwg_Saida_Det_Almox.Name = "Dwg_Saida_Det_Almox"
        Me.Dwg_Saida_Det_Almox.ReadOnly = True
        Me.Dwg_Saida_Det_Almox.RowHeadersVisible = False
        Me.Dwg_Saida_Det_Almox.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Saida_Det_Almox.ShowCellErrors = False
        Me.Dwg_Saida_Det_Almox.ShowCellToolTips = False
        Me.Dwg_Saida_Det_Almox.ShowEditingIcon = False
        Me.Dwg_Saida_Det_Almox.ShowRowErrors = False
        Me.Dwg_Saida_Det_Almox.Size = New System.Drawing.Size(913, 402)
        Me.Dwg_Saida_Det_Almox.TabIndex = 11
        '
        'Txt_Eq_Medidor_Id_Ordem_Saida_Almox
        '
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox.Location = New System.Drawing.Point(895, 16)
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox.MaxLength = 20
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox.Name = "Txt_Eq_Medidor_Id_Ordem_Saida_Almox"
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox.TabIndex = 10
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox.TabStop = False
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox.Text = "0"
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox.Visible = False
        '
        'Lbl_Eq_Medidor_Tipo_Ordem_Saida_Almox
        '
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Saida_Almox.Location = New System.Drawing.Point(677, 20)
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Saida_Almox.Name = "Lbl_Eq_Medidor_Tipo_Ordem_Saida_Almox"
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Saida_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Saida_Almox.TabIndex = 8
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Saida_Almox.Text = "Tipo:"
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Eq_Medidor_Sub_Ordem_Saida_Almox
        '
        Me.Lbl_Eq_Medidor_Sub_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Eq_Medidor_Sub_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Sub_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Eq_Medidor_Sub_Ordem_Saida_Almox.Location = New System.Drawing.Point(457, 20)
        Me.Lbl_Eq_Medidor_Sub_Ordem_Saida_Almox.Name = "Lbl_Eq_Medidor_Sub_Ordem_Saida_Almox"
        Me.Lbl_Eq_Medidor_Sub_Ordem_Saida_Almox.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Eq_Medidor_Sub_Ordem_Saida_Almox.TabIndex = 6
        Me.Lbl_Eq_Medidor_Sub_Ordem_Saida_Almox.Text = "Sub-Ordem:"
        Me.Lbl_Eq_Medidor_Sub_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Eq_Medidor_Ordem_Saida_Almox
        '
        Me.Lbl_Eq_Medidor_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Eq_Medidor_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Eq_Medidor_Ordem_Saida_Almox.Location = New System.Drawing.Point(262, 20)
        Me.Lbl_Eq_Medidor_Ordem_Saida_Almox.Name = "Lbl_Eq_Medidor_Ordem_Saida_Almox"
        Me.Lbl_Eq_Medidor_Ordem_Saida_Almox.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Eq_Medidor_Ordem_Saida_Almox.TabIndex = 4
        Me.Lbl_Eq_Medidor_Ordem_Saida_Almox.Text = "Ordem:"
        Me.Lbl_Eq_Medidor_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Eq_Medidor_Sub_Ordem_Saida_Almox
        '
        Me.Txt_Eq_Medidor_Sub_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Eq_Medidor_Sub_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Sub_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Eq_Medidor_Sub_Ordem_Saida_Almox.Location = New System.Drawing.Point(535, 16)
        Me.Txt_Eq_Medidor_Sub_Ordem_Saida_Almox.MaxLength = 255
        Me.Txt_Eq_Medidor_Sub_Ordem_Saida_Almox.Name = "Txt_Eq_Medidor_Sub_Ordem_Saida_Almox"
        Me.Txt_Eq_Medidor_Sub_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Sub_Ordem_Saida_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Eq_Medidor_Sub_Ordem_Saida_Almox.TabIndex = 7
        Me.Txt_Eq_Medidor_Sub_Ordem_Saida_Almox.TabStop = False
        '
        'Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox
        '
        Me.Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox.Location = New System.Drawing.Point(716, 16)
        Me.Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox.MaxLength = 10
        Me.Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox.Name = "Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox"
        Me.Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox.Size = New System.Drawing.Size(41, 23)
        Me.Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox.TabIndex = 9
        Me.Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox.TabStop = False
        Me.Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Eq_Medidor_Ordem_Saida_Almox
        '
        Me.Txt_Eq_Medidor_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Eq_Medidor_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Eq_Medidor_Ordem_Saida_Almox.Location = New System.Drawing.Point(315, 16)
        Me.Txt_Eq_Medidor_Ordem_Saida_Almox.MaxLength = 255
        Me.Txt_Eq_Medidor_Ordem_Saida_Almox.Name = "Txt_Eq_Medidor_Ordem_Saida_Almox"
        Me.Txt_Eq_Medidor_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Ordem_Saida_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Eq_Medidor_Ordem_Saida_Almox.TabIndex = 5
        Me.Txt_Eq_Medidor_Ordem_Saida_Almox.TabStop = False
        '
        'Txt_Eq_Medidor_Data_Saida_Almox
        '
        Me.Txt_Eq_Medidor_Data_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Data_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Eq_Medidor_Data_Saida_Almox.Location = New System.Drawing.Point(184, 16)
        Me.Txt_Eq_Medidor_Data_Saida_Almox.MaxLength = 255
        Me.Txt_Eq_Medidor_Data_Saida_Almox.Name = "Txt_Eq_Medidor_Data_Saida_Almox"
        Me.Txt_Eq_Medidor_Data_Saida_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Data_Saida_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Eq_Medidor_Data_Saida_Almox.TabIndex = 3
        Me.Txt_Eq_Medidor_Data_Saida_Almox.TabStop = False
        Me.Txt_Eq_Medidor_Data_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Eq_Medidor_Data_Saida_Almox
        '
        Me.Lbl_Eq_Medidor_Data_Saida_Almox.AutoSize = True
        Me.Lbl_Eq_Medidor_Data_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Data_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Eq_Medidor_Data_Saida_Almox.Location = New System.Drawing.Point(132, 20)
        Me.Lbl_Eq_Medidor_Data_Saida_Almox.Name = "Lbl_Eq_Medidor_Data_Saida_Almox"
        Me.Lbl_Eq_Medidor_Data_Saida_Almox.Size = New System.Drawing.Size(38, 15)
        Me.Lbl_Eq_Medidor_Data_Saida_Almox.TabIndex = 2
        Me.Lbl_Eq_Medidor_Data_Saida_Almox.Text = "Saída:"
        Me.Lbl_Eq_Medidor_Data_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Eq_Medidor_Data_Requisicao_Almox
        '
        Me.Txt_Eq_Medidor_Data_Requisicao_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Data_Requisicao_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Eq_Medidor_Data_Requisicao_Almox.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Eq_Medidor_Data_Requisicao_Almox.MaxLength = 255
        Me.Txt_Eq_Medidor_Data_Requisicao_Almox.Name = "Txt_Eq_Medidor_Data_Requisicao_Almox"
        Me.Txt_Eq_Medidor_Data_Requisicao_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Data_Requisicao_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Eq_Medidor_Data_Requisicao_Almox.TabIndex = 1
        Me.Txt_Eq_Medidor_Data_Requisicao_Almox.TabStop = False
        Me.Txt_Eq_Medidor_Data_Requisicao_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Eq_Medidor_Data_Requisicao_Almox
        '
        Me.Lbl_Eq_Medidor_Data_Requisicao_Almox.AutoSize = True
        Me.Lbl_Eq_Medidor_Data_Requisicao_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Data_Requisicao_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Eq_Medidor_Data_Requisicao_Almox.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Eq_Medidor_Data_Requisicao_Almox.Name = "Lbl_Eq_Medidor_Data_Requisicao_Almox"
        Me.Lbl_Eq_Medidor_Data_Requisicao_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Eq_Medidor_Data_Requisicao_Almox.TabIndex = 0
        Me.Lbl_Eq_Medidor_Data_Requisicao_Almox.Text = "Req.:"
        Me.Lbl_Eq_Medidor_Data_Requisicao_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados_Tpg_Validacao
        '
        Me.Tcl_Dados_Tpg_Validacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Validacao.Controls.Add(Me.Tlp_Validacao)
        Me.Tcl_Dados_Tpg_Validacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Validacao.Name = "Tcl_Dados_Tpg_Validacao"
        Me.Tcl_Dados_Tpg_Validacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Validacao.Size = New System.Drawing.Size(948, 493)
        Me.Tcl_Dados_Tpg_Validacao.TabIndex = 4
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
        Me.Tlp_Validacao.Size = New System.Drawing.Size(942, 487)
        Me.Tlp_Validacao.TabIndex = 1
        '
        'Tlp_Validacao_Requisicao
        '
        Me.Tlp_Validacao_Requisicao.ColumnCount = 1
        Me.Tlp_Validacao_Requisicao.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Validacao_Requisicao.Controls.Add(Me.Dwg_Valida_Total_Instalar, 0, 0)
        Me.Tlp_Validacao_Requisicao.Controls.Add(Me.Txt_Analise_Requisicao, 0, 1)
        Me.Tlp_Validacao_Requisicao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao_Requisicao.Location = New System.Drawing.Point(0, 243)
        Me.Tlp_Validacao_Requisicao.Margin = New System.Windows.Forms.Padding(0)
        Me.Tlp_Validacao_Requisicao.Name = "Tlp_Validacao_Requisicao"
        Me.Tlp_Validacao_Requisicao.RowCount = 2
        Me.Tlp_Validacao_Requisicao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Requisicao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Requisicao.Size = New System.Drawing.Size(942, 244)
        Me.Tlp_Validacao_Requisicao.TabIndex = 1
        '
        'Dwg_Valida_Total_Instalar
        '
        Me.Dwg_Valida_Total_Instalar.AllowUserToOrderColumns = True
        Me.Dwg_Valida_Total_Instalar.AllowUserToResizeRows = False
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Valida_Total_Instalar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.Dwg_Valida_Total_Instalar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Instalar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Valida_Total_Instalar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Valida_Total_Instalar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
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
        Me.Dwg_Valida_Total_Instalar.Size = New System.Drawing.Size(936, 116)
        Me.Dwg_Valida_Total_Instalar.TabIndex = 0
        Me.Dwg_Valida_Total_Instalar.TabStop = False
        '
        'Txt_Analise_Requisicao
        '
        Me.Txt_Analise_Requisicao.AcceptsReturn = True
        Me.Txt_Analise_Requisicao.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Requisicao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Requisicao.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Analise_Requisicao.Location = New System.Drawing.Point(3, 125)
        Me.Txt_Analise_Requisicao.Multiline = True
        Me.Txt_Analise_Requisicao.Name = "Txt_Analise_Requisicao"
        Me.Txt_Analise_Requisicao.ReadOnly = True
        Me.Txt_Analise_Requisicao.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Requisicao.Size = New System.Drawing.Size(936, 116)
        Me.Txt_Analise_Requisicao.TabIndex = 1
        Me.Txt_Analise_Requisicao.TabStop = False
        '
        'Tlp_Validacao_Laudo
        '
        Me.Tlp_Validacao_Laudo.AutoScroll = True
        Me.Tlp_Validacao_Laudo.ColumnCount = 1
    End Sub

End Class
