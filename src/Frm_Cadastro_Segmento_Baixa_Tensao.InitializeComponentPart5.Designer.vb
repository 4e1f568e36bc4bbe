Partial Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Subestacao, "Cadastro")
        '
        'Btn_Cadastro_Subestacao
        '
        Me.Btn_Cadastro_Subestacao.UseVisualStyleBackColor = True

        '
        'Btn_Reg_Pri_Conjunto_Eletrico
        '
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Name = "Btn_Reg_Pri_Conjunto_Eletrico"
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabIndex = 3
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Conjunto_Eletrico, "Primeiro Registro")
        Me.Btn_Reg_Pri_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Alimentador
        '
        Me.Btn_Reg_Ant_Alimentador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Alimentador.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Alimentador.Name = "Btn_Reg_Ant_Alimentador"
        Me.Btn_Reg_Ant_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Alimentador.TabIndex = 24
        Me.Btn_Reg_Ant_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Alimentador, "Registro Anterior")
        Me.Btn_Reg_Ant_Alimentador.UseVisualStyleBackColor = True
        '
        'Lbl_Segmento_Condutor
        '
        Me.Lbl_Segmento_Condutor.AutoSize = True
        Me.Lbl_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Segmento_Condutor.Location = New System.Drawing.Point(7, 36)
        Me.Lbl_Segmento_Condutor.Name = "Lbl_Segmento_Condutor"
        Me.Lbl_Segmento_Condutor.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Segmento_Condutor.TabIndex = 7
        Me.Lbl_Segmento_Condutor.Text = "Seg. Condutor:"
        Me.Lbl_Segmento_Condutor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Segmento_Condutor
        '
        Me.Txt_Sg_Segmento_Condutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Segmento_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Condutor.Location = New System.Drawing.Point(380, 33)
        Me.Txt_Sg_Segmento_Condutor.MaxLength = 100
        Me.Txt_Sg_Segmento_Condutor.Name = "Txt_Sg_Segmento_Condutor"
        Me.Txt_Sg_Segmento_Condutor.ReadOnly = True
        Me.Txt_Sg_Segmento_Condutor.Size = New System.Drawing.Size(571, 23)
        Me.Txt_Sg_Segmento_Condutor.TabIndex = 15
        Me.Txt_Sg_Segmento_Condutor.TabStop = False
        Me.Txt_Sg_Segmento_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Tipo_Natureza_Segmento
        '
        Me.Txt_Sg_Tipo_Natureza_Segmento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Natureza_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Tipo_Natureza_Segmento.MaxLength = 2
        Me.Txt_Sg_Tipo_Natureza_Segmento.Name = "Txt_Sg_Tipo_Natureza_Segmento"
        Me.Txt_Sg_Tipo_Natureza_Segmento.ReadOnly = True
        Me.Txt_Sg_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(48, 23)
        Me.Txt_Sg_Tipo_Natureza_Segmento.TabIndex = 18
        Me.Txt_Sg_Tipo_Natureza_Segmento.TabStop = False
        Me.Txt_Sg_Tipo_Natureza_Segmento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Natureza_Segmento
        '
        Me.Lbl_Tipo_Natureza_Segmento.AutoSize = True
        Me.Lbl_Tipo_Natureza_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Tipo_Natureza_Segmento.Name = "Lbl_Tipo_Natureza_Segmento"
        Me.Lbl_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Tipo_Natureza_Segmento.TabIndex = 10
        Me.Lbl_Tipo_Natureza_Segmento.Text = "Natureza:"
        Me.Lbl_Tipo_Natureza_Segmento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Condutor_Isolacao_Fase_3
        '
        Me.Txt_Id_Condutor_Isolacao_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(61, 50)
        Me.Txt_Id_Condutor_Isolacao_Fase_3.MaxLength = 20
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Name = "Txt_Id_Condutor_Isolacao_Fase_3"
        Me.Txt_Id_Condutor_Isolacao_Fase_3.ReadOnly = True
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Isolacao_Fase_3.TabIndex = 9
        Me.Txt_Id_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Text = "0"
        Me.Txt_Id_Condutor_Isolacao_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Segmento_Condutor
        '
        Me.Txt_Ds_Segmento_Condutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Condutor.Location = New System.Drawing.Point(104, 60)
        Me.Txt_Ds_Segmento_Condutor.MaxLength = 255
        Me.Txt_Ds_Segmento_Condutor.Name = "Txt_Ds_Segmento_Condutor"
        Me.Txt_Ds_Segmento_Condutor.ReadOnly = True
        Me.Txt_Ds_Segmento_Condutor.Size = New System.Drawing.Size(847, 23)
        Me.Txt_Ds_Segmento_Condutor.TabIndex = 17
        Me.Txt_Ds_Segmento_Condutor.TabStop = False
        '
        'Txt_Id_Segmento_Condutor
        '
        Me.Txt_Id_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Condutor.Location = New System.Drawing.Point(104, 33)
        Me.Txt_Id_Segmento_Condutor.MaxLength = 20
        Me.Txt_Id_Segmento_Condutor.Name = "Txt_Id_Segmento_Condutor"
        Me.Txt_Id_Segmento_Condutor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Condutor.TabIndex = 8
        Me.Txt_Id_Segmento_Condutor.Text = "0"
        Me.Txt_Id_Segmento_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Natureza_Segmento
        '
        Me.Txt_Ds_Tipo_Natureza_Segmento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Natureza_Segmento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Natureza_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(427, 36)
        Me.Txt_Ds_Tipo_Natureza_Segmento.MaxLength = 255
        Me.Txt_Ds_Tipo_Natureza_Segmento.Name = "Txt_Ds_Tipo_Natureza_Segmento"
        Me.Txt_Ds_Tipo_Natureza_Segmento.ReadOnly = True
        Me.Txt_Ds_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(524, 23)
        Me.Txt_Ds_Tipo_Natureza_Segmento.TabIndex = 19
        Me.Txt_Ds_Tipo_Natureza_Segmento.TabStop = False
        '
        'Txt_Id_Tipo_Natureza_Segmento
        '
        Me.Txt_Id_Tipo_Natureza_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Tipo_Natureza_Segmento.MaxLength = 20
        Me.Txt_Id_Tipo_Natureza_Segmento.Name = "Txt_Id_Tipo_Natureza_Segmento"
        Me.Txt_Id_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Natureza_Segmento.TabIndex = 11
        Me.Txt_Id_Tipo_Natureza_Segmento.Text = "0"
        Me.Txt_Id_Tipo_Natureza_Segmento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Condutor
        '
        Me.Tcl_Dados_Condutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tcl_Dados_Condutor.Controls.Add(Me.Tcl_Dados_Condutor_Tpg_Material)
        Me.Tcl_Dados_Condutor.Controls.Add(Me.Tcl_Dados_Condutor_Tpg_Isolacao)
        Me.Tcl_Dados_Condutor.Controls.Add(Me.Tcl_Dados_Condutor_Tpg_Bitola)
        Me.Tcl_Dados_Condutor.Controls.Add(Me.Tcl_Dados_Condutor_Tpg_Outros)
        Me.Tcl_Dados_Condutor.Location = New System.Drawing.Point(7, 144)
        Me.Tcl_Dados_Condutor.MinimumSize = New System.Drawing.Size(944, 126)
        Me.Tcl_Dados_Condutor.Name = "Tcl_Dados_Condutor"
        Me.Tcl_Dados_Condutor.SelectedIndex = 0
        Me.Tcl_Dados_Condutor.Size = New System.Drawing.Size(944, 126)
        Me.Tcl_Dados_Condutor.TabIndex = 24
        '
        'Tcl_Dados_Condutor_Tpg_Material
        '
        Me.Tcl_Dados_Condutor_Tpg_Material.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Sg_Condutor_Material_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Lbl_Condutor_Material_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Ds_Condutor_Material_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Id_Condutor_Material_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Sg_Condutor_Material_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Lbl_Condutor_Material_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Ds_Condutor_Material_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Id_Condutor_Material_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Sg_Condutor_Material_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Lbl_Condutor_Material_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Ds_Condutor_Material_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Id_Condutor_Material_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Sg_Condutor_Material_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Lbl_Condutor_Material_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Ds_Condutor_Material_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Id_Condutor_Material_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Material.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Condutor_Tpg_Material.Name = "Tcl_Dados_Condutor_Tpg_Material"
        Me.Tcl_Dados_Condutor_Tpg_Material.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Condutor_Tpg_Material.Size = New System.Drawing.Size(936, 98)
        Me.Tcl_Dados_Condutor_Tpg_Material.TabIndex = 0
        Me.Tcl_Dados_Condutor_Tpg_Material.Text = "Material"
        '
        'Txt_Sg_Condutor_Material_Neutro
        '
        Me.Txt_Sg_Condutor_Material_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Material_Neutro.Location = New System.Drawing.Point(190, 72)
        Me.Txt_Sg_Condutor_Material_Neutro.MaxLength = 3
        Me.Txt_Sg_Condutor_Material_Neutro.Name = "Txt_Sg_Condutor_Material_Neutro"
        Me.Txt_Sg_Condutor_Material_Neutro.ReadOnly = True
        Me.Txt_Sg_Condutor_Material_Neutro.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Material_Neutro.TabIndex = 14
        Me.Txt_Sg_Condutor_Material_Neutro.TabStop = False
        Me.Txt_Sg_Condutor_Material_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Material_Neutro
        '
        Me.Lbl_Condutor_Material_Neutro.AutoSize = True
        Me.Lbl_Condutor_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Material_Neutro.Location = New System.Drawing.Point(8, 75)
        Me.Lbl_Condutor_Material_Neutro.Name = "Lbl_Condutor_Material_Neutro"
        Me.Lbl_Condutor_Material_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Condutor_Material_Neutro.TabIndex = 12
        Me.Lbl_Condutor_Material_Neutro.Text = "Neutro:"
        Me.Lbl_Condutor_Material_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Material_Neutro
        '
        Me.Txt_Ds_Condutor_Material_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Material_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Material_Neutro.Location = New System.Drawing.Point(233, 72)
        Me.Txt_Ds_Condutor_Material_Neutro.MaxLength = 255
        Me.Txt_Ds_Condutor_Material_Neutro.Name = "Txt_Ds_Condutor_Material_Neutro"
        Me.Txt_Ds_Condutor_Material_Neutro.ReadOnly = True
        Me.Txt_Ds_Condutor_Material_Neutro.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Condutor_Material_Neutro.TabIndex = 15
        Me.Txt_Ds_Condutor_Material_Neutro.TabStop = False
        '
        'Txt_Id_Condutor_Material_Neutro
        '
        Me.Txt_Id_Condutor_Material_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Material_Neutro.Location = New System.Drawing.Point(61, 72)
        Me.Txt_Id_Condutor_Material_Neutro.MaxLength = 20
        Me.Txt_Id_Condutor_Material_Neutro.Name = "Txt_Id_Condutor_Material_Neutro"
        Me.Txt_Id_Condutor_Material_Neutro.ReadOnly = True
        Me.Txt_Id_Condutor_Material_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Material_Neutro.TabIndex = 13
        Me.Txt_Id_Condutor_Material_Neutro.TabStop = False
        Me.Txt_Id_Condutor_Material_Neutro.Text = "0"
        Me.Txt_Id_Condutor_Material_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Condutor_Material_Fase_3
        '
        Me.Txt_Sg_Condutor_Material_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Material_Fase_3.Location = New System.Drawing.Point(190, 50)
        Me.Txt_Sg_Condutor_Material_Fase_3.MaxLength = 3
        Me.Txt_Sg_Condutor_Material_Fase_3.Name = "Txt_Sg_Condutor_Material_Fase_3"
        Me.Txt_Sg_Condutor_Material_Fase_3.ReadOnly = True
        Me.Txt_Sg_Condutor_Material_Fase_3.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Material_Fase_3.TabIndex = 10
        Me.Txt_Sg_Condutor_Material_Fase_3.TabStop = False
        Me.Txt_Sg_Condutor_Material_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Material_Fase_3
        '
        Me.Lbl_Condutor_Material_Fase_3.AutoSize = True
        Me.Lbl_Condutor_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Material_Fase_3.Location = New System.Drawing.Point(8, 53)
        Me.Lbl_Condutor_Material_Fase_3.Name = "Lbl_Condutor_Material_Fase_3"
        Me.Lbl_Condutor_Material_Fase_3.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Material_Fase_3.TabIndex = 8
        Me.Lbl_Condutor_Material_Fase_3.Text = "Fase 3:"
        Me.Lbl_Condutor_Material_Fase_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Material_Fase_3
        '
        Me.Txt_Ds_Condutor_Material_Fase_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Material_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Material_Fase_3.Location = New System.Drawing.Point(233, 50)
        Me.Txt_Ds_Condutor_Material_Fase_3.MaxLength = 255
        Me.Txt_Ds_Condutor_Material_Fase_3.Name = "Txt_Ds_Condutor_Material_Fase_3"
        Me.Txt_Ds_Condutor_Material_Fase_3.ReadOnly = True
        Me.Txt_Ds_Condutor_Material_Fase_3.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Condutor_Material_Fase_3.TabIndex = 11
        Me.Txt_Ds_Condutor_Material_Fase_3.TabStop = False
        '
        'Txt_Id_Condutor_Material_Fase_3
        '
        Me.Txt_Id_Condutor_Material_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Material_Fase_3.Location = New System.Drawing.Point(61, 50)
        Me.Txt_Id_Condutor_Material_Fase_3.MaxLength = 20
        Me.Txt_Id_Condutor_Material_Fase_3.Name = "Txt_Id_Condutor_Material_Fase_3"
        Me.Txt_Id_Condutor_Material_Fase_3.ReadOnly = True
        Me.Txt_Id_Condutor_Material_Fase_3.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Material_Fase_3.TabIndex = 9
        Me.Txt_Id_Condutor_Material_Fase_3.TabStop = False
        Me.Txt_Id_Condutor_Material_Fase_3.Text = "0"
        Me.Txt_Id_Condutor_Material_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Condutor_Material_Fase_2
        '
        Me.Txt_Sg_Condutor_Material_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Material_Fase_2.Location = New System.Drawing.Point(190, 28)
        Me.Txt_Sg_Condutor_Material_Fase_2.MaxLength = 3
        Me.Txt_Sg_Condutor_Material_Fase_2.Name = "Txt_Sg_Condutor_Material_Fase_2"
        Me.Txt_Sg_Condutor_Material_Fase_2.ReadOnly = True
        Me.Txt_Sg_Condutor_Material_Fase_2.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Material_Fase_2.TabIndex = 6
        Me.Txt_Sg_Condutor_Material_Fase_2.TabStop = False
        Me.Txt_Sg_Condutor_Material_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Material_Fase_2
        '
        Me.Lbl_Condutor_Material_Fase_2.AutoSize = True
        Me.Lbl_Condutor_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Material_Fase_2.Location = New System.Drawing.Point(8, 31)
        Me.Lbl_Condutor_Material_Fase_2.Name = "Lbl_Condutor_Material_Fase_2"
        Me.Lbl_Condutor_Material_Fase_2.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Material_Fase_2.TabIndex = 4
        Me.Lbl_Condutor_Material_Fase_2.Text = "Fase 2:"
        Me.Lbl_Condutor_Material_Fase_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Material_Fase_2
        '
        Me.Txt_Ds_Condutor_Material_Fase_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Material_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Material_Fase_2.Location = New System.Drawing.Point(233, 28)
        Me.Txt_Ds_Condutor_Material_Fase_2.MaxLength = 255
        Me.Txt_Ds_Condutor_Material_Fase_2.Name = "Txt_Ds_Condutor_Material_Fase_2"
        Me.Txt_Ds_Condutor_Material_Fase_2.ReadOnly = True
        Me.Txt_Ds_Condutor_Material_Fase_2.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Condutor_Material_Fase_2.TabIndex = 7
        Me.Txt_Ds_Condutor_Material_Fase_2.TabStop = False
        '
        'Txt_Id_Condutor_Material_Fase_2
        '
        Me.Txt_Id_Condutor_Material_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Material_Fase_2.Location = New System.Drawing.Point(61, 28)
        Me.Txt_Id_Condutor_Material_Fase_2.MaxLength = 20
        Me.Txt_Id_Condutor_Material_Fase_2.Name = "Txt_Id_Condutor_Material_Fase_2"
        Me.Txt_Id_Condutor_Material_Fase_2.ReadOnly = True
        Me.Txt_Id_Condutor_Material_Fase_2.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Material_Fase_2.TabIndex = 5
        Me.Txt_Id_Condutor_Material_Fase_2.TabStop = False
        Me.Txt_Id_Condutor_Material_Fase_2.Text = "0"
        Me.Txt_Id_Condutor_Material_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Condutor_Material_Fase_1
        '
        Me.Txt_Sg_Condutor_Material_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Material_Fase_1.Location = New System.Drawing.Point(190, 6)
        Me.Txt_Sg_Condutor_Material_Fase_1.MaxLength = 3
        Me.Txt_Sg_Condutor_Material_Fase_1.Name = "Txt_Sg_Condutor_Material_Fase_1"
        Me.Txt_Sg_Condutor_Material_Fase_1.ReadOnly = True
        Me.Txt_Sg_Condutor_Material_Fase_1.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Material_Fase_1.TabIndex = 2
        Me.Txt_Sg_Condutor_Material_Fase_1.TabStop = False
        Me.Txt_Sg_Condutor_Material_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Material_Fase_1
        '
        Me.Lbl_Condutor_Material_Fase_1.AutoSize = True
        Me.Lbl_Condutor_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Material_Fase_1.Location = New System.Drawing.Point(8, 9)
        Me.Lbl_Condutor_Material_Fase_1.Name = "Lbl_Condutor_Material_Fase_1"
        Me.Lbl_Condutor_Material_Fase_1.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Material_Fase_1.TabIndex = 0
        Me.Lbl_Condutor_Material_Fase_1.Text = "Fase 1:"
        Me.Lbl_Condutor_Material_Fase_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Material_Fase_1
        '
        Me.Txt_Ds_Condutor_Material_Fase_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Material_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Material_Fase_1.Location = New System.Drawing.Point(233, 6)
        Me.Txt_Ds_Condutor_Material_Fase_1.MaxLength = 255
        Me.Txt_Ds_Condutor_Material_Fase_1.Name = "Txt_Ds_Condutor_Material_Fase_1"
        Me.Txt_Ds_Condutor_Material_Fase_1.ReadOnly = True
        Me.Txt_Ds_Condutor_Material_Fase_1.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Condutor_Material_Fase_1.TabIndex = 3
        Me.Txt_Ds_Condutor_Material_Fase_1.TabStop = False
        '
        'Txt_Id_Condutor_Material_Fase_1
        '
        Me.Txt_Id_Condutor_Material_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Material_Fase_1.Location = New System.Drawing.Point(61, 6)
        Me.Txt_Id_Condutor_Material_Fase_1.MaxLength = 20
        Me.Txt_Id_Condutor_Material_Fase_1.Name = "Txt_Id_Condutor_Material_Fase_1"
        Me.Txt_Id_Condutor_Material_Fase_1.ReadOnly = True
        Me.Txt_Id_Condutor_Material_Fase_1.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Material_Fase_1.TabIndex = 1
        Me.Txt_Id_Condutor_Material_Fase_1.TabStop = False
        Me.Txt_Id_Condutor_Material_Fase_1.Text = "0"
        Me.Txt_Id_Condutor_Material_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Condutor_Tpg_Isolacao
        '
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Sg_Condutor_Isolacao_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Lbl_Condutor_Isolacao_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Ds_Condutor_Isolacao_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Id_Condutor_Isolacao_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Sg_Condutor_Isolacao_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Lbl_Condutor_Isolacao_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Ds_Condutor_Isolacao_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Id_Condutor_Isolacao_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Sg_Condutor_Isolacao_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Lbl_Condutor_Isolacao_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Ds_Condutor_Isolacao_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Id_Condutor_Isolacao_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Sg_Condutor_Isolacao_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Lbl_Condutor_Isolacao_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Ds_Condutor_Isolacao_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Id_Condutor_Isolacao_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Name = "Tcl_Dados_Condutor_Tpg_Isolacao"
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Size = New System.Drawing.Size(936, 98)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.TabIndex = 1
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Text = "Isolação"
        '
        'Txt_Sg_Condutor_Isolacao_Neutro
        '
        Me.Txt_Sg_Condutor_Isolacao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(190, 72)
        Me.Txt_Sg_Condutor_Isolacao_Neutro.MaxLength = 3
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Name = "Txt_Sg_Condutor_Isolacao_Neutro"
        Me.Txt_Sg_Condutor_Isolacao_Neutro.ReadOnly = True
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Isolacao_Neutro.TabIndex = 14
        Me.Txt_Sg_Condutor_Isolacao_Neutro.TabStop = False
        Me.Txt_Sg_Condutor_Isolacao_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Isolacao_Neutro
        '
        Me.Lbl_Condutor_Isolacao_Neutro.AutoSize = True
        Me.Lbl_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(8, 75)
        Me.Lbl_Condutor_Isolacao_Neutro.Name = "Lbl_Condutor_Isolacao_Neutro"
        Me.Lbl_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Condutor_Isolacao_Neutro.TabIndex = 12
        Me.Lbl_Condutor_Isolacao_Neutro.Text = "Neutro:"
        Me.Lbl_Condutor_Isolacao_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Isolacao_Neutro
        '
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Isolacao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(233, 72)
        Me.Txt_Ds_Condutor_Isolacao_Neutro.MaxLength = 255
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Name = "Txt_Ds_Condutor_Isolacao_Neutro"
        Me.Txt_Ds_Condutor_Isolacao_Neutro.ReadOnly = True
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Condutor_Isolacao_Neutro.TabIndex = 15
        Me.Txt_Ds_Condutor_Isolacao_Neutro.TabStop = False
        '
        'Txt_Id_Condutor_Isolacao_Neutro
        '
        Me.Txt_Id_Condutor_Isolacao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(61, 72)
        Me.Txt_Id_Condutor_Isolacao_Neutro.MaxLength = 20
        Me.Txt_Id_Condutor_Isolacao_Neutro.Name = "Txt_Id_Condutor_Isolacao_Neutro"
        Me.Txt_Id_Condutor_Isolacao_Neutro.ReadOnly = True
        Me.Txt_Id_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Isolacao_Neutro.TabIndex = 13
        Me.Txt_Id_Condutor_Isolacao_Neutro.TabStop = False
        Me.Txt_Id_Condutor_Isolacao_Neutro.Text = "0"
        Me.Txt_Id_Condutor_Isolacao_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Condutor_Isolacao_Fase_3
        '
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(190, 50)
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.MaxLength = 3
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Name = "Txt_Sg_Condutor_Isolacao_Fase_3"
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.ReadOnly = True
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.TabIndex = 10
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Isolacao_Fase_3
        '
        Me.Lbl_Condutor_Isolacao_Fase_3.AutoSize = True
        Me.Lbl_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(8, 53)
        Me.Lbl_Condutor_Isolacao_Fase_3.Name = "Lbl_Condutor_Isolacao_Fase_3"
        Me.Lbl_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Isolacao_Fase_3.TabIndex = 8
        Me.Lbl_Condutor_Isolacao_Fase_3.Text = "Fase 3:"
        Me.Lbl_Condutor_Isolacao_Fase_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 479)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(979, 22)
        Me.Sts_Barra_Situacao.TabIndex = 2
        Me.Sts_Barra_Situacao.Text = "StatusStrip1"
        '
        'Sts_Barra_Situacao_Tssl_Data_Cadastro
        '
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Name = "Sts_Barra_Situacao_Tssl_Data_Cadastro"
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Size = New System.Drawing.Size(140, 17)
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Text = "Cadastrado em:__/__/____"
        '
        'Sts_Barra_Situacao_Tssl_Ultima_Movimentacao
        '
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Name = "Sts_Barra_Situacao_Tssl_Ultima_Movimentacao"
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Size = New System.Drawing.Size(128, 17)
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Text = "Última Movimentação:"
        '
        'Sts_Barra_Situacao_Tssl_Usuario_Data
        '
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Name = "Sts_Barra_Situacao_Tssl_Usuario_Data"
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Size = New System.Drawing.Size(0, 17)
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao, Me.Tsp_Barra_Opcoes_Tsb_Dividir, Me.Tsp_Barra_Opcoes_Tsb_Atualizar})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(979, 54)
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
        '
        'Tsp_Barra_Opcoes_Tsb_Salvar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = False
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
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Localizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Image = My.Resources.Resources.search
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Name = "Tsp_Barra_Opcoes_Tsb_Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text = "&Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Imprimir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Image = My.Resources.Resources.Impressora32x32
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Name = "Tsp_Barra_Opcoes_Tsb_Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Text = "&Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Primeiro
        '
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Image = My.Resources.Resources.seta_primeiro32x32
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Name = "Tsp_Barra_Opcoes_Tsb_Primeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Text = "P&rimeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Anterior
        '
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Image = My.Resources.Resources.seta_anterior32x32
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Name = "Tsp_Barra_Opcoes_Tsb_Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Text = "&Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Proximo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Image = My.Resources.Resources.seta_proximo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Name = "Tsp_Barra_Opcoes_Tsb_Proximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Text = "Pró&ximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Ultimo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Image = My.Resources.Resources.seta_ultimo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Name = "Tsp_Barra_Opcoes_Tsb_Ultimo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Text = "Úl&timo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Fechar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Image = My.Resources.Resources.home
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Name = "Tsp_Barra_Opcoes_Tsb_Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Text = "&Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator4
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Name = "Tsp_Barra_Opcoes_Tss_Separator4"
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Padrao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Image = My.Resources.Resources.start32x32
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Name = "Tsp_Barra_Opcoes_Tsb_Padrao"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Size = New System.Drawing.Size(48, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Text = "Padrão"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Dividir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.Image = My.Resources.Resources.seg_mt_d32x32
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.Name = "Tsp_Barra_Opcoes_Tsb_Dividir"
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.Size = New System.Drawing.Size(44, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.Text = "Divide"
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Retirar_Segmento_Baixa_Tensao_Dmv
        '
        Me.Btn_Retirar_Segmento_Baixa_Tensao_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Retirar_Segmento_Baixa_Tensao_Dmv.Image = My.Resources.Resources.remove16x16
        Me.Btn_Retirar_Segmento_Baixa_Tensao_Dmv.Location = New System.Drawing.Point(231, 20)
        Me.Btn_Retirar_Segmento_Baixa_Tensao_Dmv.Name = "Btn_Retirar_Segmento_Baixa_Tensao_Dmv"
        Me.Btn_Retirar_Segmento_Baixa_Tensao_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Retirar_Segmento_Baixa_Tensao_Dmv.TabIndex = 3
        Me.Btn_Retirar_Segmento_Baixa_Tensao_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Retirar_Segmento_Baixa_Tensao_Dmv, "Retirar")
        Me.Btn_Retirar_Segmento_Baixa_Tensao_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Segmento_Baixa_Tensao_Dmv
        '
        Me.Btn_Segmento_Baixa_Tensao_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Segmento_Baixa_Tensao_Dmv.Image = My.Resources.Resources.seta_left_right_16x16
        Me.Btn_Segmento_Baixa_Tensao_Dmv.Location = New System.Drawing.Point(205, 20)
        Me.Btn_Segmento_Baixa_Tensao_Dmv.Name = "Btn_Segmento_Baixa_Tensao_Dmv"
        Me.Btn_Segmento_Baixa_Tensao_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Segmento_Baixa_Tensao_Dmv.TabIndex = 2
        Me.Btn_Segmento_Baixa_Tensao_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Segmento_Baixa_Tensao_Dmv, "Trocar")
        Me.Btn_Segmento_Baixa_Tensao_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Trecho_Segmento
        '
        Me.Btn_Reg_Ult_Tipo_Trecho_Segmento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Trecho_Segmento.Name = "Btn_Reg_Ult_Tipo_Trecho_Segmento"
        Me.Btn_Reg_Ult_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Trecho_Segmento.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Trecho_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Trecho_Segmento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Trecho_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Trecho_Segmento
        '
        Me.Btn_Reg_Pri_Tipo_Trecho_Segmento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Trecho_Segmento.Name = "Btn_Reg_Pri_Tipo_Trecho_Segmento"
        Me.Btn_Reg_Pri_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Trecho_Segmento.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Trecho_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Trecho_Segmento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Trecho_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Trecho_Segmento
        '
        Me.Btn_Reg_Prox_Tipo_Trecho_Segmento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Trecho_Segmento.Name = "Btn_Reg_Prox_Tipo_Trecho_Segmento"
        Me.Btn_Reg_Prox_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Trecho_Segmento.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Trecho_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Trecho_Segmento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Trecho_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Trecho_Segmento
        '
        Me.Btn_Reg_Ant_Tipo_Trecho_Segmento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Trecho_Segmento.Name = "Btn_Reg_Ant_Tipo_Trecho_Segmento"
        Me.Btn_Reg_Ant_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Trecho_Segmento.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Trecho_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Trecho_Segmento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Trecho_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Trecho_Segmento
        '
        Me.Btn_Cadastro_Tipo_Trecho_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Trecho_Segmento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Trecho_Segmento.Name = "Btn_Cadastro_Tipo_Trecho_Segmento"
        Me.Btn_Cadastro_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Trecho_Segmento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Trecho_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Trecho_Segmento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Trecho_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Trecho_Segmento
        '
        Me.Btn_Localiza_Tipo_Trecho_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Trecho_Segmento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Trecho_Segmento.Name = "Btn_Localiza_Tipo_Trecho_Segmento"
        Me.Btn_Localiza_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Trecho_Segmento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Trecho_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Trecho_Segmento, "Localiza")
        Me.Btn_Localiza_Tipo_Trecho_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Instalacao
        '
        Me.Btn_Reg_Ult_Tipo_Instalacao.Enabled = False
        Me.Btn_Reg_Ult_Tipo_Instalacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Instalacao.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Tipo_Instalacao.Name = "Btn_Reg_Ult_Tipo_Instalacao"

    End Sub

End Class
