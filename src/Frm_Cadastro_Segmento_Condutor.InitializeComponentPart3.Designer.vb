Partial Class Frm_Cadastro_Segmento_Condutor
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Btn_Cadastro_Condutor_Isolacao_Neutro
        '
        Me.Btn_Cadastro_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(310, 93)
        Me.Btn_Cadastro_Condutor_Isolacao_Neutro.Name = "Btn_Cadastro_Condutor_Isolacao_Neutro"
        Me.Btn_Cadastro_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Condutor_Isolacao_Neutro.TabIndex = 37
        Me.Btn_Cadastro_Condutor_Isolacao_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Condutor_Isolacao_Neutro, "Cadastro")
        Me.Btn_Cadastro_Condutor_Isolacao_Neutro.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Condutor_Isolacao_Neutro
        '
        Me.Txt_Sg_Condutor_Isolacao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(337, 93)
        Me.Txt_Sg_Condutor_Isolacao_Neutro.MaxLength = 3
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Name = "Txt_Sg_Condutor_Isolacao_Neutro"
        Me.Txt_Sg_Condutor_Isolacao_Neutro.ReadOnly = True
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Isolacao_Neutro.TabIndex = 38
        Me.Txt_Sg_Condutor_Isolacao_Neutro.TabStop = False
        Me.Txt_Sg_Condutor_Isolacao_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Isolacao_Neutro
        '
        Me.Lbl_Condutor_Isolacao_Neutro.AutoSize = True
        Me.Lbl_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(8, 96)
        Me.Lbl_Condutor_Isolacao_Neutro.Name = "Lbl_Condutor_Isolacao_Neutro"
        Me.Lbl_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Condutor_Isolacao_Neutro.TabIndex = 30
        Me.Lbl_Condutor_Isolacao_Neutro.Text = "Neutro:"
        Me.Lbl_Condutor_Isolacao_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Isolacao_Neutro
        '
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Isolacao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(387, 93)
        Me.Txt_Ds_Condutor_Isolacao_Neutro.MaxLength = 255
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Name = "Txt_Ds_Condutor_Isolacao_Neutro"
        Me.Txt_Ds_Condutor_Isolacao_Neutro.ReadOnly = True
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(538, 23)
        Me.Txt_Ds_Condutor_Isolacao_Neutro.TabIndex = 39
        Me.Txt_Ds_Condutor_Isolacao_Neutro.TabStop = False
        '
        'Txt_Id_Condutor_Isolacao_Neutro
        '
        Me.Txt_Id_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(61, 93)
        Me.Txt_Id_Condutor_Isolacao_Neutro.MaxLength = 20
        Me.Txt_Id_Condutor_Isolacao_Neutro.Name = "Txt_Id_Condutor_Isolacao_Neutro"
        Me.Txt_Id_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Isolacao_Neutro.TabIndex = 31
        Me.Txt_Id_Condutor_Isolacao_Neutro.Text = "0"
        Me.Txt_Id_Condutor_Isolacao_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Condutor_Isolacao_Fase_3
        '
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(337, 64)
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.MaxLength = 3
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Name = "Txt_Sg_Condutor_Isolacao_Fase_3"
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.ReadOnly = True
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.TabIndex = 28
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Isolacao_Fase_3
        '
        Me.Lbl_Condutor_Isolacao_Fase_3.AutoSize = True
        Me.Lbl_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(8, 67)
        Me.Lbl_Condutor_Isolacao_Fase_3.Name = "Lbl_Condutor_Isolacao_Fase_3"
        Me.Lbl_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Isolacao_Fase_3.TabIndex = 20
        Me.Lbl_Condutor_Isolacao_Fase_3.Text = "Fase 3:"
        Me.Lbl_Condutor_Isolacao_Fase_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Isolacao_Fase_3
        '
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(387, 64)
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.MaxLength = 255
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Name = "Txt_Ds_Condutor_Isolacao_Fase_3"
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.ReadOnly = True
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(538, 23)
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.TabIndex = 29
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.TabStop = False
        '
        'Txt_Id_Condutor_Isolacao_Fase_3
        '
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(61, 64)
        Me.Txt_Id_Condutor_Isolacao_Fase_3.MaxLength = 20
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Name = "Txt_Id_Condutor_Isolacao_Fase_3"
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Isolacao_Fase_3.TabIndex = 21
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Text = "0"
        Me.Txt_Id_Condutor_Isolacao_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Condutor_Isolacao_Fase_2
        '
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(337, 35)
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.MaxLength = 3
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.Name = "Txt_Sg_Condutor_Isolacao_Fase_2"
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.ReadOnly = True
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.TabIndex = 18
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.TabStop = False
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Isolacao_Fase_2
        '
        Me.Lbl_Condutor_Isolacao_Fase_2.AutoSize = True
        Me.Lbl_Condutor_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(8, 38)
        Me.Lbl_Condutor_Isolacao_Fase_2.Name = "Lbl_Condutor_Isolacao_Fase_2"
        Me.Lbl_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Isolacao_Fase_2.TabIndex = 10
        Me.Lbl_Condutor_Isolacao_Fase_2.Text = "Fase 2:"
        Me.Lbl_Condutor_Isolacao_Fase_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Isolacao_Fase_2
        '
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(387, 35)
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.MaxLength = 255
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Name = "Txt_Ds_Condutor_Isolacao_Fase_2"
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.ReadOnly = True
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(538, 23)
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.TabIndex = 19
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.TabStop = False
        '
        'Txt_Id_Condutor_Isolacao_Fase_2
        '
        Me.Txt_Id_Condutor_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(61, 35)
        Me.Txt_Id_Condutor_Isolacao_Fase_2.MaxLength = 20
        Me.Txt_Id_Condutor_Isolacao_Fase_2.Name = "Txt_Id_Condutor_Isolacao_Fase_2"
        Me.Txt_Id_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Isolacao_Fase_2.TabIndex = 11
        Me.Txt_Id_Condutor_Isolacao_Fase_2.Text = "0"
        Me.Txt_Id_Condutor_Isolacao_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Condutor_Isolacao_Fase_1
        '
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(337, 6)
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.MaxLength = 3
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.Name = "Txt_Sg_Condutor_Isolacao_Fase_1"
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.ReadOnly = True
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.TabIndex = 8
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.TabStop = False
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Isolacao_Fase_1
        '
        Me.Lbl_Condutor_Isolacao_Fase_1.AutoSize = True
        Me.Lbl_Condutor_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(8, 9)
        Me.Lbl_Condutor_Isolacao_Fase_1.Name = "Lbl_Condutor_Isolacao_Fase_1"
        Me.Lbl_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Isolacao_Fase_1.TabIndex = 0
        Me.Lbl_Condutor_Isolacao_Fase_1.Text = "Fase 1:"
        Me.Lbl_Condutor_Isolacao_Fase_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Isolacao_Fase_1
        '
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(387, 6)
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.MaxLength = 255
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.Name = "Txt_Ds_Condutor_Isolacao_Fase_1"
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.ReadOnly = True
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(538, 23)
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.TabIndex = 9
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.TabStop = False
        '
        'Txt_Id_Condutor_Isolacao_Fase_1
        '
        Me.Txt_Id_Condutor_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(61, 6)
        Me.Txt_Id_Condutor_Isolacao_Fase_1.MaxLength = 20
        Me.Txt_Id_Condutor_Isolacao_Fase_1.Name = "Txt_Id_Condutor_Isolacao_Fase_1"
        Me.Txt_Id_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Isolacao_Fase_1.TabIndex = 1
        Me.Txt_Id_Condutor_Isolacao_Fase_1.Text = "0"
        Me.Txt_Id_Condutor_Isolacao_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Localiza_Condutor_Isolacao_Neutro
        '
        Me.Btn_Localiza_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Condutor_Isolacao_Neutro.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(195, 93)
        Me.Btn_Localiza_Condutor_Isolacao_Neutro.Name = "Btn_Localiza_Condutor_Isolacao_Neutro"
        Me.Btn_Localiza_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Condutor_Isolacao_Neutro.TabIndex = 32
        Me.Btn_Localiza_Condutor_Isolacao_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Condutor_Isolacao_Neutro, "Localiza")
        Me.Btn_Localiza_Condutor_Isolacao_Neutro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Condutor_Isolacao_Fase_3
        '
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_3.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(287, 64)
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_3.Name = "Btn_Reg_Ult_Condutor_Isolacao_Fase_3"
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_3.TabIndex = 26
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_3, "Último Registro")
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_3.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Condutor_Isolacao_Fase_3
        '
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_3.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(218, 64)
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_3.Name = "Btn_Reg_Pri_Condutor_Isolacao_Fase_3"
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_3.TabIndex = 23
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_3, "Primeiro Registro")
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_3.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Condutor_Isolacao_Fase_3
        '
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_3.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(264, 64)
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_3.Name = "Btn_Reg_Prox_Condutor_Isolacao_Fase_3"
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_3.TabIndex = 25
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_3, "Próximo Registro")
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_3.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Condutor_Isolacao_Fase_3
        '
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_3.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(241, 64)
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_3.Name = "Btn_Reg_Ant_Condutor_Isolacao_Fase_3"
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_3.TabIndex = 24
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_3, "Registro Anterior")
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_3.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Condutor_Isolacao_Fase_3
        '
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_3.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(310, 64)
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_3.Name = "Btn_Cadastro_Condutor_Isolacao_Fase_3"
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_3.TabIndex = 27
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Condutor_Isolacao_Fase_3, "Cadastro")
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_3.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Condutor_Isolacao_Fase_3
        '
        Me.Btn_Localiza_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Condutor_Isolacao_Fase_3.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(195, 64)
        Me.Btn_Localiza_Condutor_Isolacao_Fase_3.Name = "Btn_Localiza_Condutor_Isolacao_Fase_3"
        Me.Btn_Localiza_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Condutor_Isolacao_Fase_3.TabIndex = 22
        Me.Btn_Localiza_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Condutor_Isolacao_Fase_3, "Localiza")
        Me.Btn_Localiza_Condutor_Isolacao_Fase_3.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Condutor_Isolacao_Fase_2
        '
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_2.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(287, 35)
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_2.Name = "Btn_Reg_Ult_Condutor_Isolacao_Fase_2"
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_2.TabIndex = 16
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_2, "Último Registro")
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_2.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Condutor_Isolacao_Fase_2
        '
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_2.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(218, 35)
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_2.Name = "Btn_Reg_Pri_Condutor_Isolacao_Fase_2"
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_2.TabIndex = 13
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_2, "Primeiro Registro")
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_2.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Condutor_Isolacao_Fase_2
        '
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_2.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(264, 35)
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_2.Name = "Btn_Reg_Prox_Condutor_Isolacao_Fase_2"
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_2.TabIndex = 15
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_2, "Próximo Registro")
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_2.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Condutor_Isolacao_Fase_2
        '
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_2.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(241, 35)
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_2.Name = "Btn_Reg_Ant_Condutor_Isolacao_Fase_2"
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_2.TabIndex = 14
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_2, "Registro Anterior")
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_2.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Condutor_Isolacao_Fase_2
        '
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_2.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(310, 35)
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_2.Name = "Btn_Cadastro_Condutor_Isolacao_Fase_2"
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_2.TabIndex = 17
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Condutor_Isolacao_Fase_2, "Cadastro")
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_2.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Condutor_Isolacao_Fase_2
        '
        Me.Btn_Localiza_Condutor_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Condutor_Isolacao_Fase_2.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(195, 35)
        Me.Btn_Localiza_Condutor_Isolacao_Fase_2.Name = "Btn_Localiza_Condutor_Isolacao_Fase_2"
        Me.Btn_Localiza_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Condutor_Isolacao_Fase_2.TabIndex = 12
        Me.Btn_Localiza_Condutor_Isolacao_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Condutor_Isolacao_Fase_2, "Localiza")
        Me.Btn_Localiza_Condutor_Isolacao_Fase_2.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Condutor_Isolacao_Fase_1
        '
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_1.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(287, 6)
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_1.Name = "Btn_Reg_Ult_Condutor_Isolacao_Fase_1"
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_1.TabIndex = 6
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_1, "Último Registro")
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_1.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Condutor_Isolacao_Fase_1
        '
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_1.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(218, 6)
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_1.Name = "Btn_Reg_Pri_Condutor_Isolacao_Fase_1"
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_1.TabIndex = 3
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_1, "Primeiro Registro")
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_1.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Condutor_Isolacao_Fase_1
        '
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_1.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(264, 6)
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_1.Name = "Btn_Reg_Prox_Condutor_Isolacao_Fase_1"
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_1.TabIndex = 5
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_1, "Próximo Registro")
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_1.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Condutor_Isolacao_Fase_1
        '
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_1.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(241, 6)
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_1.Name = "Btn_Reg_Ant_Condutor_Isolacao_Fase_1"
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_1.TabIndex = 4
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_1, "Registro Anterior")
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_1.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Condutor_Isolacao_Fase_1
        '
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_1.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(310, 6)
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_1.Name = "Btn_Cadastro_Condutor_Isolacao_Fase_1"
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_1.TabIndex = 7
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Condutor_Isolacao_Fase_1, "Cadastro")
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_1.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Condutor_Isolacao_Fase_1
        '
        Me.Btn_Localiza_Condutor_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Condutor_Isolacao_Fase_1.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(195, 6)
        Me.Btn_Localiza_Condutor_Isolacao_Fase_1.Name = "Btn_Localiza_Condutor_Isolacao_Fase_1"
        Me.Btn_Localiza_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Condutor_Isolacao_Fase_1.TabIndex = 2
        Me.Btn_Localiza_Condutor_Isolacao_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Condutor_Isolacao_Fase_1, "Localiza")
        Me.Btn_Localiza_Condutor_Isolacao_Fase_1.UseVisualStyleBackColor = True
        '
        'Tcl_Dados_Tpg_Bitola
        '
        Me.Tcl_Dados_Tpg_Bitola.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Ult_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Pri_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Prox_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Ant_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Cadastro_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Txt_Sg_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Lbl_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Txt_Ds_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Txt_Id_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Txt_Sg_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Lbl_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Txt_Ds_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Txt_Id_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Txt_Sg_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Lbl_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Txt_Ds_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Txt_Id_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Txt_Sg_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Lbl_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Txt_Ds_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Txt_Id_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Localiza_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Ult_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Pri_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Prox_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Ant_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Cadastro_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Localiza_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Ult_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Pri_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Prox_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Ant_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Cadastro_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Localiza_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Ult_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Pri_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Prox_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Reg_Ant_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Cadastro_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Tpg_Bitola.Controls.Add(Me.Btn_Localiza_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Tpg_Bitola.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Bitola.Name = "Tcl_Dados_Tpg_Bitola"
        Me.Tcl_Dados_Tpg_Bitola.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Bitola.Size = New System.Drawing.Size(938, 130)
        Me.Tcl_Dados_Tpg_Bitola.TabIndex = 2
        Me.Tcl_Dados_Tpg_Bitola.Text = "Bitola"
        '
        'Btn_Reg_Ult_Condutor_Bitola_Neutro
        '
        Me.Btn_Reg_Ult_Condutor_Bitola_Neutro.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(287, 93)
        Me.Btn_Reg_Ult_Condutor_Bitola_Neutro.Name = "Btn_Reg_Ult_Condutor_Bitola_Neutro"
        Me.Btn_Reg_Ult_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Condutor_Bitola_Neutro.TabIndex = 36
        Me.Btn_Reg_Ult_Condutor_Bitola_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Condutor_Bitola_Neutro, "Último Registro")
        Me.Btn_Reg_Ult_Condutor_Bitola_Neutro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Condutor_Bitola_Neutro
        '
        Me.Btn_Reg_Pri_Condutor_Bitola_Neutro.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(218, 93)
        Me.Btn_Reg_Pri_Condutor_Bitola_Neutro.Name = "Btn_Reg_Pri_Condutor_Bitola_Neutro"
        Me.Btn_Reg_Pri_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Condutor_Bitola_Neutro.TabIndex = 33
        Me.Btn_Reg_Pri_Condutor_Bitola_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Condutor_Bitola_Neutro, "Primeiro Registro")
        Me.Btn_Reg_Pri_Condutor_Bitola_Neutro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Condutor_Bitola_Neutro
        '
        Me.Btn_Reg_Prox_Condutor_Bitola_Neutro.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(264, 93)
        Me.Btn_Reg_Prox_Condutor_Bitola_Neutro.Name = "Btn_Reg_Prox_Condutor_Bitola_Neutro"
        Me.Btn_Reg_Prox_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Condutor_Bitola_Neutro.TabIndex = 35
        Me.Btn_Reg_Prox_Condutor_Bitola_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Condutor_Bitola_Neutro, "Próximo Registro")
        Me.Btn_Reg_Prox_Condutor_Bitola_Neutro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Condutor_Bitola_Neutro
        '
        Me.Btn_Reg_Ant_Condutor_Bitola_Neutro.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(241, 93)
        Me.Btn_Reg_Ant_Condutor_Bitola_Neutro.Name = "Btn_Reg_Ant_Condutor_Bitola_Neutro"
        Me.Btn_Reg_Ant_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Condutor_Bitola_Neutro.TabIndex = 34
        Me.Btn_Reg_Ant_Condutor_Bitola_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Condutor_Bitola_Neutro, "Registro Anterior")
        Me.Btn_Reg_Ant_Condutor_Bitola_Neutro.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Condutor_Bitola_Neutro
        '
        Me.Btn_Cadastro_Condutor_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Condutor_Bitola_Neutro.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(310, 93)
        Me.Btn_Cadastro_Condutor_Bitola_Neutro.Name = "Btn_Cadastro_Condutor_Bitola_Neutro"
        Me.Btn_Cadastro_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Condutor_Bitola_Neutro.TabIndex = 37
        Me.Btn_Cadastro_Condutor_Bitola_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Condutor_Bitola_Neutro, "Cadastro")
        Me.Btn_Cadastro_Condutor_Bitola_Neutro.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Condutor_Bitola_Neutro
        '
        Me.Txt_Sg_Condutor_Bitola_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(337, 93)
        Me.Txt_Sg_Condutor_Bitola_Neutro.MaxLength = 20
        Me.Txt_Sg_Condutor_Bitola_Neutro.Name = "Txt_Sg_Condutor_Bitola_Neutro"
        Me.Txt_Sg_Condutor_Bitola_Neutro.ReadOnly = True
        Me.Txt_Sg_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(103, 23)
        Me.Txt_Sg_Condutor_Bitola_Neutro.TabIndex = 38
        Me.Txt_Sg_Condutor_Bitola_Neutro.TabStop = False
        Me.Txt_Sg_Condutor_Bitola_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Bitola_Neutro
        '
        Me.Lbl_Condutor_Bitola_Neutro.AutoSize = True
        Me.Lbl_Condutor_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(8, 96)
        Me.Lbl_Condutor_Bitola_Neutro.Name = "Lbl_Condutor_Bitola_Neutro"
        Me.Lbl_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Condutor_Bitola_Neutro.TabIndex = 30
        Me.Lbl_Condutor_Bitola_Neutro.Text = "Neutro:"
        Me.Lbl_Condutor_Bitola_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Bitola_Neutro
        '
        Me.Txt_Ds_Condutor_Bitola_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Bitola_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(446, 93)
        Me.Txt_Ds_Condutor_Bitola_Neutro.MaxLength = 255
        Me.Txt_Ds_Condutor_Bitola_Neutro.Name = "Txt_Ds_Condutor_Bitola_Neutro"
        Me.Txt_Ds_Condutor_Bitola_Neutro.ReadOnly = True
        Me.Txt_Ds_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(479, 23)
        Me.Txt_Ds_Condutor_Bitola_Neutro.TabIndex = 39
        Me.Txt_Ds_Condutor_Bitola_Neutro.TabStop = False
        '
        'Txt_Id_Condutor_Bitola_Neutro
        '
        Me.Txt_Id_Condutor_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(61, 93)
        Me.Txt_Id_Condutor_Bitola_Neutro.MaxLength = 20
        Me.Txt_Id_Condutor_Bitola_Neutro.Name = "Txt_Id_Condutor_Bitola_Neutro"
        Me.Txt_Id_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Bitola_Neutro.TabIndex = 31
        Me.Txt_Id_Condutor_Bitola_Neutro.Text = "0"
        Me.Txt_Id_Condutor_Bitola_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Condutor_Bitola_Fase_3
        '
        Me.Txt_Sg_Condutor_Bitola_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(337, 64)
        Me.Txt_Sg_Condutor_Bitola_Fase_3.MaxLength = 20
        Me.Txt_Sg_Condutor_Bitola_Fase_3.Name = "Txt_Sg_Condutor_Bitola_Fase_3"
        Me.Txt_Sg_Condutor_Bitola_Fase_3.ReadOnly = True
        Me.Txt_Sg_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(103, 23)
        Me.Txt_Sg_Condutor_Bitola_Fase_3.TabIndex = 28
        Me.Txt_Sg_Condutor_Bitola_Fase_3.TabStop = False
        Me.Txt_Sg_Condutor_Bitola_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Bitola_Fase_3
        '
        Me.Lbl_Condutor_Bitola_Fase_3.AutoSize = True
        Me.Lbl_Condutor_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(8, 67)
        Me.Lbl_Condutor_Bitola_Fase_3.Name = "Lbl_Condutor_Bitola_Fase_3"
        Me.Lbl_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Bitola_Fase_3.TabIndex = 20
        Me.Lbl_Condutor_Bitola_Fase_3.Text = "Fase 3:"
        Me.Lbl_Condutor_Bitola_Fase_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Bitola_Fase_3
        '
        Me.Txt_Ds_Condutor_Bitola_Fase_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Bitola_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(446, 64)
        Me.Txt_Ds_Condutor_Bitola_Fase_3.MaxLength = 255
        Me.Txt_Ds_Condutor_Bitola_Fase_3.Name = "Txt_Ds_Condutor_Bitola_Fase_3"
        Me.Txt_Ds_Condutor_Bitola_Fase_3.ReadOnly = True
        Me.Txt_Ds_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(479, 23)
        Me.Txt_Ds_Condutor_Bitola_Fase_3.TabIndex = 29
        Me.Txt_Ds_Condutor_Bitola_Fase_3.TabStop = False
        '
        'Txt_Id_Condutor_Bitola_Fase_3
        '
        Me.Txt_Id_Condutor_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(61, 64)
        Me.Txt_Id_Condutor_Bitola_Fase_3.MaxLength = 20
        Me.Txt_Id_Condutor_Bitola_Fase_3.Name = "Txt_Id_Condutor_Bitola_Fase_3"
        Me.Txt_Id_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Bitola_Fase_3.TabIndex = 21
        Me.Txt_Id_Condutor_Bitola_Fase_3.Text = "0"
        Me.Txt_Id_Condutor_Bitola_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Condutor_Bitola_Fase_2
        '
        Me.Txt_Sg_Condutor_Bitola_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(337, 35)
        Me.Txt_Sg_Condutor_Bitola_Fase_2.MaxLength = 20
        Me.Txt_Sg_Condutor_Bitola_Fase_2.Name = "Txt_Sg_Condutor_Bitola_Fase_2"
        Me.Txt_Sg_Condutor_Bitola_Fase_2.ReadOnly = True
        Me.Txt_Sg_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(103, 23)
        Me.Txt_Sg_Condutor_Bitola_Fase_2.TabIndex = 18
        Me.Txt_Sg_Condutor_Bitola_Fase_2.TabStop = False
        Me.Txt_Sg_Condutor_Bitola_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Bitola_Fase_2
        '
        Me.Lbl_Condutor_Bitola_Fase_2.AutoSize = True
        Me.Lbl_Condutor_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(8, 38)
        Me.Lbl_Condutor_Bitola_Fase_2.Name = "Lbl_Condutor_Bitola_Fase_2"
        Me.Lbl_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Bitola_Fase_2.TabIndex = 10
        Me.Lbl_Condutor_Bitola_Fase_2.Text = "Fase 2:"
        Me.Lbl_Condutor_Bitola_Fase_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Bitola_Fase_2
        '
        Me.Txt_Ds_Condutor_Bitola_Fase_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Bitola_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(446, 35)
        Me.Txt_Ds_Condutor_Bitola_Fase_2.MaxLength = 255
        Me.Txt_Ds_Condutor_Bitola_Fase_2.Name = "Txt_Ds_Condutor_Bitola_Fase_2"
        Me.Txt_Ds_Condutor_Bitola_Fase_2.ReadOnly = True
        Me.Txt_Ds_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(479, 23)
        Me.Txt_Ds_Condutor_Bitola_Fase_2.TabIndex = 19
        Me.Txt_Ds_Condutor_Bitola_Fase_2.TabStop = False
        '
        'Txt_Id_Condutor_Bitola_Fase_2
        '
        Me.Txt_Id_Condutor_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(61, 35)
        Me.Txt_Id_Condutor_Bitola_Fase_2.MaxLength = 20
        Me.Txt_Id_Condutor_Bitola_Fase_2.Name = "Txt_Id_Condutor_Bitola_Fase_2"
        Me.Txt_Id_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Bitola_Fase_2.TabIndex = 11
        Me.Txt_Id_Condutor_Bitola_Fase_2.Text = "0"
        Me.Txt_Id_Condutor_Bitola_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Condutor_Bitola_Fase_1
        '
        Me.Txt_Sg_Condutor_Bitola_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(337, 6)
        Me.Txt_Sg_Condutor_Bitola_Fase_1.MaxLength = 20
        Me.Txt_Sg_Condutor_Bitola_Fase_1.Name = "Txt_Sg_Condutor_Bitola_Fase_1"
        Me.Txt_Sg_Condutor_Bitola_Fase_1.ReadOnly = True
        Me.Txt_Sg_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(103, 23)
        Me.Txt_Sg_Condutor_Bitola_Fase_1.TabIndex = 8
        Me.Txt_Sg_Condutor_Bitola_Fase_1.TabStop = False
        Me.Txt_Sg_Condutor_Bitola_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Bitola_Fase_1
        '
        Me.Lbl_Condutor_Bitola_Fase_1.AutoSize = True
        Me.Lbl_Condutor_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(8, 9)
        Me.Lbl_Condutor_Bitola_Fase_1.Name = "Lbl_Condutor_Bitola_Fase_1"
        Me.Lbl_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Bitola_Fase_1.TabIndex = 0
        Me.Lbl_Condutor_Bitola_Fase_1.Text = "Fase 1:"
        Me.Lbl_Condutor_Bitola_Fase_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Bitola_Fase_1
        '
        Me.Txt_Ds_Condutor_Bitola_Fase_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Bitola_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(446, 6)
        Me.Txt_Ds_Condutor_Bitola_Fase_1.MaxLength = 255
        Me.Txt_Ds_Condutor_Bitola_Fase_1.Name = "Txt_Ds_Condutor_Bitola_Fase_1"
        Me.Txt_Ds_Condutor_Bitola_Fase_1.ReadOnly = True
        Me.Txt_Ds_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(479, 23)
        Me.Txt_Ds_Condutor_Bitola_Fase_1.TabIndex = 9
        Me.Txt_Ds_Condutor_Bitola_Fase_1.TabStop = False
        '
        'Txt_Id_Condutor_Bitola_Fase_1
        '
        Me.Txt_Id_Condutor_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(61, 6)
        Me.Txt_Id_Condutor_Bitola_Fase_1.MaxLength = 20
        Me.Txt_Id_Condutor_Bitola_Fase_1.Name = "Txt_Id_Condutor_Bitola_Fase_1"
        Me.Txt_Id_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Bitola_Fase_1.TabIndex = 1
        Me.Txt_Id_Condutor_Bitola_Fase_1.Text = "0"
        Me.Txt_Id_Condutor_Bitola_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Localiza_Condutor_Bitola_Neutro
        '
        Me.Btn_Localiza_Condutor_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Condutor_Bitola_Neutro.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(195, 93)
        Me.Btn_Localiza_Condutor_Bitola_Neutro.Name = "Btn_Localiza_Condutor_Bitola_Neutro"
        Me.Btn_Localiza_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Condutor_Bitola_Neutro.TabIndex = 32
        Me.Btn_Localiza_Condutor_Bitola_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Condutor_Bitola_Neutro, "Localiza")
        Me.Btn_Localiza_Condutor_Bitola_Neutro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Condutor_Bitola_Fase_3
        '
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_3.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(287, 64)
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_3.Name = "Btn_Reg_Ult_Condutor_Bitola_Fase_3"
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_3.TabIndex = 26
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_3.TabStop = False
    End Sub

End Class
