Partial Class Frm_Cadastro_Segmento_Condutor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Btn_Cadastro_Tipo_Fases_Polos
        '
        Me.Btn_Cadastro_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fases_Polos.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fases_Polos.Location = New System.Drawing.Point(318, 196)
        Me.Btn_Cadastro_Tipo_Fases_Polos.Name = "Btn_Cadastro_Tipo_Fases_Polos"
        Me.Btn_Cadastro_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fases_Polos.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fases_Polos, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Fases_Polos
        '
        Me.Btn_Localiza_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fases_Polos.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fases_Polos.Location = New System.Drawing.Point(203, 196)
        Me.Btn_Localiza_Tipo_Fases_Polos.Name = "Btn_Localiza_Tipo_Fases_Polos"
        Me.Btn_Localiza_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fases_Polos.TabIndex = 22
        Me.Btn_Localiza_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fases_Polos, "Localiza")
        Me.Btn_Localiza_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Refresh_Mcpse
        '
        Me.Btn_Refresh_Mcpse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Refresh_Mcpse.Image = My.Resources.Resources._22
        Me.Btn_Refresh_Mcpse.Location = New System.Drawing.Point(475, 3)
        Me.Btn_Refresh_Mcpse.Name = "Btn_Refresh_Mcpse"
        Me.Btn_Refresh_Mcpse.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Refresh_Mcpse.TabIndex = 53
        Me.Btn_Refresh_Mcpse.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Refresh_Mcpse, "Localiza")
        Me.Btn_Refresh_Mcpse.UseVisualStyleBackColor = True
        '
        'Gbx_Dados_R0_X0_Zero
        '
        Me.Gbx_Dados_R0_X0_Zero.Controls.Add(Me.Txt_Vl_X0)
        Me.Gbx_Dados_R0_X0_Zero.Controls.Add(Me.Lbl_Vl_X0)
        Me.Gbx_Dados_R0_X0_Zero.Controls.Add(Me.Txt_Vl_R0)
        Me.Gbx_Dados_R0_X0_Zero.Controls.Add(Me.Lbl_Vl_R0)
        Me.Gbx_Dados_R0_X0_Zero.Location = New System.Drawing.Point(7, 19)
        Me.Gbx_Dados_R0_X0_Zero.Name = "Gbx_Dados_R0_X0_Zero"
        Me.Gbx_Dados_R0_X0_Zero.Size = New System.Drawing.Size(158, 83)
        Me.Gbx_Dados_R0_X0_Zero.TabIndex = 0
        Me.Gbx_Dados_R0_X0_Zero.TabStop = False
        Me.Gbx_Dados_R0_X0_Zero.Text = "Em Zero Omega"
        '
        'Txt_Vl_X0
        '
        Me.Txt_Vl_X0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_X0.Location = New System.Drawing.Point(75, 51)
        Me.Txt_Vl_X0.MaxLength = 20
        Me.Txt_Vl_X0.Name = "Txt_Vl_X0"
        Me.Txt_Vl_X0.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_X0.TabIndex = 3
        Me.Txt_Vl_X0.Text = "0,00000"
        Me.Txt_Vl_X0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_X0
        '
        Me.Lbl_Vl_X0.AutoSize = True
        Me.Lbl_Vl_X0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_X0.Location = New System.Drawing.Point(7, 55)
        Me.Lbl_Vl_X0.Name = "Lbl_Vl_X0"
        Me.Lbl_Vl_X0.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Vl_X0.TabIndex = 2
        Me.Lbl_Vl_X0.Text = "Reatância:"
        Me.Lbl_Vl_X0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_R0
        '
        Me.Txt_Vl_R0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_R0.Location = New System.Drawing.Point(75, 22)
        Me.Txt_Vl_R0.MaxLength = 20
        Me.Txt_Vl_R0.Name = "Txt_Vl_R0"
        Me.Txt_Vl_R0.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_R0.TabIndex = 1
        Me.Txt_Vl_R0.Text = "0,00000"
        Me.Txt_Vl_R0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_R0
        '
        Me.Lbl_Vl_R0.AutoSize = True
        Me.Lbl_Vl_R0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_R0.Location = New System.Drawing.Point(7, 26)
        Me.Lbl_Vl_R0.Name = "Lbl_Vl_R0"
        Me.Lbl_Vl_R0.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Vl_R0.TabIndex = 0
        Me.Lbl_Vl_R0.Text = "Resistência:"
        Me.Lbl_Vl_R0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Dados_Tracao_Projeto
        '
        Me.Gbx_Dados_Tracao_Projeto.Controls.Add(Me.Txt_Vl_Tracao_Projeto_Neutro)
        Me.Gbx_Dados_Tracao_Projeto.Controls.Add(Me.Lbl_Vl_Tracao_Projeto_Neutro)
        Me.Gbx_Dados_Tracao_Projeto.Controls.Add(Me.Txt_Vl_Tracao_Projeto_Fase)
        Me.Gbx_Dados_Tracao_Projeto.Controls.Add(Me.Lbl_Vl_Tracao_Projeto_Fase)
        Me.Gbx_Dados_Tracao_Projeto.Location = New System.Drawing.Point(661, 19)
        Me.Gbx_Dados_Tracao_Projeto.Name = "Gbx_Dados_Tracao_Projeto"
        Me.Gbx_Dados_Tracao_Projeto.Size = New System.Drawing.Size(138, 83)
        Me.Gbx_Dados_Tracao_Projeto.TabIndex = 4
        Me.Gbx_Dados_Tracao_Projeto.TabStop = False
        Me.Gbx_Dados_Tracao_Projeto.Text = "Tração Projeto (KGF)"
        '
        'Txt_Vl_Tracao_Projeto_Neutro
        '
        Me.Txt_Vl_Tracao_Projeto_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tracao_Projeto_Neutro.Location = New System.Drawing.Point(54, 51)
        Me.Txt_Vl_Tracao_Projeto_Neutro.MaxLength = 20
        Me.Txt_Vl_Tracao_Projeto_Neutro.Name = "Txt_Vl_Tracao_Projeto_Neutro"
        Me.Txt_Vl_Tracao_Projeto_Neutro.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_Tracao_Projeto_Neutro.TabIndex = 3
        Me.Txt_Vl_Tracao_Projeto_Neutro.Text = "0,00000"
        Me.Txt_Vl_Tracao_Projeto_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Tracao_Projeto_Neutro
        '
        Me.Lbl_Vl_Tracao_Projeto_Neutro.AutoSize = True
        Me.Lbl_Vl_Tracao_Projeto_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Tracao_Projeto_Neutro.Location = New System.Drawing.Point(7, 55)
        Me.Lbl_Vl_Tracao_Projeto_Neutro.Name = "Lbl_Vl_Tracao_Projeto_Neutro"
        Me.Lbl_Vl_Tracao_Projeto_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Vl_Tracao_Projeto_Neutro.TabIndex = 2
        Me.Lbl_Vl_Tracao_Projeto_Neutro.Text = "Neutro:"
        Me.Lbl_Vl_Tracao_Projeto_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Tracao_Projeto_Fase
        '
        Me.Txt_Vl_Tracao_Projeto_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tracao_Projeto_Fase.Location = New System.Drawing.Point(54, 22)
        Me.Txt_Vl_Tracao_Projeto_Fase.MaxLength = 20
        Me.Txt_Vl_Tracao_Projeto_Fase.Name = "Txt_Vl_Tracao_Projeto_Fase"
        Me.Txt_Vl_Tracao_Projeto_Fase.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_Tracao_Projeto_Fase.TabIndex = 1
        Me.Txt_Vl_Tracao_Projeto_Fase.Text = "0,00000"
        Me.Txt_Vl_Tracao_Projeto_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Tracao_Projeto_Fase
        '
        Me.Lbl_Vl_Tracao_Projeto_Fase.AutoSize = True
        Me.Lbl_Vl_Tracao_Projeto_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Tracao_Projeto_Fase.Location = New System.Drawing.Point(7, 26)
        Me.Lbl_Vl_Tracao_Projeto_Fase.Name = "Lbl_Vl_Tracao_Projeto_Fase"
        Me.Lbl_Vl_Tracao_Projeto_Fase.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Vl_Tracao_Projeto_Fase.TabIndex = 0
        Me.Lbl_Vl_Tracao_Projeto_Fase.Text = "Fase:"
        Me.Lbl_Vl_Tracao_Projeto_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Dados_RN_XN_Neutro
        '
        Me.Gbx_Dados_RN_XN_Neutro.Controls.Add(Me.Txt_Vl_XN)
        Me.Gbx_Dados_RN_XN_Neutro.Controls.Add(Me.Lbl_Vl_XN)
        Me.Gbx_Dados_RN_XN_Neutro.Controls.Add(Me.Txt_Vl_RN)
        Me.Gbx_Dados_RN_XN_Neutro.Controls.Add(Me.Lbl_Vl_RN)
        Me.Gbx_Dados_RN_XN_Neutro.Location = New System.Drawing.Point(332, 19)
        Me.Gbx_Dados_RN_XN_Neutro.Name = "Gbx_Dados_RN_XN_Neutro"
        Me.Gbx_Dados_RN_XN_Neutro.Size = New System.Drawing.Size(158, 83)
        Me.Gbx_Dados_RN_XN_Neutro.TabIndex = 2
        Me.Gbx_Dados_RN_XN_Neutro.TabStop = False
        Me.Gbx_Dados_RN_XN_Neutro.Text = "Neutro Omega"
        '
        'Txt_Vl_XN
        '
        Me.Txt_Vl_XN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_XN.Location = New System.Drawing.Point(75, 51)
        Me.Txt_Vl_XN.MaxLength = 20
        Me.Txt_Vl_XN.Name = "Txt_Vl_XN"
        Me.Txt_Vl_XN.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_XN.TabIndex = 3
        Me.Txt_Vl_XN.Text = "0,00000"
        Me.Txt_Vl_XN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_XN
        '
        Me.Lbl_Vl_XN.AutoSize = True
        Me.Lbl_Vl_XN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_XN.Location = New System.Drawing.Point(7, 55)
        Me.Lbl_Vl_XN.Name = "Lbl_Vl_XN"
        Me.Lbl_Vl_XN.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Vl_XN.TabIndex = 2
        Me.Lbl_Vl_XN.Text = "Reatância:"
        Me.Lbl_Vl_XN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_RN
        '
        Me.Txt_Vl_RN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_RN.Location = New System.Drawing.Point(75, 22)
        Me.Txt_Vl_RN.MaxLength = 20
        Me.Txt_Vl_RN.Name = "Txt_Vl_RN"
        Me.Txt_Vl_RN.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_RN.TabIndex = 1
        Me.Txt_Vl_RN.Text = "0,00000"
        Me.Txt_Vl_RN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_RN
        '
        Me.Lbl_Vl_RN.AutoSize = True
        Me.Lbl_Vl_RN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_RN.Location = New System.Drawing.Point(7, 26)
        Me.Lbl_Vl_RN.Name = "Lbl_Vl_RN"
        Me.Lbl_Vl_RN.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Vl_RN.TabIndex = 0
        Me.Lbl_Vl_RN.Text = "Resistência:"
        Me.Lbl_Vl_RN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Fator_Conversao_Neutro
        '
        Me.Txt_Vl_Fator_Conversao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Fator_Conversao_Neutro.Location = New System.Drawing.Point(54, 51)
        Me.Txt_Vl_Fator_Conversao_Neutro.MaxLength = 20
        Me.Txt_Vl_Fator_Conversao_Neutro.Name = "Txt_Vl_Fator_Conversao_Neutro"
        Me.Txt_Vl_Fator_Conversao_Neutro.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_Fator_Conversao_Neutro.TabIndex = 3
        Me.Txt_Vl_Fator_Conversao_Neutro.Text = "0,00000"
        Me.Txt_Vl_Fator_Conversao_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Fator_Conversao_Neutro
        '
        Me.Lbl_Vl_Fator_Conversao_Neutro.AutoSize = True
        Me.Lbl_Vl_Fator_Conversao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Fator_Conversao_Neutro.Location = New System.Drawing.Point(7, 55)
        Me.Lbl_Vl_Fator_Conversao_Neutro.Name = "Lbl_Vl_Fator_Conversao_Neutro"
        Me.Lbl_Vl_Fator_Conversao_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Vl_Fator_Conversao_Neutro.TabIndex = 2
        Me.Lbl_Vl_Fator_Conversao_Neutro.Text = "Neutro:"
        Me.Lbl_Vl_Fator_Conversao_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Dados_Fator_Conversao
        '
        Me.Gbx_Dados_Fator_Conversao.Controls.Add(Me.Lbl_Vl_Fator_Conversao_Fase)
        Me.Gbx_Dados_Fator_Conversao.Controls.Add(Me.Txt_Vl_Fator_Conversao_Neutro)
        Me.Gbx_Dados_Fator_Conversao.Controls.Add(Me.Lbl_Vl_Fator_Conversao_Neutro)
        Me.Gbx_Dados_Fator_Conversao.Controls.Add(Me.Txt_Vl_Fator_Conversao_Fase)
        Me.Gbx_Dados_Fator_Conversao.Location = New System.Drawing.Point(804, 19)
        Me.Gbx_Dados_Fator_Conversao.Name = "Gbx_Dados_Fator_Conversao"
        Me.Gbx_Dados_Fator_Conversao.Size = New System.Drawing.Size(138, 83)
        Me.Gbx_Dados_Fator_Conversao.TabIndex = 5
        Me.Gbx_Dados_Fator_Conversao.TabStop = False
        Me.Gbx_Dados_Fator_Conversao.Text = "Fator Conversão"
        '
        'Gbx_Dados_Outros
        '
        Me.Gbx_Dados_Outros.Controls.Add(Me.Gbx_Dados_Fator_Conversao)
        Me.Gbx_Dados_Outros.Controls.Add(Me.Gbx_Dados_R0_X0_Zero)
        Me.Gbx_Dados_Outros.Controls.Add(Me.Gbx_Dados_Tracao_Projeto)
        Me.Gbx_Dados_Outros.Controls.Add(Me.Gbx_Dados_R1_X1_Positiva)
        Me.Gbx_Dados_Outros.Controls.Add(Me.Gbx_Dados_RN_XN_Neutro)
        Me.Gbx_Dados_Outros.Controls.Add(Me.Gbx_Dados_Corrente)
        Me.Gbx_Dados_Outros.Location = New System.Drawing.Point(4, 151)
        Me.Gbx_Dados_Outros.Name = "Gbx_Dados_Outros"
        Me.Gbx_Dados_Outros.Size = New System.Drawing.Size(946, 109)
        Me.Gbx_Dados_Outros.TabIndex = 46
        Me.Gbx_Dados_Outros.TabStop = False
        Me.Gbx_Dados_Outros.Text = "Outros Dados"
        '
        'Txt_Id_Tipo_Condutor
        '
        Me.Txt_Id_Tipo_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Tipo_Condutor.Enabled = False
        Me.Txt_Id_Tipo_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Condutor.Location = New System.Drawing.Point(690, 12)
        Me.Txt_Id_Tipo_Condutor.MaxLength = 20
        Me.Txt_Id_Tipo_Condutor.Name = "Txt_Id_Tipo_Condutor"
        Me.Txt_Id_Tipo_Condutor.Size = New System.Drawing.Size(49, 23)
        Me.Txt_Id_Tipo_Condutor.TabIndex = 4
        Me.Txt_Id_Tipo_Condutor.TabStop = False
        Me.Txt_Id_Tipo_Condutor.Text = "1"
        Me.Txt_Id_Tipo_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Tipo_Condutor.Visible = False
        '
        'Txt_Sg_Tipo_Condutor
        '
        Me.Txt_Sg_Tipo_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Condutor.Enabled = False
        Me.Txt_Sg_Tipo_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Condutor.Location = New System.Drawing.Point(745, 12)
        Me.Txt_Sg_Tipo_Condutor.MaxLength = 3
        Me.Txt_Sg_Tipo_Condutor.Name = "Txt_Sg_Tipo_Condutor"
        Me.Txt_Sg_Tipo_Condutor.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Tipo_Condutor.TabIndex = 5
        Me.Txt_Sg_Tipo_Condutor.TabStop = False
        Me.Txt_Sg_Tipo_Condutor.Text = "CDT"
        Me.Txt_Sg_Tipo_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt_Sg_Tipo_Condutor.Visible = False
        '
        'Txt_Ds_Tipo_Condutor
        '
        Me.Txt_Ds_Tipo_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Condutor.Enabled = False
        Me.Txt_Ds_Tipo_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Condutor.Location = New System.Drawing.Point(795, 12)
        Me.Txt_Ds_Tipo_Condutor.MaxLength = 255
        Me.Txt_Ds_Tipo_Condutor.Name = "Txt_Ds_Tipo_Condutor"
        Me.Txt_Ds_Tipo_Condutor.Size = New System.Drawing.Size(66, 23)
        Me.Txt_Ds_Tipo_Condutor.TabIndex = 6
        Me.Txt_Ds_Tipo_Condutor.TabStop = False
        Me.Txt_Ds_Tipo_Condutor.Text = "Condutor"
        Me.Txt_Ds_Tipo_Condutor.Visible = False
        '
        'Tcl_Principal
        '
        Me.Tcl_Principal.Controls.Add(Me.Tcl_Principal_Tpg_Dados)
        Me.Tcl_Principal.Controls.Add(Me.Tcl_Principal_Tpg_Caracteristicas)
        Me.Tcl_Principal.Controls.Add(Me.Tcl_Principal_Tpg_MCPSE)
        Me.Tcl_Principal.Location = New System.Drawing.Point(9, 146)
        Me.Tcl_Principal.Name = "Tcl_Principal"
        Me.Tcl_Principal.SelectedIndex = 0
        Me.Tcl_Principal.Size = New System.Drawing.Size(965, 293)
        Me.Tcl_Principal.TabIndex = 2
        '
        'Tcl_Principal_Tpg_Dados
        '
        Me.Tcl_Principal_Tpg_Dados.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Gbx_Dados_Outros)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Txt_Vl_Tipo_Classe_Tensao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Lbl_Tipo_Classe_Tensao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Txt_Ds_Tipo_Classe_Tensao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Txt_Id_Tipo_Classe_Tensao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Ult_Tipo_Classe_Tensao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Pri_Tipo_Classe_Tensao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Prox_Tipo_Classe_Tensao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Ant_Tipo_Classe_Tensao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Cadastro_Tipo_Classe_Tensao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Localiza_Tipo_Classe_Tensao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Ult_Material_Almox_Neutro)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Txt_Id_Condutor_Geometria)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Pri_Material_Almox_Neutro)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Localiza_Condutor_Geometria)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Prox_Material_Almox_Neutro)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Txt_Ds_Condutor_Geometria)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Ant_Material_Almox_Neutro)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Lbl_Condutor_Geometria)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Lbl_Material_Almox_Neutro)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Txt_Sg_Condutor_Geometria)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Txt_Ds_Material_Almox_Neutro)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Cadastro_Condutor_Geometria)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Localiza_Material_Almox_Neutro)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Ant_Condutor_Geometria)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Txt_Id_Material_Almox_Neutro)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Prox_Condutor_Geometria)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Ult_Material_Almox_Fase)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Pri_Condutor_Geometria)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Pri_Material_Almox_Fase)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Ult_Condutor_Geometria)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Prox_Material_Almox_Fase)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Txt_Id_Condutor_Formacao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Ant_Material_Almox_Fase)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Localiza_Condutor_Formacao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Lbl_Material_Almox_Fase)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Txt_Ds_Condutor_Formacao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Txt_Ds_Material_Almox_Fase)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Lbl_Condutor_Formacao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Localiza_Material_Almox_Fase)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Txt_Sg_Condutor_Formacao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Txt_Id_Material_Almox_Fase)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Cadastro_Condutor_Formacao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Ant_Condutor_Formacao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Prox_Condutor_Formacao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Ult_Condutor_Formacao)
        Me.Tcl_Principal_Tpg_Dados.Controls.Add(Me.Btn_Reg_Pri_Condutor_Formacao)
        Me.Tcl_Principal_Tpg_Dados.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Principal_Tpg_Dados.Name = "Tcl_Principal_Tpg_Dados"
        Me.Tcl_Principal_Tpg_Dados.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Principal_Tpg_Dados.Size = New System.Drawing.Size(957, 265)
        Me.Tcl_Principal_Tpg_Dados.TabIndex = 0
        Me.Tcl_Principal_Tpg_Dados.Text = "Dados"
        '
        'Txt_Vl_Tipo_Classe_Tensao
        '
        Me.Txt_Vl_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(345, 6)
        Me.Txt_Vl_Tipo_Classe_Tensao.MaxLength = 18
        Me.Txt_Vl_Tipo_Classe_Tensao.Name = "Txt_Vl_Tipo_Classe_Tensao"
        Me.Txt_Vl_Tipo_Classe_Tensao.ReadOnly = True
        Me.Txt_Vl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Classe_Tensao.TabIndex = 8
        Me.Txt_Vl_Tipo_Classe_Tensao.TabStop = False
        Me.Txt_Vl_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Classe_Tensao
        '
        Me.Lbl_Tipo_Classe_Tensao.AutoSize = True
        Me.Lbl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(3, 10)
        Me.Lbl_Tipo_Classe_Tensao.Name = "Lbl_Tipo_Classe_Tensao"
        Me.Lbl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(60, 15)
        Me.Lbl_Tipo_Classe_Tensao.TabIndex = 0
        Me.Lbl_Tipo_Classe_Tensao.Text = "Cl.Tensão:"
        Me.Lbl_Tipo_Classe_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Classe_Tensao
        '
        Me.Txt_Ds_Tipo_Classe_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Classe_Tensao.Location = New System.Drawing.Point(452, 6)
        Me.Txt_Ds_Tipo_Classe_Tensao.MaxLength = 255
        Me.Txt_Ds_Tipo_Classe_Tensao.Name = "Txt_Ds_Tipo_Classe_Tensao"
        Me.Txt_Ds_Tipo_Classe_Tensao.ReadOnly = True
        Me.Txt_Ds_Tipo_Classe_Tensao.Size = New System.Drawing.Size(498, 23)
        Me.Txt_Ds_Tipo_Classe_Tensao.TabIndex = 9
        Me.Txt_Ds_Tipo_Classe_Tensao.TabStop = False
        '
        'Txt_Id_Tipo_Classe_Tensao
        '
        Me.Txt_Id_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Classe_Tensao.Location = New System.Drawing.Point(69, 6)
        Me.Txt_Id_Tipo_Classe_Tensao.MaxLength = 20
        Me.Txt_Id_Tipo_Classe_Tensao.Name = "Txt_Id_Tipo_Classe_Tensao"
        Me.Txt_Id_Tipo_Classe_Tensao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Classe_Tensao.TabIndex = 1
        Me.Txt_Id_Tipo_Classe_Tensao.Text = "0"
        Me.Txt_Id_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Principal_Tpg_Caracteristicas
        '
        Me.Tcl_Principal_Tpg_Caracteristicas.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fases_Polos)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fases_Polos)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fases_Polos)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fases_Polos)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Btn_Cadastro_Tipo_Fases_Polos)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Txt_Sg_Tipo_Fases_Polos)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Lbl_Tipo_Fases_Polos)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Txt_Ds_Tipo_Fases_Polos)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Txt_Id_Tipo_Fases_Polos)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Btn_Localiza_Tipo_Fases_Polos)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Btn_Reg_Ult_Tipo_Resistencia_Regulatoria)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Btn_Reg_Pri_Tipo_Resistencia_Regulatoria)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Btn_Reg_Prox_Tipo_Resistencia_Regulatoria)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Btn_Reg_Ant_Tipo_Resistencia_Regulatoria)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Btn_Cadastro_Tipo_Resistencia_Regulatoria)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Txt_Sg_Tipo_Resistencia_Regulatoria)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Lbl_Tipo_Resistencia_Regulatoria)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Txt_Ds_Tipo_Resistencia_Regulatoria)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Btn_Localiza_Tipo_Resistencia_Regulatoria)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Txt_Id_Tipo_Resistencia_Regulatoria)
        Me.Tcl_Principal_Tpg_Caracteristicas.Controls.Add(Me.Tcl_Dados)
        Me.Tcl_Principal_Tpg_Caracteristicas.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Principal_Tpg_Caracteristicas.Name = "Tcl_Principal_Tpg_Caracteristicas"
        Me.Tcl_Principal_Tpg_Caracteristicas.Size = New System.Drawing.Size(957, 265)
        Me.Tcl_Principal_Tpg_Caracteristicas.TabIndex = 1
        Me.Tcl_Principal_Tpg_Caracteristicas.Text = "Características"
        '
        'Txt_Sg_Tipo_Fases_Polos
        '
        Me.Txt_Sg_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fases_Polos.Location = New System.Drawing.Point(345, 196)
        Me.Txt_Sg_Tipo_Fases_Polos.MaxLength = 1
        Me.Txt_Sg_Tipo_Fases_Polos.Name = "Txt_Sg_Tipo_Fases_Polos"
        Me.Txt_Sg_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Sg_Tipo_Fases_Polos.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Fases_Polos.TabIndex = 28
        Me.Txt_Sg_Tipo_Fases_Polos.TabStop = False
        Me.Txt_Sg_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Fases_Polos
        '
        Me.Lbl_Tipo_Fases_Polos.AutoSize = True
        Me.Lbl_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fases_Polos.Location = New System.Drawing.Point(6, 200)
        Me.Lbl_Tipo_Fases_Polos.Name = "Lbl_Tipo_Fases_Polos"
        Me.Lbl_Tipo_Fases_Polos.Size = New System.Drawing.Size(52, 15)
        Me.Lbl_Tipo_Fases_Polos.TabIndex = 20
        Me.Lbl_Tipo_Fases_Polos.Text = "Fas/Pol.:"
        Me.Lbl_Tipo_Fases_Polos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Fases_Polos
        '
        Me.Txt_Ds_Tipo_Fases_Polos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fases_Polos.Location = New System.Drawing.Point(394, 196)
        Me.Txt_Ds_Tipo_Fases_Polos.MaxLength = 255
        Me.Txt_Ds_Tipo_Fases_Polos.Name = "Txt_Ds_Tipo_Fases_Polos"
        Me.Txt_Ds_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Ds_Tipo_Fases_Polos.Size = New System.Drawing.Size(556, 23)
        Me.Txt_Ds_Tipo_Fases_Polos.TabIndex = 29
        Me.Txt_Ds_Tipo_Fases_Polos.TabStop = False
        '
        'Txt_Id_Tipo_Fases_Polos
        '
        Me.Txt_Id_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fases_Polos.Location = New System.Drawing.Point(69, 196)
        Me.Txt_Id_Tipo_Fases_Polos.MaxLength = 20
        Me.Txt_Id_Tipo_Fases_Polos.Name = "Txt_Id_Tipo_Fases_Polos"
        Me.Txt_Id_Tipo_Fases_Polos.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fases_Polos.TabIndex = 21
        Me.Txt_Id_Tipo_Fases_Polos.Text = "0"
        Me.Txt_Id_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Resistencia_Regulatoria
        '
        Me.Txt_Sg_Tipo_Resistencia_Regulatoria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Resistencia_Regulatoria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Resistencia_Regulatoria.Location = New System.Drawing.Point(345, 167)
        Me.Txt_Sg_Tipo_Resistencia_Regulatoria.MaxLength = 15
        Me.Txt_Sg_Tipo_Resistencia_Regulatoria.Name = "Txt_Sg_Tipo_Resistencia_Regulatoria"
        Me.Txt_Sg_Tipo_Resistencia_Regulatoria.ReadOnly = True
        Me.Txt_Sg_Tipo_Resistencia_Regulatoria.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Resistencia_Regulatoria.TabIndex = 18
        Me.Txt_Sg_Tipo_Resistencia_Regulatoria.TabStop = False
        Me.Txt_Sg_Tipo_Resistencia_Regulatoria.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Resistencia_Regulatoria
        '
        Me.Lbl_Tipo_Resistencia_Regulatoria.AutoSize = True
        Me.Lbl_Tipo_Resistencia_Regulatoria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Resistencia_Regulatoria.Location = New System.Drawing.Point(6, 171)
        Me.Lbl_Tipo_Resistencia_Regulatoria.Name = "Lbl_Tipo_Resistencia_Regulatoria"
        Me.Lbl_Tipo_Resistencia_Regulatoria.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Tipo_Resistencia_Regulatoria.TabIndex = 10
        Me.Lbl_Tipo_Resistencia_Regulatoria.Text = "Res.Reg:"
        Me.Lbl_Tipo_Resistencia_Regulatoria.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Resistencia_Regulatoria
        '
        Me.Txt_Ds_Tipo_Resistencia_Regulatoria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Resistencia_Regulatoria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Resistencia_Regulatoria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Resistencia_Regulatoria.Location = New System.Drawing.Point(452, 167)
        Me.Txt_Ds_Tipo_Resistencia_Regulatoria.MaxLength = 255
        Me.Txt_Ds_Tipo_Resistencia_Regulatoria.Name = "Txt_Ds_Tipo_Resistencia_Regulatoria"
        Me.Txt_Ds_Tipo_Resistencia_Regulatoria.ReadOnly = True
        Me.Txt_Ds_Tipo_Resistencia_Regulatoria.Size = New System.Drawing.Size(498, 23)
        Me.Txt_Ds_Tipo_Resistencia_Regulatoria.TabIndex = 19
        Me.Txt_Ds_Tipo_Resistencia_Regulatoria.TabStop = False
        '
        'Txt_Id_Tipo_Resistencia_Regulatoria
        '
        Me.Txt_Id_Tipo_Resistencia_Regulatoria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Resistencia_Regulatoria.Location = New System.Drawing.Point(69, 167)
        Me.Txt_Id_Tipo_Resistencia_Regulatoria.MaxLength = 20
        Me.Txt_Id_Tipo_Resistencia_Regulatoria.Name = "Txt_Id_Tipo_Resistencia_Regulatoria"
        Me.Txt_Id_Tipo_Resistencia_Regulatoria.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Resistencia_Regulatoria.TabIndex = 11
        Me.Txt_Id_Tipo_Resistencia_Regulatoria.Text = "0"
        Me.Txt_Id_Tipo_Resistencia_Regulatoria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Principal_Tpg_MCPSE
        '
        Me.Tcl_Principal_Tpg_MCPSE.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Btn_Refresh_Mcpse)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Uar)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Uar)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_Uar)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Label2)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Label1)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A6_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_A6_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_A6_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A5_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_A5_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_A5_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A4_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_A4_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_A4_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A3_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_A3_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_A3_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A2_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_A2_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_A2_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A1_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_A1_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_A1_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Cm_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Cm_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_Cm_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Cm_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Cm_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_Cm_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A6_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_A6_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_A6_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A5_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_A5_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_A5_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A4_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_A4_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_A4_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A3_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_A3_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_A3_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A2_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_A2_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_A2_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A1_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_A1_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_A1_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Tuc_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Tuc_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_Tuc_Fase)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Tuc_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Txt_Tuc_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Controls.Add(Me.Lbl_Tuc_Neutro)
        Me.Tcl_Principal_Tpg_MCPSE.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Principal_Tpg_MCPSE.Name = "Tcl_Principal_Tpg_MCPSE"
        Me.Tcl_Principal_Tpg_MCPSE.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Principal_Tpg_MCPSE.Size = New System.Drawing.Size(957, 265)
        Me.Tcl_Principal_Tpg_MCPSE.TabIndex = 2
        Me.Tcl_Principal_Tpg_MCPSE.Text = "Contábil"
        '
        'Txt_Ds_Uar
        '
        Me.Txt_Ds_Uar.Location = New System.Drawing.Point(86, 229)
        Me.Txt_Ds_Uar.MaxLength = 255
        Me.Txt_Ds_Uar.Name = "Txt_Ds_Uar"
        Me.Txt_Ds_Uar.ReadOnly = True
        Me.Txt_Ds_Uar.Size = New System.Drawing.Size(859, 23)
        Me.Txt_Ds_Uar.TabIndex = 52
        Me.Txt_Ds_Uar.TabStop = False
        '
        'Txt_Uar
        '
        Me.Txt_Uar.Location = New System.Drawing.Point(38, 229)
        Me.Txt_Uar.MaxLength = 6
        Me.Txt_Uar.Name = "Txt_Uar"
        Me.Txt_Uar.ReadOnly = True
        Me.Txt_Uar.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Uar.TabIndex = 51
        Me.Txt_Uar.TabStop = False
        Me.Txt_Uar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Uar
        '
        Me.Lbl_Uar.AutoSize = True
        Me.Lbl_Uar.Location = New System.Drawing.Point(5, 233)
        Me.Lbl_Uar.Name = "Lbl_Uar"
        Me.Lbl_Uar.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Uar.TabIndex = 50
        Me.Lbl_Uar.Text = "UAR:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(697, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "N E U T R O"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(231, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "F A S E"
        '
        'Txt_Ds_A6_Neutro
        '
        Me.Txt_Ds_A6_Neutro.Location = New System.Drawing.Point(564, 204)
        Me.Txt_Ds_A6_Neutro.MaxLength = 255
        Me.Txt_Ds_A6_Neutro.Name = "Txt_Ds_A6_Neutro"
        Me.Txt_Ds_A6_Neutro.ReadOnly = True
        Me.Txt_Ds_A6_Neutro.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_A6_Neutro.TabIndex = 49
        Me.Txt_Ds_A6_Neutro.TabStop = False
        '
        'Txt_A6_Neutro
        '
        Me.Txt_A6_Neutro.Location = New System.Drawing.Point(516, 204)
        Me.Txt_A6_Neutro.MaxLength = 2
        Me.Txt_A6_Neutro.Name = "Txt_A6_Neutro"
        Me.Txt_A6_Neutro.ReadOnly = True
        Me.Txt_A6_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A6_Neutro.TabIndex = 48
        Me.Txt_A6_Neutro.TabStop = False
        Me.Txt_A6_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A6_Neutro
        '
        Me.Lbl_A6_Neutro.AutoSize = True
        Me.Lbl_A6_Neutro.Location = New System.Drawing.Point(492, 208)
        Me.Lbl_A6_Neutro.Name = "Lbl_A6_Neutro"
        Me.Lbl_A6_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A6_Neutro.TabIndex = 47
        Me.Lbl_A6_Neutro.Text = "A6:"
        '
        'Txt_Ds_A5_Neutro
        '
        Me.Txt_Ds_A5_Neutro.Location = New System.Drawing.Point(564, 179)
        Me.Txt_Ds_A5_Neutro.MaxLength = 255
        Me.Txt_Ds_A5_Neutro.Name = "Txt_Ds_A5_Neutro"
        Me.Txt_Ds_A5_Neutro.ReadOnly = True
        Me.Txt_Ds_A5_Neutro.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_A5_Neutro.TabIndex = 46
        Me.Txt_Ds_A5_Neutro.TabStop = False
        '
        'Txt_A5_Neutro
        '
        Me.Txt_A5_Neutro.Location = New System.Drawing.Point(516, 179)
        Me.Txt_A5_Neutro.MaxLength = 2
        Me.Txt_A5_Neutro.Name = "Txt_A5_Neutro"
        Me.Txt_A5_Neutro.ReadOnly = True
        Me.Txt_A5_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A5_Neutro.TabIndex = 45
        Me.Txt_A5_Neutro.TabStop = False
        Me.Txt_A5_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A5_Neutro
        '
        Me.Lbl_A5_Neutro.AutoSize = True
        Me.Lbl_A5_Neutro.Location = New System.Drawing.Point(492, 183)
        Me.Lbl_A5_Neutro.Name = "Lbl_A5_Neutro"
        Me.Lbl_A5_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A5_Neutro.TabIndex = 44
        Me.Lbl_A5_Neutro.Text = "A5:"
        '
        'Txt_Ds_A4_Neutro
        '
        Me.Txt_Ds_A4_Neutro.Location = New System.Drawing.Point(564, 154)
        Me.Txt_Ds_A4_Neutro.MaxLength = 255
        Me.Txt_Ds_A4_Neutro.Name = "Txt_Ds_A4_Neutro"
        Me.Txt_Ds_A4_Neutro.ReadOnly = True
        Me.Txt_Ds_A4_Neutro.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_A4_Neutro.TabIndex = 43
        Me.Txt_Ds_A4_Neutro.TabStop = False
        '
        'Txt_A4_Neutro
        '
        Me.Txt_A4_Neutro.Location = New System.Drawing.Point(516, 154)
        Me.Txt_A4_Neutro.MaxLength = 2
        Me.Txt_A4_Neutro.Name = "Txt_A4_Neutro"
        Me.Txt_A4_Neutro.ReadOnly = True
        Me.Txt_A4_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A4_Neutro.TabIndex = 42
        Me.Txt_A4_Neutro.TabStop = False
        Me.Txt_A4_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A4_Neutro
        '
        Me.Lbl_A4_Neutro.AutoSize = True
        Me.Lbl_A4_Neutro.Location = New System.Drawing.Point(492, 158)
        Me.Lbl_A4_Neutro.Name = "Lbl_A4_Neutro"
        Me.Lbl_A4_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A4_Neutro.TabIndex = 41
        Me.Lbl_A4_Neutro.Text = "A4:"
        '
        'Txt_Ds_A3_Neutro
        '
        Me.Txt_Ds_A3_Neutro.Location = New System.Drawing.Point(564, 129)
        Me.Txt_Ds_A3_Neutro.MaxLength = 255
        Me.Txt_Ds_A3_Neutro.Name = "Txt_Ds_A3_Neutro"
        Me.Txt_Ds_A3_Neutro.ReadOnly = True
        Me.Txt_Ds_A3_Neutro.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_A3_Neutro.TabIndex = 40
        Me.Txt_Ds_A3_Neutro.TabStop = False
        '
        'Txt_A3_Neutro
        '
        Me.Txt_A3_Neutro.Location = New System.Drawing.Point(516, 129)
        Me.Txt_A3_Neutro.MaxLength = 2
        Me.Txt_A3_Neutro.Name = "Txt_A3_Neutro"
        Me.Txt_A3_Neutro.ReadOnly = True
        Me.Txt_A3_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A3_Neutro.TabIndex = 39
        Me.Txt_A3_Neutro.TabStop = False
        Me.Txt_A3_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A3_Neutro
        '
        Me.Lbl_A3_Neutro.AutoSize = True
        Me.Lbl_A3_Neutro.Location = New System.Drawing.Point(492, 133)
        Me.Lbl_A3_Neutro.Name = "Lbl_A3_Neutro"
        Me.Lbl_A3_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A3_Neutro.TabIndex = 38
        Me.Lbl_A3_Neutro.Text = "A3:"
        '
        'Txt_Ds_A2_Neutro
        '
        Me.Txt_Ds_A2_Neutro.Location = New System.Drawing.Point(564, 104)
        Me.Txt_Ds_A2_Neutro.MaxLength = 255
        Me.Txt_Ds_A2_Neutro.Name = "Txt_Ds_A2_Neutro"
        Me.Txt_Ds_A2_Neutro.ReadOnly = True
        Me.Txt_Ds_A2_Neutro.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_A2_Neutro.TabIndex = 37
        Me.Txt_Ds_A2_Neutro.TabStop = False
        '
        'Txt_A2_Neutro
        '
        Me.Txt_A2_Neutro.Location = New System.Drawing.Point(516, 104)
        Me.Txt_A2_Neutro.MaxLength = 2
        Me.Txt_A2_Neutro.Name = "Txt_A2_Neutro"
        Me.Txt_A2_Neutro.ReadOnly = True
        Me.Txt_A2_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A2_Neutro.TabIndex = 36
        Me.Txt_A2_Neutro.TabStop = False
        Me.Txt_A2_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A2_Neutro
        '
        Me.Lbl_A2_Neutro.AutoSize = True
        Me.Lbl_A2_Neutro.Location = New System.Drawing.Point(492, 108)
        Me.Lbl_A2_Neutro.Name = "Lbl_A2_Neutro"
        Me.Lbl_A2_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A2_Neutro.TabIndex = 35
        Me.Lbl_A2_Neutro.Text = "A2:"
        '
        'Txt_Ds_A1_Neutro
        '
        Me.Txt_Ds_A1_Neutro.Location = New System.Drawing.Point(564, 79)
        Me.Txt_Ds_A1_Neutro.MaxLength = 255
        Me.Txt_Ds_A1_Neutro.Name = "Txt_Ds_A1_Neutro"
        Me.Txt_Ds_A1_Neutro.ReadOnly = True
        Me.Txt_Ds_A1_Neutro.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_A1_Neutro.TabIndex = 34
        Me.Txt_Ds_A1_Neutro.TabStop = False
        '
        'Txt_A1_Neutro
        '
        Me.Txt_A1_Neutro.Location = New System.Drawing.Point(516, 79)
        Me.Txt_A1_Neutro.MaxLength = 2
        Me.Txt_A1_Neutro.Name = "Txt_A1_Neutro"
        Me.Txt_A1_Neutro.ReadOnly = True
        Me.Txt_A1_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A1_Neutro.TabIndex = 33
        Me.Txt_A1_Neutro.TabStop = False
        Me.Txt_A1_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A1_Neutro
        '
        Me.Lbl_A1_Neutro.AutoSize = True
        Me.Lbl_A1_Neutro.Location = New System.Drawing.Point(492, 83)
        Me.Lbl_A1_Neutro.Name = "Lbl_A1_Neutro"
        Me.Lbl_A1_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A1_Neutro.TabIndex = 32
        Me.Lbl_A1_Neutro.Text = "A1:"
        '
        'Txt_Ds_Cm_Neutro
        '
        Me.Txt_Ds_Cm_Neutro.Location = New System.Drawing.Point(564, 54)
        Me.Txt_Ds_Cm_Neutro.MaxLength = 255
        Me.Txt_Ds_Cm_Neutro.Name = "Txt_Ds_Cm_Neutro"
        Me.Txt_Ds_Cm_Neutro.ReadOnly = True
        Me.Txt_Ds_Cm_Neutro.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_Cm_Neutro.TabIndex = 31
        Me.Txt_Ds_Cm_Neutro.TabStop = False
        '
        'Txt_Cm_Neutro
        '
        Me.Txt_Cm_Neutro.Location = New System.Drawing.Point(516, 54)
        Me.Txt_Cm_Neutro.MaxLength = 3
        Me.Txt_Cm_Neutro.Name = "Txt_Cm_Neutro"
        Me.Txt_Cm_Neutro.ReadOnly = True
        Me.Txt_Cm_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Cm_Neutro.TabIndex = 30
        Me.Txt_Cm_Neutro.TabStop = False
        Me.Txt_Cm_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Cm_Neutro
        '
        Me.Lbl_Cm_Neutro.AutoSize = True
        Me.Lbl_Cm_Neutro.Location = New System.Drawing.Point(487, 58)
        Me.Lbl_Cm_Neutro.Name = "Lbl_Cm_Neutro"
        Me.Lbl_Cm_Neutro.Size = New System.Drawing.Size(29, 15)
        Me.Lbl_Cm_Neutro.TabIndex = 29
        Me.Lbl_Cm_Neutro.Text = "CM:"
        '
        'Txt_Ds_Cm_Fase
        '
        Me.Txt_Ds_Cm_Fase.Location = New System.Drawing.Point(86, 54)
        Me.Txt_Ds_Cm_Fase.MaxLength = 255
        Me.Txt_Ds_Cm_Fase.Name = "Txt_Ds_Cm_Fase"
        Me.Txt_Ds_Cm_Fase.ReadOnly = True
        Me.Txt_Ds_Cm_Fase.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_Cm_Fase.TabIndex = 7
        Me.Txt_Ds_Cm_Fase.TabStop = False
        '
        'Txt_Cm_Fase
        '
        Me.Txt_Cm_Fase.Location = New System.Drawing.Point(38, 54)
        Me.Txt_Cm_Fase.MaxLength = 3
        Me.Txt_Cm_Fase.Name = "Txt_Cm_Fase"
    End Sub

End Class
