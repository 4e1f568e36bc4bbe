Partial Class Frm_Movimento_Eq_Seccionador_Dmv
    Inherits System.Windows.Forms.Form

    'Descrição: Inicializa componentes da tela
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()

        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Eq_Seccionador_Instalar)
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Gbx_Tipo_Pnt_Mov_Clas
        '
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Sg_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Lbl_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Ds_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Localiza_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Id_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Chk_Desativa)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Lbl_Observacao)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Observacao)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Ult_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Pri_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Prox_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Ant_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Cadastro_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Sg_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Lbl_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Ds_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Localiza_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Id_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(6, 690)
        Me.Gbx_Tipo_Pnt_Mov_Clas.MinimumSize = New System.Drawing.Size(909, 104)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Name = "Gbx_Tipo_Pnt_Mov_Clas"
        Me.Gbx_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(909, 111)
        Me.Gbx_Tipo_Pnt_Mov_Clas.TabIndex = 7
        Me.Gbx_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Gbx_Tipo_Pnt_Mov_Clas.Text = "Outros"
        '
        'Btn_Reg_Ult_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(297, 40)
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Ult_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.TabIndex = 17
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(228, 40)
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Pri_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.TabIndex = 14
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(274, 40)
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Prox_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.TabIndex = 16
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(251, 40)
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Ant_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.TabIndex = 15
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(320, 40)
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Name = "Btn_Cadastro_Tipo_Pnt_Mov_Clas"
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.TabIndex = 18
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Pnt_Mov_Clas
        '
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(344, 40)
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.MaxLength = 2
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Name = "Txt_Sg_Tipo_Pnt_Mov_Clas"
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.ReadOnly = True
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.TabIndex = 19
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Pnt_Mov_Clas
        '
        Me.Lbl_Tipo_Pnt_Mov_Clas.AutoSize = True
        Me.Lbl_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Tipo_Pnt_Mov_Clas.Name = "Lbl_Tipo_Pnt_Mov_Clas"
        Me.Lbl_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Tipo_Pnt_Mov_Clas.TabIndex = 11
        Me.Lbl_Tipo_Pnt_Mov_Clas.Text = "Classif.:"
        Me.Lbl_Tipo_Pnt_Mov_Clas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Pnt_Mov_Clas
        '
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(381, 40)
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.MaxLength = 255
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Name = "Txt_Ds_Tipo_Pnt_Mov_Clas"
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.ReadOnly = True
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(525, 23)
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.TabIndex = 20
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.TabStop = False
        '
        'Btn_Localiza_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(205, 40)
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Name = "Btn_Localiza_Tipo_Pnt_Mov_Clas"
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.TabIndex = 13
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pnt_Mov_Clas, "Localiza")
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Pnt_Mov_Clas
        '
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(73, 40)
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.MaxLength = 20
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Name = "Txt_Id_Tipo_Pnt_Mov_Clas"
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.TabIndex = 12
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Text = "0"
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Chk_Desativa
        '
        Me.Chk_Desativa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Desativa.AutoSize = True
        Me.Chk_Desativa.Location = New System.Drawing.Point(833, 18)
        Me.Chk_Desativa.Name = "Chk_Desativa"
        Me.Chk_Desativa.Size = New System.Drawing.Size(70, 19)
        Me.Chk_Desativa.TabIndex = 10
        Me.Chk_Desativa.TabStop = False
        Me.Chk_Desativa.Text = "Desativa"
        Me.Chk_Desativa.UseVisualStyleBackColor = True
        '
        'Lbl_Observacao
        '
        Me.Lbl_Observacao.AutoSize = True
        Me.Lbl_Observacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Observacao.Location = New System.Drawing.Point(6, 68)
        Me.Lbl_Observacao.Name = "Lbl_Observacao"
        Me.Lbl_Observacao.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Observacao.TabIndex = 21
        Me.Lbl_Observacao.Text = "Obs.:"
        Me.Lbl_Observacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Observacao
        '
        Me.Txt_Observacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Observacao.Location = New System.Drawing.Point(73, 64)
        Me.Txt_Observacao.MaxLength = 255
        Me.Txt_Observacao.Multiline = True
        Me.Txt_Observacao.Name = "Txt_Observacao"
        Me.Txt_Observacao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Observacao.Size = New System.Drawing.Size(833, 40)
        Me.Txt_Observacao.TabIndex = 22
        '
        'Btn_Reg_Ult_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(297, 16)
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
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(228, 16)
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
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(274, 16)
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
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(251, 16)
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
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Name = "Btn_Cadastro_Tipo_Motivo_Movimento"
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Motivo_Movimento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Motivo_Movimento
        '
        Me.Txt_Sg_Tipo_Motivo_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(344, 16)
        Me.Txt_Sg_Tipo_Motivo_Movimento.MaxLength = 2
        Me.Txt_Sg_Tipo_Motivo_Movimento.Name = "Txt_Sg_Tipo_Motivo_Movimento"
        Me.Txt_Sg_Tipo_Motivo_Movimento.ReadOnly = True
        Me.Txt_Sg_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Motivo_Movimento.TabIndex = 8
        Me.Txt_Sg_Tipo_Motivo_Movimento.TabStop = False
        Me.Txt_Sg_Tipo_Motivo_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Motivo_Movimento
        '
        Me.Lbl_Tipo_Motivo_Movimento.AutoSize = True
        Me.Lbl_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Motivo_Movimento.Name = "Lbl_Tipo_Motivo_Movimento"
        Me.Lbl_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(48, 15)
        Me.Lbl_Tipo_Motivo_Movimento.TabIndex = 0
        Me.Lbl_Tipo_Motivo_Movimento.Text = "Motivo:"
        Me.Lbl_Tipo_Motivo_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Motivo_Movimento
        '
        Me.Txt_Ds_Tipo_Motivo_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Motivo_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(381, 16)
        Me.Txt_Ds_Tipo_Motivo_Movimento.MaxLength = 255
        Me.Txt_Ds_Tipo_Motivo_Movimento.Name = "Txt_Ds_Tipo_Motivo_Movimento"
        Me.Txt_Ds_Tipo_Motivo_Movimento.ReadOnly = True
        Me.Txt_Ds_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(448, 23)
        Me.Txt_Ds_Tipo_Motivo_Movimento.TabIndex = 9
        Me.Txt_Ds_Tipo_Motivo_Movimento.TabStop = False
        '
        'Btn_Localiza_Tipo_Motivo_Movimento
        '
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Name = "Btn_Localiza_Tipo_Motivo_Movimento"
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Motivo_Movimento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Motivo_Movimento, "Localiza")
        Me.Btn_Localiza_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Motivo_Movimento
        '
        Me.Txt_Id_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Tipo_Motivo_Movimento.MaxLength = 20
        Me.Txt_Id_Tipo_Motivo_Movimento.Name = "Txt_Id_Tipo_Motivo_Movimento"
        Me.Txt_Id_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Motivo_Movimento.TabIndex = 1
        Me.Txt_Id_Tipo_Motivo_Movimento.Text = "0"
        Me.Txt_Id_Tipo_Motivo_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Instalacao
        '
        Me.Tcl_Instalacao.Controls.Add(Me.Tcl_Instalacao_Tpg_Un_Seccionador)
        Me.Tcl_Instalacao.Controls.Add(Me.Tcl_Instalacao_Tpg_Un_Transformador)
        Me.Tcl_Instalacao.Controls.Add(Me.Tcl_Instalacao_Tpg_Un_Regulador)
        Me.Tcl_Instalacao.Controls.Add(Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo)
        Me.Tcl_Instalacao.Location = New System.Drawing.Point(6, 6)
        Me.Tcl_Instalacao.MinimumSize = New System.Drawing.Size(912, 83)
        Me.Tcl_Instalacao.Multiline = True
        Me.Tcl_Instalacao.Name = "Tcl_Instalacao"
        Me.Tcl_Instalacao.SelectedIndex = 0
        Me.Tcl_Instalacao.Size = New System.Drawing.Size(912, 83)
        Me.Tcl_Instalacao.TabIndex = 0
        '
        'Tcl_Instalacao_Tpg_Un_Seccionador
        '
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.Controls.Add(Me.Txt_Ds_Un_Seccionador)
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.Controls.Add(Me.Lbl_Id_Un_Seccionador)
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.Controls.Add(Me.Lbl_Ds_Un_Seccionador)
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.Controls.Add(Me.Txt_Id_Un_Seccionador)
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.Controls.Add(Me.Txt_In_Un_Seccionador)
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.Controls.Add(Me.Lbl_In_Un_Seccionador)
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.Margin = New System.Windows.Forms.Padding(0)
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.Name = "Tcl_Instalacao_Tpg_Un_Seccionador"
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.Size = New System.Drawing.Size(904, 55)
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.TabIndex = 0
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.Text = "Inst.Seccionadora"
        '
        'Txt_Ds_Un_Seccionador
        '
        Me.Txt_Ds_Un_Seccionador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Seccionador.Location = New System.Drawing.Point(69, 28)
        Me.Txt_Ds_Un_Seccionador.MaxLength = 255
        Me.Txt_Ds_Un_Seccionador.Name = "Txt_Ds_Un_Seccionador"
        Me.Txt_Ds_Un_Seccionador.ReadOnly = True
        Me.Txt_Ds_Un_Seccionador.Size = New System.Drawing.Size(831, 23)
        Me.Txt_Ds_Un_Seccionador.TabIndex = 5
        Me.Txt_Ds_Un_Seccionador.TabStop = False
        '
        'Lbl_Id_Un_Seccionador
        '
        Me.Lbl_Id_Un_Seccionador.AutoSize = True
        Me.Lbl_Id_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Un_Seccionador.Location = New System.Drawing.Point(2, 7)
        Me.Lbl_Id_Un_Seccionador.Name = "Lbl_Id_Un_Seccionador"
        Me.Lbl_Id_Un_Seccionador.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Un_Seccionador.TabIndex = 0
        Me.Lbl_Id_Un_Seccionador.Text = "Código:"
        Me.Lbl_Id_Un_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ds_Un_Seccionador
        '
        Me.Lbl_Ds_Un_Seccionador.AutoSize = True
        Me.Lbl_Ds_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Un_Seccionador.Location = New System.Drawing.Point(2, 32)
        Me.Lbl_Ds_Un_Seccionador.Name = "Lbl_Ds_Un_Seccionador"
        Me.Lbl_Ds_Un_Seccionador.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Un_Seccionador.TabIndex = 4
        Me.Lbl_Ds_Un_Seccionador.Text = "Descrição:"
        Me.Lbl_Ds_Un_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Un_Seccionador
        '
        Me.Txt_Id_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Seccionador.Location = New System.Drawing.Point(69, 3)
        Me.Txt_Id_Un_Seccionador.MaxLength = 20
        Me.Txt_Id_Un_Seccionador.Name = "Txt_Id_Un_Seccionador"
        Me.Txt_Id_Un_Seccionador.ReadOnly = True
        Me.Txt_Id_Un_Seccionador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Seccionador.TabIndex = 1
        Me.Txt_Id_Un_Seccionador.TabStop = False
        Me.Txt_Id_Un_Seccionador.Text = "0"
        Me.Txt_Id_Un_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_In_Un_Seccionador
        '
        Me.Txt_In_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Seccionador.Location = New System.Drawing.Point(278, 3)
        Me.Txt_In_Un_Seccionador.MaxLength = 10
        Me.Txt_In_Un_Seccionador.Name = "Txt_In_Un_Seccionador"
        Me.Txt_In_Un_Seccionador.ReadOnly = True
        Me.Txt_In_Un_Seccionador.Size = New System.Drawing.Size(77, 23)
        Me.Txt_In_Un_Seccionador.TabIndex = 3
        Me.Txt_In_Un_Seccionador.TabStop = False
        '
        'Lbl_In_Un_Seccionador
        '
        Me.Lbl_In_Un_Seccionador.AutoSize = True
        Me.Lbl_In_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_In_Un_Seccionador.Location = New System.Drawing.Point(206, 7)
        Me.Lbl_In_Un_Seccionador.Name = "Lbl_In_Un_Seccionador"
        Me.Lbl_In_Un_Seccionador.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_In_Un_Seccionador.TabIndex = 2
        Me.Lbl_In_Un_Seccionador.Text = "Instalação:"
        Me.Lbl_In_Un_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Instalacao_Tpg_Un_Transformador
        '
        Me.Tcl_Instalacao_Tpg_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Instalacao_Tpg_Un_Transformador.Controls.Add(Me.Txt_Ds_Un_Transformador)
        Me.Tcl_Instalacao_Tpg_Un_Transformador.Controls.Add(Me.Lbl_Ds_Un_Transformador)
        Me.Tcl_Instalacao_Tpg_Un_Transformador.Controls.Add(Me.Txt_In_Un_Transformador)
        Me.Tcl_Instalacao_Tpg_Un_Transformador.Controls.Add(Me.Lbl_In_Un_Transformador)
        Me.Tcl_Instalacao_Tpg_Un_Transformador.Controls.Add(Me.Txt_Id_Un_Transformador)
        Me.Tcl_Instalacao_Tpg_Un_Transformador.Controls.Add(Me.Lbl_Id_Un_Transformador)
        Me.Tcl_Instalacao_Tpg_Un_Transformador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Instalacao_Tpg_Un_Transformador.Margin = New System.Windows.Forms.Padding(0)
        Me.Tcl_Instalacao_Tpg_Un_Transformador.Name = "Tcl_Instalacao_Tpg_Un_Transformador"
        Me.Tcl_Instalacao_Tpg_Un_Transformador.Size = New System.Drawing.Size(904, 55)
        Me.Tcl_Instalacao_Tpg_Un_Transformador.TabIndex = 1
        Me.Tcl_Instalacao_Tpg_Un_Transformador.Text = "Inst.Transformadora"
        '
        'Txt_Ds_Un_Transformador
        '
        Me.Txt_Ds_Un_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Transformador.Location = New System.Drawing.Point(69, 28)
        Me.Txt_Ds_Un_Transformador.MaxLength = 255
        Me.Txt_Ds_Un_Transformador.Name = "Txt_Ds_Un_Transformador"
        Me.Txt_Ds_Un_Transformador.ReadOnly = True
        Me.Txt_Ds_Un_Transformador.Size = New System.Drawing.Size(831, 23)
        Me.Txt_Ds_Un_Transformador.TabIndex = 5
        Me.Txt_Ds_Un_Transformador.TabStop = False
        '
        'Lbl_Ds_Un_Transformador
        '
        Me.Lbl_Ds_Un_Transformador.AutoSize = True
        Me.Lbl_Ds_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Un_Transformador.Location = New System.Drawing.Point(2, 32)
        Me.Lbl_Ds_Un_Transformador.Name = "Lbl_Ds_Un_Transformador"
        Me.Lbl_Ds_Un_Transformador.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Un_Transformador.TabIndex = 4
        Me.Lbl_Ds_Un_Transformador.Text = "Descrição:"
        Me.Lbl_Ds_Un_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_In_Un_Transformador
        '
        Me.Txt_In_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Transformador.Location = New System.Drawing.Point(274, 3)
        Me.Txt_In_Un_Transformador.MaxLength = 10
        Me.Txt_In_Un_Transformador.Name = "Txt_In_Un_Transformador"
        Me.Txt_In_Un_Transformador.ReadOnly = True
        Me.Txt_In_Un_Transformador.Size = New System.Drawing.Size(77, 23)
        Me.Txt_In_Un_Transformador.TabIndex = 3
        Me.Txt_In_Un_Transformador.TabStop = False
        '
        'Lbl_In_Un_Transformador
        '
        Me.Lbl_In_Un_Transformador.AutoSize = True
        Me.Lbl_In_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_In_Un_Transformador.Location = New System.Drawing.Point(205, 7)
        Me.Lbl_In_Un_Transformador.Name = "Lbl_In_Un_Transformador"
        Me.Lbl_In_Un_Transformador.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_In_Un_Transformador.TabIndex = 2
        Me.Lbl_In_Un_Transformador.Text = "Instalação:"
        Me.Lbl_In_Un_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Un_Transformador
        '
        Me.Txt_Id_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Transformador.Location = New System.Drawing.Point(69, 3)
        Me.Txt_Id_Un_Transformador.MaxLength = 20
        Me.Txt_Id_Un_Transformador.Name = "Txt_Id_Un_Transformador"
        Me.Txt_Id_Un_Transformador.ReadOnly = True
        Me.Txt_Id_Un_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Transformador.TabIndex = 1
        Me.Txt_Id_Un_Transformador.TabStop = False
        Me.Txt_Id_Un_Transformador.Text = "0"
        Me.Txt_Id_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Un_Transformador
        '
        Me.Lbl_Id_Un_Transformador.AutoSize = True
        Me.Lbl_Id_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Un_Transformador.Location = New System.Drawing.Point(2, 7)
        Me.Lbl_Id_Un_Transformador.Name = "Lbl_Id_Un_Transformador"
        Me.Lbl_Id_Un_Transformador.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Un_Transformador.TabIndex = 0
        Me.Lbl_Id_Un_Transformador.Text = "Código:"
        Me.Lbl_Id_Un_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Instalacao_Tpg_Un_Regulador
        '
        Me.Tcl_Instalacao_Tpg_Un_Regulador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Instalacao_Tpg_Un_Regulador.Controls.Add(Me.Txt_Ds_Un_Regulador)
        Me.Tcl_Instalacao_Tpg_Un_Regulador.Controls.Add(Me.Lbl_Ds_Un_Regulador)
        Me.Tcl_Instalacao_Tpg_Un_Regulador.Controls.Add(Me.Txt_In_Un_Regulador)
        Me.Tcl_Instalacao_Tpg_Un_Regulador.Controls.Add(Me.Lbl_In_Un_Regulador)
        Me.Tcl_Instalacao_Tpg_Un_Regulador.Controls.Add(Me.Txt_Id_Un_Regulador)
        Me.Tcl_Instalacao_Tpg_Un_Regulador.Controls.Add(Me.Lbl_Id_Un_Regulador)
        Me.Tcl_Instalacao_Tpg_Un_Regulador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Instalacao_Tpg_Un_Regulador.Margin = New System.Windows.Forms.Padding(0)
        Me.Tcl_Instalacao_Tpg_Un_Regulador.Name = "Tcl_Instalacao_Tpg_Un_Regulador"
        Me.Tcl_Instalacao_Tpg_Un_Regulador.Size = New System.Drawing.Size(904, 55)
        Me.Tcl_Instalacao_Tpg_Un_Regulador.TabIndex = 2
        Me.Tcl_Instalacao_Tpg_Un_Regulador.Text = "Inst.Regulador"
        '
        'Txt_Ds_Un_Regulador
        '
        Me.Txt_Ds_Un_Regulador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Regulador.Location = New System.Drawing.Point(69, 28)
        Me.Txt_Ds_Un_Regulador.MaxLength = 255
        Me.Txt_Ds_Un_Regulador.Name = "Txt_Ds_Un_Regulador"
        Me.Txt_Ds_Un_Regulador.ReadOnly = True
        Me.Txt_Ds_Un_Regulador.Size = New System.Drawing.Size(831, 23)
        Me.Txt_Ds_Un_Regulador.TabIndex = 5
        Me.Txt_Ds_Un_Regulador.TabStop = False
        '
        'Lbl_Ds_Un_Regulador
        '
        Me.Lbl_Ds_Un_Regulador.AutoSize = True
        Me.Lbl_Ds_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Un_Regulador.Location = New System.Drawing.Point(2, 32)
        Me.Lbl_Ds_Un_Regulador.Name = "Lbl_Ds_Un_Regulador"
        Me.Lbl_Ds_Un_Regulador.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Un_Regulador.TabIndex = 4
        Me.Lbl_Ds_Un_Regulador.Text = "Descrição:"
        Me.Lbl_Ds_Un_Regulador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_In_Un_Regulador
        '
        Me.Txt_In_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Regulador.Location = New System.Drawing.Point(274, 3)
        Me.Txt_In_Un_Regulador.MaxLength = 10
        Me.Txt_In_Un_Regulador.Name = "Txt_In_Un_Regulador"
        Me.Txt_In_Un_Regulador.ReadOnly = True
        Me.Txt_In_Un_Regulador.Size = New System.Drawing.Size(77, 23)
        Me.Txt_In_Un_Regulador.TabIndex = 3
        Me.Txt_In_Un_Regulador.TabStop = False
        '
        'Lbl_In_Un_Regulador
        '
        Me.Lbl_In_Un_Regulador.AutoSize = True
        Me.Lbl_In_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_In_Un_Regulador.Location = New System.Drawing.Point(205, 7)
        Me.Lbl_In_Un_Regulador.Name = "Lbl_In_Un_Regulador"
        Me.Lbl_In_Un_Regulador.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_In_Un_Regulador.TabIndex = 2
        Me.Lbl_In_Un_Regulador.Text = "Instalação:"
        Me.Lbl_In_Un_Regulador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Un_Regulador
        '
        Me.Txt_Id_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Regulador.Location = New System.Drawing.Point(69, 3)
        Me.Txt_Id_Un_Regulador.MaxLength = 20
        Me.Txt_Id_Un_Regulador.Name = "Txt_Id_Un_Regulador"
        Me.Txt_Id_Un_Regulador.ReadOnly = True
        Me.Txt_Id_Un_Regulador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Regulador.TabIndex = 1
        Me.Txt_Id_Un_Regulador.TabStop = False
        Me.Txt_Id_Un_Regulador.Text = "0"
        Me.Txt_Id_Un_Regulador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Un_Regulador
        '
        Me.Lbl_Id_Un_Regulador.AutoSize = True
        Me.Lbl_Id_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Un_Regulador.Location = New System.Drawing.Point(2, 7)
        Me.Lbl_Id_Un_Regulador.Name = "Lbl_Id_Un_Regulador"
        Me.Lbl_Id_Un_Regulador.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Un_Regulador.TabIndex = 0
        Me.Lbl_Id_Un_Regulador.Text = "Código:"
        Me.Lbl_Id_Un_Regulador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Instalacao_Tpg_Un_Compensador_Reativo
        '
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.Controls.Add(Me.Txt_Ds_Un_Compensador_Reativo)
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.Controls.Add(Me.Lbl_Ds_Un_Compensador_Reativo)
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.Controls.Add(Me.Txt_In_Un_Compensador_Reativo)
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.Controls.Add(Me.Lbl_In_Un_Compensador_Reativo)
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.Controls.Add(Me.Txt_Id_Un_Compensador_Reativo)
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.Controls.Add(Me.Lbl_Id_Un_Compensador_Reativo)
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.Margin = New System.Windows.Forms.Padding(0)
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.Name = "Tcl_Instalacao_Tpg_Un_Compensador_Reativo"
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.Size = New System.Drawing.Size(904, 55)
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.TabIndex = 3
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.Text = "Inst.Comp.Reativo"
        '
        'Txt_Ds_Un_Compensador_Reativo
        '
        Me.Txt_Ds_Un_Compensador_Reativo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Compensador_Reativo.Location = New System.Drawing.Point(69, 28)
        Me.Txt_Ds_Un_Compensador_Reativo.MaxLength = 255
        Me.Txt_Ds_Un_Compensador_Reativo.Name = "Txt_Ds_Un_Compensador_Reativo"
        Me.Txt_Ds_Un_Compensador_Reativo.ReadOnly = True
        Me.Txt_Ds_Un_Compensador_Reativo.Size = New System.Drawing.Size(831, 23)
        Me.Txt_Ds_Un_Compensador_Reativo.TabIndex = 5
        Me.Txt_Ds_Un_Compensador_Reativo.TabStop = False
        '
        'Lbl_Ds_Un_Compensador_Reativo
        '
        Me.Lbl_Ds_Un_Compensador_Reativo.AutoSize = True
        Me.Lbl_Ds_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Un_Compensador_Reativo.Location = New System.Drawing.Point(2, 32)
        Me.Lbl_Ds_Un_Compensador_Reativo.Name = "Lbl_Ds_Un_Compensador_Reativo"
        Me.Lbl_Ds_Un_Compensador_Reativo.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Un_Compensador_Reativo.TabIndex = 4
        Me.Lbl_Ds_Un_Compensador_Reativo.Text = "Descrição:"
        Me.Lbl_Ds_Un_Compensador_Reativo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_In_Un_Compensador_Reativo
        '
        Me.Txt_In_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Compensador_Reativo.Location = New System.Drawing.Point(274, 3)
        Me.Txt_In_Un_Compensador_Reativo.MaxLength = 10
        Me.Txt_In_Un_Compensador_Reativo.Name = "Txt_In_Un_Compensador_Reativo"
        Me.Txt_In_Un_Compensador_Reativo.ReadOnly = True
        Me.Txt_In_Un_Compensador_Reativo.Size = New System.Drawing.Size(77, 23)
        Me.Txt_In_Un_Compensador_Reativo.TabIndex = 3
        Me.Txt_In_Un_Compensador_Reativo.TabStop = False
        '
        'Lbl_In_Un_Compensador_Reativo
        '
        Me.Lbl_In_Un_Compensador_Reativo.AutoSize = True
        Me.Lbl_In_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_In_Un_Compensador_Reativo.Location = New System.Drawing.Point(205, 7)
        Me.Lbl_In_Un_Compensador_Reativo.Name = "Lbl_In_Un_Compensador_Reativo"
        Me.Lbl_In_Un_Compensador_Reativo.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_In_Un_Compensador_Reativo.TabIndex = 2
        Me.Lbl_In_Un_Compensador_Reativo.Text = "Instalação:"
        Me.Lbl_In_Un_Compensador_Reativo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Un_Compensador_Reativo
        '
        Me.Txt_Id_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Compensador_Reativo.Location = New System.Drawing.Point(69, 3)
        Me.Txt_Id_Un_Compensador_Reativo.MaxLength = 20
        Me.Txt_Id_Un_Compensador_Reativo.Name = "Txt_Id_Un_Compensador_Reativo"
        Me.Txt_Id_Un_Compensador_Reativo.ReadOnly = True
        Me.Txt_Id_Un_Compensador_Reativo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Compensador_Reativo.TabIndex = 1
        Me.Txt_Id_Un_Compensador_Reativo.TabStop = False
        Me.Txt_Id_Un_Compensador_Reativo.Text = "0"
        Me.Txt_Id_Un_Compensador_Reativo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Un_Compensador_Reativo
        '
        Me.Lbl_Id_Un_Compensador_Reativo.AutoSize = True
        Me.Lbl_Id_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Un_Compensador_Reativo.Location = New System.Drawing.Point(2, 7)
        Me.Lbl_Id_Un_Compensador_Reativo.Name = "Lbl_Id_Un_Compensador_Reativo"
        Me.Lbl_Id_Un_Compensador_Reativo.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Un_Compensador_Reativo.TabIndex = 0
        Me.Lbl_Id_Un_Compensador_Reativo.Text = "Código:"
        Me.Lbl_Id_Un_Compensador_Reativo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Tipo_Pnt_Movimento
        '
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Reg_Ult_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Reg_Pri_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Reg_Prox_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Reg_Ant_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Cadastro_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Txt_Sg_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Lbl_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Txt_Ds_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Localiza_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Txt_Id_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(6, 89)
        Me.Gbx_Tipo_Pnt_Movimento.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Movimento.Name = "Gbx_Tipo_Pnt_Movimento"
        Me.Gbx_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Movimento.TabIndex = 1
        Me.Gbx_Tipo_Pnt_Movimento.TabStop = False
        Me.Gbx_Tipo_Pnt_Movimento.Text = "Tipo do Movimento"
        '
        'Btn_Reg_Ult_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Name = "Btn_Reg_Ult_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pnt_Movimento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Name = "Btn_Reg_Pri_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pnt_Movimento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(274, 16)
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Name = "Btn_Reg_Prox_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pnt_Movimento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(251, 16)
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Name = "Btn_Reg_Ant_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pnt_Movimento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Movimento
        '
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Name = "Btn_Cadastro_Tipo_Pnt_Movimento"
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pnt_Movimento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Pnt_Movimento
        '
        Me.Txt_Sg_Tipo_Pnt_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(344, 16)
        Me.Txt_Sg_Tipo_Pnt_Movimento.MaxLength = 2
        Me.Txt_Sg_Tipo_Pnt_Movimento.Name = "Txt_Sg_Tipo_Pnt_Movimento"
        Me.Txt_Sg_Tipo_Pnt_Movimento.ReadOnly = True
        Me.Txt_Sg_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Pnt_Movimento.TabIndex = 8
        Me.Txt_Sg_Tipo_Pnt_Movimento.TabStop = False
        Me.Txt_Sg_Tipo_Pnt_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Pnt_Movimento
        '
        Me.Lbl_Tipo_Pnt_Movimento.AutoSize = True
        Me.Lbl_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Pnt_Movimento.Name = "Lbl_Tipo_Pnt_Movimento"
        Me.Lbl_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Pnt_Movimento.TabIndex = 0
        Me.Lbl_Tipo_Pnt_Movimento.Text = "Tipo:"
        Me.Lbl_Tipo_Pnt_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Pnt_Movimento
        '
        Me.Txt_Ds_Tipo_Pnt_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Pnt_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(381, 16)
        Me.Txt_Ds_Tipo_Pnt_Movimento.MaxLength = 255
        Me.Txt_Ds_Tipo_Pnt_Movimento.Name = "Txt_Ds_Tipo_Pnt_Movimento"
        Me.Txt_Ds_Tipo_Pnt_Movimento.ReadOnly = True
        Me.Txt_Ds_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(525, 23)
        Me.Txt_Ds_Tipo_Pnt_Movimento.TabIndex = 9
        Me.Txt_Ds_Tipo_Pnt_Movimento.TabStop = False
        '
        'Btn_Localiza_Tipo_Pnt_Movimento
        '
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Name = "Btn_Localiza_Tipo_Pnt_Movimento"
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Movimento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pnt_Movimento, "Localiza")
        Me.Btn_Localiza_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Pnt_Movimento
        '
        Me.Txt_Id_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Tipo_Pnt_Movimento.MaxLength = 20
        Me.Txt_Id_Tipo_Pnt_Movimento.Name = "Txt_Id_Tipo_Pnt_Movimento"
        Me.Txt_Id_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Pnt_Movimento.TabIndex = 1
        Me.Txt_Id_Tipo_Pnt_Movimento.Text = "0"

    End Sub
End Class
