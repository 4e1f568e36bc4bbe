Partial Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Para modificá-lo, use o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(946, 269)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Btn_Reg_Ult_Tipo_Sistema_Atendimento
        '
        Me.Btn_Reg_Ult_Tipo_Sistema_Atendimento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Sistema_Atendimento.Location = New System.Drawing.Point(330, 181)
        Me.Btn_Reg_Ult_Tipo_Sistema_Atendimento.Name = "Btn_Reg_Ult_Tipo_Sistema_Atendimento"
        Me.Btn_Reg_Ult_Tipo_Sistema_Atendimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Sistema_Atendimento.TabIndex = 66
        Me.Btn_Reg_Ult_Tipo_Sistema_Atendimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Sistema_Atendimento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Sistema_Atendimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Posto_Horario
        '
        Me.Btn_Reg_Ult_Tipo_Posto_Horario.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Posto_Horario.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Tipo_Posto_Horario.Name = "Btn_Reg_Ult_Tipo_Posto_Horario"
        Me.Btn_Reg_Ult_Tipo_Posto_Horario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Posto_Horario.TabIndex = 56
        Me.Btn_Reg_Ult_Tipo_Posto_Horario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Posto_Horario, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Posto_Horario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Posto_Horario
        '
        Me.Btn_Reg_Pri_Tipo_Posto_Horario.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Posto_Horario.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Tipo_Posto_Horario.Name = "Btn_Reg_Pri_Tipo_Posto_Horario"
        Me.Btn_Reg_Pri_Tipo_Posto_Horario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Posto_Horario.TabIndex = 53
        Me.Btn_Reg_Pri_Tipo_Posto_Horario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Posto_Horario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Posto_Horario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Sistema_Atendimento
        '
        Me.Btn_Reg_Pri_Tipo_Sistema_Atendimento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Sistema_Atendimento.Location = New System.Drawing.Point(261, 181)
        Me.Btn_Reg_Pri_Tipo_Sistema_Atendimento.Name = "Btn_Reg_Pri_Tipo_Sistema_Atendimento"
        Me.Btn_Reg_Pri_Tipo_Sistema_Atendimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Sistema_Atendimento.TabIndex = 63
        Me.Btn_Reg_Pri_Tipo_Sistema_Atendimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Sistema_Atendimento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Sistema_Atendimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Posto_Horario
        '
        Me.Btn_Reg_Prox_Tipo_Posto_Horario.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Posto_Horario.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Tipo_Posto_Horario.Name = "Btn_Reg_Prox_Tipo_Posto_Horario"
        Me.Btn_Reg_Prox_Tipo_Posto_Horario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Posto_Horario.TabIndex = 55
        Me.Btn_Reg_Prox_Tipo_Posto_Horario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Posto_Horario, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Posto_Horario.UseVisualStyleBackColor = True
        '
        'Txt_Id_Situacao_Un_Consumidor
        '
        Me.Txt_Id_Situacao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Un_Consumidor.Location = New System.Drawing.Point(104, 210)
        Me.Txt_Id_Situacao_Un_Consumidor.MaxLength = 20
        Me.Txt_Id_Situacao_Un_Consumidor.Name = "Txt_Id_Situacao_Un_Consumidor"
        Me.Txt_Id_Situacao_Un_Consumidor.ReadOnly = True
        Me.Txt_Id_Situacao_Un_Consumidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Un_Consumidor.TabIndex = 71
        Me.Txt_Id_Situacao_Un_Consumidor.TabStop = False
        Me.Txt_Id_Situacao_Un_Consumidor.Text = "0"
        Me.Txt_Id_Situacao_Un_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Cadastro_Situacao_Un_Consumidor
        '
        Me.Btn_Cadastro_Situacao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Situacao_Un_Consumidor.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Situacao_Un_Consumidor.Location = New System.Drawing.Point(353, 210)
        Me.Btn_Cadastro_Situacao_Un_Consumidor.Name = "Btn_Cadastro_Situacao_Un_Consumidor"
        Me.Btn_Cadastro_Situacao_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Un_Consumidor.TabIndex = 77
        Me.Btn_Cadastro_Situacao_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Un_Consumidor, "Cadastro")
        Me.Btn_Cadastro_Situacao_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Posto_Horario
        '
        Me.Btn_Reg_Ant_Tipo_Posto_Horario.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Posto_Horario.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Tipo_Posto_Horario.Name = "Btn_Reg_Ant_Tipo_Posto_Horario"
        Me.Btn_Reg_Ant_Tipo_Posto_Horario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Posto_Horario.TabIndex = 54
        Me.Btn_Reg_Ant_Tipo_Posto_Horario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Posto_Horario, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Posto_Horario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Situacao_Un_Consumidor
        '
        Me.Btn_Reg_Ult_Situacao_Un_Consumidor.Enabled = False
        Me.Btn_Reg_Ult_Situacao_Un_Consumidor.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Situacao_Un_Consumidor.Location = New System.Drawing.Point(330, 210)
        Me.Btn_Reg_Ult_Situacao_Un_Consumidor.Name = "Btn_Reg_Ult_Situacao_Un_Consumidor"
        Me.Btn_Reg_Ult_Situacao_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Situacao_Un_Consumidor.TabIndex = 76
        Me.Btn_Reg_Ult_Situacao_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Situacao_Un_Consumidor, "Último Registro")
        Me.Btn_Reg_Ult_Situacao_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Sistema_Atendimento
        '
        Me.Btn_Reg_Prox_Tipo_Sistema_Atendimento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Sistema_Atendimento.Location = New System.Drawing.Point(307, 181)
        Me.Btn_Reg_Prox_Tipo_Sistema_Atendimento.Name = "Btn_Reg_Prox_Tipo_Sistema_Atendimento"
        Me.Btn_Reg_Prox_Tipo_Sistema_Atendimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Sistema_Atendimento.TabIndex = 65
        Me.Btn_Reg_Prox_Tipo_Sistema_Atendimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Sistema_Atendimento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Sistema_Atendimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Situacao_Un_Consumidor
        '
        Me.Btn_Reg_Prox_Situacao_Un_Consumidor.Enabled = False
        Me.Btn_Reg_Prox_Situacao_Un_Consumidor.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Situacao_Un_Consumidor.Location = New System.Drawing.Point(307, 210)
        Me.Btn_Reg_Prox_Situacao_Un_Consumidor.Name = "Btn_Reg_Prox_Situacao_Un_Consumidor"
        Me.Btn_Reg_Prox_Situacao_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Situacao_Un_Consumidor.TabIndex = 75
        Me.Btn_Reg_Prox_Situacao_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Situacao_Un_Consumidor, "Próximo Registro")
        Me.Btn_Reg_Prox_Situacao_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Posto_Horario
        '
        Me.Btn_Cadastro_Tipo_Posto_Horario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Posto_Horario.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Posto_Horario.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Tipo_Posto_Horario.Name = "Btn_Cadastro_Tipo_Posto_Horario"
        Me.Btn_Cadastro_Tipo_Posto_Horario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Posto_Horario.TabIndex = 57
        Me.Btn_Cadastro_Tipo_Posto_Horario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Posto_Horario, "Cadastro")
        Me.Btn_Cadastro_Tipo_Posto_Horario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Situacao_Un_Consumidor
        '
        Me.Btn_Reg_Ant_Situacao_Un_Consumidor.Enabled = False
        Me.Btn_Reg_Ant_Situacao_Un_Consumidor.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Situacao_Un_Consumidor.Location = New System.Drawing.Point(284, 210)
        Me.Btn_Reg_Ant_Situacao_Un_Consumidor.Name = "Btn_Reg_Ant_Situacao_Un_Consumidor"
        Me.Btn_Reg_Ant_Situacao_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Situacao_Un_Consumidor.TabIndex = 74
        Me.Btn_Reg_Ant_Situacao_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Situacao_Un_Consumidor, "Registro Anterior")
        Me.Btn_Reg_Ant_Situacao_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Posto_Horario
        '
        Me.Txt_Sg_Tipo_Posto_Horario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Posto_Horario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Posto_Horario.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Tipo_Posto_Horario.MaxLength = 2
        Me.Txt_Sg_Tipo_Posto_Horario.Name = "Txt_Sg_Tipo_Posto_Horario"
        Me.Txt_Sg_Tipo_Posto_Horario.ReadOnly = True
        Me.Txt_Sg_Tipo_Posto_Horario.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Posto_Horario.TabIndex = 58
        Me.Txt_Sg_Tipo_Posto_Horario.TabStop = False
        Me.Txt_Sg_Tipo_Posto_Horario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Reg_Pri_Situacao_Un_Consumidor
        '
        Me.Btn_Reg_Pri_Situacao_Un_Consumidor.Enabled = False
        Me.Btn_Reg_Pri_Situacao_Un_Consumidor.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Situacao_Un_Consumidor.Location = New System.Drawing.Point(261, 210)
        Me.Btn_Reg_Pri_Situacao_Un_Consumidor.Name = "Btn_Reg_Pri_Situacao_Un_Consumidor"
        Me.Btn_Reg_Pri_Situacao_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Situacao_Un_Consumidor.TabIndex = 73
        Me.Btn_Reg_Pri_Situacao_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Situacao_Un_Consumidor, "Primeiro Registro")
        Me.Btn_Reg_Pri_Situacao_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Sistema_Atendimento
        '
        Me.Btn_Reg_Ant_Tipo_Sistema_Atendimento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Sistema_Atendimento.Location = New System.Drawing.Point(284, 181)
        Me.Btn_Reg_Ant_Tipo_Sistema_Atendimento.Name = "Btn_Reg_Ant_Tipo_Sistema_Atendimento"
        Me.Btn_Reg_Ant_Tipo_Sistema_Atendimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Sistema_Atendimento.TabIndex = 64
        Me.Btn_Reg_Ant_Tipo_Sistema_Atendimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Sistema_Atendimento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Sistema_Atendimento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Situacao_Un_Consumidor
        '
        Me.Btn_Localiza_Situacao_Un_Consumidor.Enabled = False
        Me.Btn_Localiza_Situacao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Un_Consumidor.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Un_Consumidor.Location = New System.Drawing.Point(238, 210)
        Me.Btn_Localiza_Situacao_Un_Consumidor.Name = "Btn_Localiza_Situacao_Un_Consumidor"
        Me.Btn_Localiza_Situacao_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Un_Consumidor.TabIndex = 72
        Me.Btn_Localiza_Situacao_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Un_Consumidor, "Localiza")
        Me.Btn_Localiza_Situacao_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Lbl_Tipo_Posto_Horario
        '
        Me.Lbl_Tipo_Posto_Horario.AutoSize = True
        Me.Lbl_Tipo_Posto_Horario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Posto_Horario.Location = New System.Drawing.Point(7, 156)
        Me.Lbl_Tipo_Posto_Horario.Name = "Lbl_Tipo_Posto_Horario"
        Me.Lbl_Tipo_Posto_Horario.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_Tipo_Posto_Horario.TabIndex = 50
        Me.Lbl_Tipo_Posto_Horario.Text = "Posto Horário:"
        Me.Lbl_Tipo_Posto_Horario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Posicao_Un_Consumidor
        '
        Me.Lbl_Posicao_Un_Consumidor.AutoSize = True
        Me.Lbl_Posicao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_Un_Consumidor.Location = New System.Drawing.Point(8, 243)
        Me.Lbl_Posicao_Un_Consumidor.Name = "Lbl_Posicao_Un_Consumidor"
        Me.Lbl_Posicao_Un_Consumidor.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_Un_Consumidor.TabIndex = 80
        Me.Lbl_Posicao_Un_Consumidor.Text = "Posição:"
        Me.Lbl_Posicao_Un_Consumidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Posto_Horario
        '
        Me.Txt_Ds_Tipo_Posto_Horario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Posto_Horario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Posto_Horario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Posto_Horario.Location = New System.Drawing.Point(429, 152)
        Me.Txt_Ds_Tipo_Posto_Horario.MaxLength = 255
        Me.Txt_Ds_Tipo_Posto_Horario.Name = "Txt_Ds_Tipo_Posto_Horario"
        Me.Txt_Ds_Tipo_Posto_Horario.ReadOnly = True
        Me.Txt_Ds_Tipo_Posto_Horario.Size = New System.Drawing.Size(509, 23)
        Me.Txt_Ds_Tipo_Posto_Horario.TabIndex = 59
        Me.Txt_Ds_Tipo_Posto_Horario.TabStop = False
        '
        'Btn_Cadastro_Posicao_Un_Consumidor
        '
        Me.Btn_Cadastro_Posicao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Posicao_Un_Consumidor.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Posicao_Un_Consumidor.Location = New System.Drawing.Point(353, 239)
        Me.Btn_Cadastro_Posicao_Un_Consumidor.Name = "Btn_Cadastro_Posicao_Un_Consumidor"
        Me.Btn_Cadastro_Posicao_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Posicao_Un_Consumidor.TabIndex = 87
        Me.Btn_Cadastro_Posicao_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Posicao_Un_Consumidor, "Cadastro")
        Me.Btn_Cadastro_Posicao_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Sistema_Atendimento
        '
        Me.Btn_Cadastro_Tipo_Sistema_Atendimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Sistema_Atendimento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Sistema_Atendimento.Location = New System.Drawing.Point(353, 181)
        Me.Btn_Cadastro_Tipo_Sistema_Atendimento.Name = "Btn_Cadastro_Tipo_Sistema_Atendimento"
        Me.Btn_Cadastro_Tipo_Sistema_Atendimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Sistema_Atendimento.TabIndex = 67
        Me.Btn_Cadastro_Tipo_Sistema_Atendimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Sistema_Atendimento, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Sistema_Atendimento.UseVisualStyleBackColor = True
        '
        'Txt_Id_Posicao_Un_Consumidor
        '
        Me.Txt_Id_Posicao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Posicao_Un_Consumidor.Location = New System.Drawing.Point(104, 239)
        Me.Txt_Id_Posicao_Un_Consumidor.MaxLength = 20
        Me.Txt_Id_Posicao_Un_Consumidor.Name = "Txt_Id_Posicao_Un_Consumidor"
        Me.Txt_Id_Posicao_Un_Consumidor.ReadOnly = True
        Me.Txt_Id_Posicao_Un_Consumidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Posicao_Un_Consumidor.TabIndex = 81
        Me.Txt_Id_Posicao_Un_Consumidor.TabStop = False
        Me.Txt_Id_Posicao_Un_Consumidor.Text = "0"
        Me.Txt_Id_Posicao_Un_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Localiza_Tipo_Posto_Horario
        '
        Me.Btn_Localiza_Tipo_Posto_Horario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Posto_Horario.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Posto_Horario.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Tipo_Posto_Horario.Name = "Btn_Localiza_Tipo_Posto_Horario"
        Me.Btn_Localiza_Tipo_Posto_Horario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Posto_Horario.TabIndex = 52
        Me.Btn_Localiza_Tipo_Posto_Horario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Posto_Horario, "Localiza")
        Me.Btn_Localiza_Tipo_Posto_Horario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Posicao_Un_Consumidor
        '
        Me.Btn_Reg_Ult_Posicao_Un_Consumidor.Enabled = False
        Me.Btn_Reg_Ult_Posicao_Un_Consumidor.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Posicao_Un_Consumidor.Location = New System.Drawing.Point(330, 239)
        Me.Btn_Reg_Ult_Posicao_Un_Consumidor.Name = "Btn_Reg_Ult_Posicao_Un_Consumidor"
        Me.Btn_Reg_Ult_Posicao_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Posicao_Un_Consumidor.TabIndex = 86
        Me.Btn_Reg_Ult_Posicao_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Posicao_Un_Consumidor, "Último Registro")
        Me.Btn_Reg_Ult_Posicao_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Posto_Horario
        '
        Me.Txt_Id_Tipo_Posto_Horario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Posto_Horario.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Tipo_Posto_Horario.MaxLength = 20
        Me.Txt_Id_Tipo_Posto_Horario.Name = "Txt_Id_Tipo_Posto_Horario"
        Me.Txt_Id_Tipo_Posto_Horario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Posto_Horario.TabIndex = 51
        Me.Txt_Id_Tipo_Posto_Horario.Text = "0"
        Me.Txt_Id_Tipo_Posto_Horario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Posicao_Un_Consumidor
        '
        Me.Txt_Sg_Posicao_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Posicao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Posicao_Un_Consumidor.Location = New System.Drawing.Point(380, 239)
        Me.Txt_Sg_Posicao_Un_Consumidor.MaxLength = 2
        Me.Txt_Sg_Posicao_Un_Consumidor.Name = "Txt_Sg_Posicao_Un_Consumidor"
        Me.Txt_Sg_Posicao_Un_Consumidor.ReadOnly = True
        Me.Txt_Sg_Posicao_Un_Consumidor.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Posicao_Un_Consumidor.TabIndex = 88
        Me.Txt_Sg_Posicao_Un_Consumidor.TabStop = False
        Me.Txt_Sg_Posicao_Un_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Tipo_Sistema_Atendimento
        '
        Me.Txt_Sg_Tipo_Sistema_Atendimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Sistema_Atendimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Sistema_Atendimento.Location = New System.Drawing.Point(380, 181)
        Me.Txt_Sg_Tipo_Sistema_Atendimento.MaxLength = 15
        Me.Txt_Sg_Tipo_Sistema_Atendimento.Name = "Txt_Sg_Tipo_Sistema_Atendimento"
        Me.Txt_Sg_Tipo_Sistema_Atendimento.ReadOnly = True
        Me.Txt_Sg_Tipo_Sistema_Atendimento.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Sistema_Atendimento.TabIndex = 68
        Me.Txt_Sg_Tipo_Sistema_Atendimento.TabStop = False
        Me.Txt_Sg_Tipo_Sistema_Atendimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Reg_Prox_Posicao_Un_Consumidor
        '
        Me.Btn_Reg_Prox_Posicao_Un_Consumidor.Enabled = False
        Me.Btn_Reg_Prox_Posicao_Un_Consumidor.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Posicao_Un_Consumidor.Location = New System.Drawing.Point(307, 239)
        Me.Btn_Reg_Prox_Posicao_Un_Consumidor.Name = "Btn_Reg_Prox_Posicao_Un_Consumidor"
        Me.Btn_Reg_Prox_Posicao_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Posicao_Un_Consumidor.TabIndex = 85
        Me.Btn_Reg_Prox_Posicao_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Posicao_Un_Consumidor, "Próximo Registro")
        Me.Btn_Reg_Prox_Posicao_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Lbl_Tipo_Grupo_Tarifario
        '
        Me.Lbl_Tipo_Grupo_Tarifario.AutoSize = True
        Me.Lbl_Tipo_Grupo_Tarifario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Grupo_Tarifario.Location = New System.Drawing.Point(7, 127)
        Me.Lbl_Tipo_Grupo_Tarifario.Name = "Lbl_Tipo_Grupo_Tarifario"
        Me.Lbl_Tipo_Grupo_Tarifario.Size = New System.Drawing.Size(88, 15)
        Me.Lbl_Tipo_Grupo_Tarifario.TabIndex = 40
        Me.Lbl_Tipo_Grupo_Tarifario.Text = "Grupo Tarifário:"
        Me.Lbl_Tipo_Grupo_Tarifario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Posicao_Un_Consumidor
        '
        Me.Txt_Ds_Posicao_Un_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Posicao_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Posicao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Posicao_Un_Consumidor.Location = New System.Drawing.Point(429, 239)
        Me.Txt_Ds_Posicao_Un_Consumidor.MaxLength = 255
        Me.Txt_Ds_Posicao_Un_Consumidor.Name = "Txt_Ds_Posicao_Un_Consumidor"
        Me.Txt_Ds_Posicao_Un_Consumidor.ReadOnly = True
        Me.Txt_Ds_Posicao_Un_Consumidor.Size = New System.Drawing.Size(509, 23)
        Me.Txt_Ds_Posicao_Un_Consumidor.TabIndex = 89
        Me.Txt_Ds_Posicao_Un_Consumidor.TabStop = False
        '
        'Txt_Id_Tipo_Sistema_Atendimento
        '
        Me.Txt_Id_Tipo_Sistema_Atendimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Sistema_Atendimento.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Id_Tipo_Sistema_Atendimento.MaxLength = 20
        Me.Txt_Id_Tipo_Sistema_Atendimento.Name = "Txt_Id_Tipo_Sistema_Atendimento"
        Me.Txt_Id_Tipo_Sistema_Atendimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Sistema_Atendimento.TabIndex = 61
        Me.Txt_Id_Tipo_Sistema_Atendimento.Text = "0"
        Me.Txt_Id_Tipo_Sistema_Atendimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Ant_Posicao_Un_Consumidor
        '
        Me.Btn_Reg_Ant_Posicao_Un_Consumidor.Enabled = False
        Me.Btn_Reg_Ant_Posicao_Un_Consumidor.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Posicao_Un_Consumidor.Location = New System.Drawing.Point(284, 239)
        Me.Btn_Reg_Ant_Posicao_Un_Consumidor.Name = "Btn_Reg_Ant_Posicao_Un_Consumidor"
        Me.Btn_Reg_Ant_Posicao_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Posicao_Un_Consumidor.TabIndex = 84
        Me.Btn_Reg_Ant_Posicao_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Posicao_Un_Consumidor, "Registro Anterior")
        Me.Btn_Reg_Ant_Posicao_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Lbl_Tipo_Sistema_Atendimento
        '
        Me.Lbl_Tipo_Sistema_Atendimento.AutoSize = True
        Me.Lbl_Tipo_Sistema_Atendimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Sistema_Atendimento.Location = New System.Drawing.Point(7, 184)
        Me.Lbl_Tipo_Sistema_Atendimento.Name = "Lbl_Tipo_Sistema_Atendimento"
        Me.Lbl_Tipo_Sistema_Atendimento.Size = New System.Drawing.Size(92, 15)
        Me.Lbl_Tipo_Sistema_Atendimento.TabIndex = 60
        Me.Lbl_Tipo_Sistema_Atendimento.Text = "Tipo Sist.Atend.:"
        Me.Lbl_Tipo_Sistema_Atendimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Situacao_Un_Consumidor
        '
        Me.Lbl_Situacao_Un_Consumidor.AutoSize = True
        Me.Lbl_Situacao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Un_Consumidor.Location = New System.Drawing.Point(8, 214)
        Me.Lbl_Situacao_Un_Consumidor.Name = "Lbl_Situacao_Un_Consumidor"
        Me.Lbl_Situacao_Un_Consumidor.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Un_Consumidor.TabIndex = 70
        Me.Lbl_Situacao_Un_Consumidor.Text = "Situação:"
        Me.Lbl_Situacao_Un_Consumidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Grupo_Tarifario
        '
        Me.Txt_Id_Tipo_Grupo_Tarifario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Grupo_Tarifario.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Tipo_Grupo_Tarifario.MaxLength = 20
        Me.Txt_Id_Tipo_Grupo_Tarifario.Name = "Txt_Id_Tipo_Grupo_Tarifario"
        Me.Txt_Id_Tipo_Grupo_Tarifario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Grupo_Tarifario.TabIndex = 41
        Me.Txt_Id_Tipo_Grupo_Tarifario.Text = "0"
        Me.Txt_Id_Tipo_Grupo_Tarifario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Pri_Posicao_Un_Consumidor
        '
        Me.Btn_Reg_Pri_Posicao_Un_Consumidor.Enabled = False
        Me.Btn_Reg_Pri_Posicao_Un_Consumidor.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Posicao_Un_Consumidor.Location = New System.Drawing.Point(261, 239)
        Me.Btn_Reg_Pri_Posicao_Un_Consumidor.Name = "Btn_Reg_Pri_Posicao_Un_Consumidor"
        Me.Btn_Reg_Pri_Posicao_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Posicao_Un_Consumidor.TabIndex = 83
        Me.Btn_Reg_Pri_Posicao_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Posicao_Un_Consumidor, "Primeiro Registro")
        Me.Btn_Reg_Pri_Posicao_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Sistema_Atendimento
        '
        Me.Btn_Localiza_Tipo_Sistema_Atendimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Sistema_Atendimento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Sistema_Atendimento.Location = New System.Drawing.Point(238, 181)
        Me.Btn_Localiza_Tipo_Sistema_Atendimento.Name = "Btn_Localiza_Tipo_Sistema_Atendimento"
        Me.Btn_Localiza_Tipo_Sistema_Atendimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Sistema_Atendimento.TabIndex = 62
        Me.Btn_Localiza_Tipo_Sistema_Atendimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Sistema_Atendimento, "Localiza")
        Me.Btn_Localiza_Tipo_Sistema_Atendimento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Posicao_Un_Consumidor
        '
        Me.Btn_Localiza_Posicao_Un_Consumidor.Enabled = False
        Me.Btn_Localiza_Posicao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Posicao_Un_Consumidor.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Posicao_Un_Consumidor.Location = New System.Drawing.Point(238, 239)
        Me.Btn_Localiza_Posicao_Un_Consumidor.Name = "Btn_Localiza_Posicao_Un_Consumidor"
        Me.Btn_Localiza_Posicao_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Posicao_Un_Consumidor.TabIndex = 82
        Me.Btn_Localiza_Posicao_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Posicao_Un_Consumidor, "Localiza")
        Me.Btn_Localiza_Posicao_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Grupo_Tarifario
        '
        Me.Txt_Sg_Tipo_Grupo_Tarifario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Grupo_Tarifario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Grupo_Tarifario.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Tipo_Grupo_Tarifario.MaxLength = 4
        Me.Txt_Sg_Tipo_Grupo_Tarifario.Name = "Txt_Sg_Tipo_Grupo_Tarifario"
        Me.Txt_Sg_Tipo_Grupo_Tarifario.ReadOnly = True
        Me.Txt_Sg_Tipo_Grupo_Tarifario.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Grupo_Tarifario.TabIndex = 48
        Me.Txt_Sg_Tipo_Grupo_Tarifario.TabStop = False
        Me.Txt_Sg_Tipo_Grupo_Tarifario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Situacao_Un_Consumidor
        '
        Me.Txt_Sg_Situacao_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Un_Consumidor.Location = New System.Drawing.Point(380, 210)
        Me.Txt_Sg_Situacao_Un_Consumidor.MaxLength = 2
        Me.Txt_Sg_Situacao_Un_Consumidor.Name = "Txt_Sg_Situacao_Un_Consumidor"
        Me.Txt_Sg_Situacao_Un_Consumidor.ReadOnly = True
        Me.Txt_Sg_Situacao_Un_Consumidor.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Situacao_Un_Consumidor.TabIndex = 78
        Me.Txt_Sg_Situacao_Un_Consumidor.TabStop = False
        Me.Txt_Sg_Situacao_Un_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Tipo_Sistema_Atendimento
        '
        Me.Txt_Ds_Tipo_Sistema_Atendimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Sistema_Atendimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Sistema_Atendimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Sistema_Atendimento.Location = New System.Drawing.Point(487, 181)
        Me.Txt_Ds_Tipo_Sistema_Atendimento.MaxLength = 255
        Me.Txt_Ds_Tipo_Sistema_Atendimento.Name = "Txt_Ds_Tipo_Sistema_Atendimento"
        Me.Txt_Ds_Tipo_Sistema_Atendimento.ReadOnly = True
        Me.Txt_Ds_Tipo_Sistema_Atendimento.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Sistema_Atendimento.TabIndex = 69
        Me.Txt_Ds_Tipo_Sistema_Atendimento.TabStop = False
        '
        'Txt_Ds_Situacao_Un_Consumidor
        '
        Me.Txt_Ds_Situacao_Un_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Un_Consumidor.Location = New System.Drawing.Point(429, 210)
        Me.Txt_Ds_Situacao_Un_Consumidor.MaxLength = 255
        Me.Txt_Ds_Situacao_Un_Consumidor.Name = "Txt_Ds_Situacao_Un_Consumidor"
        Me.Txt_Ds_Situacao_Un_Consumidor.ReadOnly = True
        Me.Txt_Ds_Situacao_Un_Consumidor.Size = New System.Drawing.Size(509, 23)
        Me.Txt_Ds_Situacao_Un_Consumidor.TabIndex = 79
        Me.Txt_Ds_Situacao_Un_Consumidor.TabStop = False
        '
        'Txt_Ds_Tipo_Grupo_Tarifario
        '
        Me.Txt_Ds_Tipo_Grupo_Tarifario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Grupo_Tarifario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Grupo_Tarifario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Grupo_Tarifario.Location = New System.Drawing.Point(429, 123)
        Me.Txt_Ds_Tipo_Grupo_Tarifario.MaxLength = 255
        Me.Txt_Ds_Tipo_Grupo_Tarifario.Name = "Txt_Ds_Tipo_Grupo_Tarifario"
        Me.Txt_Ds_Tipo_Grupo_Tarifario.ReadOnly = True
        Me.Txt_Ds_Tipo_Grupo_Tarifario.Size = New System.Drawing.Size(509, 23)
        Me.Txt_Ds_Tipo_Grupo_Tarifario.TabIndex = 49
        Me.Txt_Ds_Tipo_Grupo_Tarifario.TabStop = False
        '
        'Btn_Localiza_Tipo_Grupo_Tarifario
        '
        Me.Btn_Localiza_Tipo_Grupo_Tarifario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Grupo_Tarifario.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Grupo_Tarifario.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Tipo_Grupo_Tarifario.Name = "Btn_Localiza_Tipo_Grupo_Tarifario"
        Me.Btn_Localiza_Tipo_Grupo_Tarifario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Grupo_Tarifario.TabIndex = 42
        Me.Btn_Localiza_Tipo_Grupo_Tarifario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Grupo_Tarifario, "Localiza")
        Me.Btn_Localiza_Tipo_Grupo_Tarifario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Grupo_Tarifario
        '
        Me.Btn_Reg_Pri_Tipo_Grupo_Tarifario.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Grupo_Tarifario.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Tipo_Grupo_Tarifario.Name = "Btn_Reg_Pri_Tipo_Grupo_Tarifario"
        Me.Btn_Reg_Pri_Tipo_Grupo_Tarifario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Grupo_Tarifario.TabIndex = 43
        Me.Btn_Reg_Pri_Tipo_Grupo_Tarifario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Grupo_Tarifario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Grupo_Tarifario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Grupo_Tarifario
        '
        Me.Btn_Reg_Ant_Tipo_Grupo_Tarifario.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Grupo_Tarifario.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Tipo_Grupo_Tarifario.Name = "Btn_Reg_Ant_Tipo_Grupo_Tarifario"
        Me.Btn_Reg_Ant_Tipo_Grupo_Tarifario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Grupo_Tarifario.TabIndex = 44
        Me.Btn_Reg_Ant_Tipo_Grupo_Tarifario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Grupo_Tarifario, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Grupo_Tarifario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Grupo_Tarifario
        '
        Me.Btn_Reg_Prox_Tipo_Grupo_Tarifario.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Grupo_Tarifario.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Tipo_Grupo_Tarifario.Name = "Btn_Reg_Prox_Tipo_Grupo_Tarifario"
        Me.Btn_Reg_Prox_Tipo_Grupo_Tarifario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Grupo_Tarifario.TabIndex = 45
        Me.Btn_Reg_Prox_Tipo_Grupo_Tarifario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Grupo_Tarifario, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Grupo_Tarifario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Grupo_Tarifario
        '
        Me.Btn_Reg_Ult_Tipo_Grupo_Tarifario.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Grupo_Tarifario.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Tipo_Grupo_Tarifario.Name = "Btn_Reg_Ult_Tipo_Grupo_Tarifario"
        Me.Btn_Reg_Ult_Tipo_Grupo_Tarifario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Grupo_Tarifario.TabIndex = 46
        Me.Btn_Reg_Ult_Tipo_Grupo_Tarifario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Grupo_Tarifario, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Grupo_Tarifario.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Grupo_Tarifario
        '
        Me.Btn_Cadastro_Tipo_Grupo_Tarifario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Grupo_Tarifario.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Grupo_Tarifario.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Tipo_Grupo_Tarifario.Name = "Btn_Cadastro_Tipo_Grupo_Tarifario"
        Me.Btn_Cadastro_Tipo_Grupo_Tarifario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Grupo_Tarifario.TabIndex = 47
        Me.Btn_Cadastro_Tipo_Grupo_Tarifario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Grupo_Tarifario, "Cadastro")
        Me.Btn_Cadastro_Tipo_Grupo_Tarifario.UseVisualStyleBackColor = True
        '
        'Lbl_Tipo_Classe_Sub
        '
        Me.Lbl_Tipo_Classe_Sub.AutoSize = True
        Me.Lbl_Tipo_Classe_Sub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Classe_Sub.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Tipo_Classe_Sub.Name = "Lbl_Tipo_Classe_Sub"
        Me.Lbl_Tipo_Classe_Sub.Size = New System.Drawing.Size(94, 15)
        Me.Lbl_Tipo_Classe_Sub.TabIndex = 30
        Me.Lbl_Tipo_Classe_Sub.Text = "Tipo Sub-Classe:"
        Me.Lbl_Tipo_Classe_Sub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Classe_Sub
        '
        Me.Txt_Id_Tipo_Classe_Sub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Classe_Sub.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Tipo_Classe_Sub.MaxLength = 20
        Me.Txt_Id_Tipo_Classe_Sub.Name = "Txt_Id_Tipo_Classe_Sub"
        Me.Txt_Id_Tipo_Classe_Sub.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Classe_Sub.TabIndex = 31
        Me.Txt_Id_Tipo_Classe_Sub.Text = "0"
        Me.Txt_Id_Tipo_Classe_Sub.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Classe_Sub
        '
        Me.Txt_Sg_Tipo_Classe_Sub.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Classe_Sub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Classe_Sub.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Tipo_Classe_Sub.MaxLength = 4
        Me.Txt_Sg_Tipo_Classe_Sub.Name = "Txt_Sg_Tipo_Classe_Sub"
        Me.Txt_Sg_Tipo_Classe_Sub.ReadOnly = True
        Me.Txt_Sg_Tipo_Classe_Sub.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Classe_Sub.TabIndex = 38
        Me.Txt_Sg_Tipo_Classe_Sub.TabStop = False
        Me.Txt_Sg_Tipo_Classe_Sub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Tipo_Classe_Sub
        '
        Me.Txt_Ds_Tipo_Classe_Sub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Classe_Sub.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Classe_Sub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Classe_Sub.Location = New System.Drawing.Point(429, 94)
        Me.Txt_Ds_Tipo_Classe_Sub.MaxLength = 255
        Me.Txt_Ds_Tipo_Classe_Sub.Name = "Txt_Ds_Tipo_Classe_Sub"
        Me.Txt_Ds_Tipo_Classe_Sub.ReadOnly = True
        Me.Txt_Ds_Tipo_Classe_Sub.Size = New System.Drawing.Size(509, 23)
        Me.Txt_Ds_Tipo_Classe_Sub.TabIndex = 39
        Me.Txt_Ds_Tipo_Classe_Sub.TabStop = False
        '
        'Btn_Localiza_Tipo_Classe_Sub
        '
        Me.Btn_Localiza_Tipo_Classe_Sub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Classe_Sub.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Classe_Sub.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Classe_Sub.Name = "Btn_Localiza_Tipo_Classe_Sub"
        Me.Btn_Localiza_Tipo_Classe_Sub.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Classe_Sub.TabIndex = 32
        Me.Btn_Localiza_Tipo_Classe_Sub.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Classe_Sub, "Localiza")
        Me.Btn_Localiza_Tipo_Classe_Sub.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Classe_Sub
        '
        Me.Btn_Reg_Pri_Tipo_Classe_Sub.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Classe_Sub.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Classe_Sub.Name = "Btn_Reg_Pri_Tipo_Classe_Sub"
        Me.Btn_Reg_Pri_Tipo_Classe_Sub.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Classe_Sub.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Classe_Sub.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Classe_Sub, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Classe_Sub.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Classe_Sub
        '
        Me.Btn_Reg_Ant_Tipo_Classe_Sub.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Classe_Sub.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Classe_Sub.Name = "Btn_Reg_Ant_Tipo_Classe_Sub"
        Me.Btn_Reg_Ant_Tipo_Classe_Sub.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Classe_Sub.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Classe_Sub.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Classe_Sub, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Classe_Sub.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Classe_Sub
        '
        Me.Btn_Reg_Prox_Tipo_Classe_Sub.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Classe_Sub.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Classe_Sub.Name = "Btn_Reg_Prox_Tipo_Classe_Sub"
        Me.Btn_Reg_Prox_Tipo_Classe_Sub.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Classe_Sub.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Classe_Sub.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Classe_Sub, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Classe_Sub.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Classe_Sub
        '
        Me.Btn_Reg_Ult_Tipo_Classe_Sub.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Classe_Sub.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Classe_Sub.Name = "Btn_Reg_Ult_Tipo_Classe_Sub"
        Me.Btn_Reg_Ult_Tipo_Classe_Sub.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Classe_Sub.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Classe_Sub.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Classe_Sub, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Classe_Sub.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Classe_Sub
        '
        Me.Btn_Cadastro_Tipo_Classe_Sub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Classe_Sub.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Classe_Sub.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Classe_Sub.Name = "Btn_Cadastro_Tipo_Classe_Sub"
        Me.Btn_Cadastro_Tipo_Classe_Sub.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Classe_Sub.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Classe_Sub.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Classe_Sub, "Cadastro")
        Me.Btn_Cadastro_Tipo_Classe_Sub.UseVisualStyleBackColor = True
        '
        'Lbl_Tipo_Classe
        '
        Me.Lbl_Tipo_Classe.AutoSize = True
        Me.Lbl_Tipo_Classe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Classe.Location = New System.Drawing.Point(7, 69)
        Me.Lbl_Tipo_Classe.Name = "Lbl_Tipo_Classe"
        Me.Lbl_Tipo_Classe.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Tipo_Classe.TabIndex = 20
        Me.Lbl_Tipo_Classe.Text = "Tipo Classe:"
        Me.Lbl_Tipo_Classe.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Classe
        '
        Me.Txt_Id_Tipo_Classe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Classe.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Tipo_Classe.MaxLength = 20
        Me.Txt_Id_Tipo_Classe.Name = "Txt_Id_Tipo_Classe"
        Me.Txt_Id_Tipo_Classe.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Classe.TabIndex = 21
        Me.Txt_Id_Tipo_Classe.Text = "0"
        Me.Txt_Id_Tipo_Classe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Classe
        '
        Me.Txt_Sg_Tipo_Classe.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Classe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Classe.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Tipo_Classe.MaxLength = 2
        Me.Txt_Sg_Tipo_Classe.Name = "Txt_Sg_Tipo_Classe"
        Me.Txt_Sg_Tipo_Classe.ReadOnly = True
        Me.Txt_Sg_Tipo_Classe.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Classe.TabIndex = 28
        Me.Txt_Sg_Tipo_Classe.TabStop = False
        Me.Txt_Sg_Tipo_Classe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Tipo_Classe
        '
        Me.Txt_Ds_Tipo_Classe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Classe.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Classe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Classe.Location = New System.Drawing.Point(429, 65)
        Me.Txt_Ds_Tipo_Classe.MaxLength = 255
        Me.Txt_Ds_Tipo_Classe.Name = "Txt_Ds_Tipo_Classe"
        Me.Txt_Ds_Tipo_Classe.ReadOnly = True
        Me.Txt_Ds_Tipo_Classe.Size = New System.Drawing.Size(509, 23)
        Me.Txt_Ds_Tipo_Classe.TabIndex = 29
        Me.Txt_Ds_Tipo_Classe.TabStop = False
        '
        'Btn_Localiza_Tipo_Classe
        '
        Me.Btn_Localiza_Tipo_Classe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Classe.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Classe.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Classe.Name = "Btn_Localiza_Tipo_Classe"
        Me.Btn_Localiza_Tipo_Classe.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Classe.TabIndex = 22
        Me.Btn_Localiza_Tipo_Classe.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Classe, "Localiza")
        Me.Btn_Localiza_Tipo_Classe.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Classe
        '
        Me.Btn_Reg_Pri_Tipo_Classe.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Classe.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Classe.Name = "Btn_Reg_Pri_Tipo_Classe"
        Me.Btn_Reg_Pri_Tipo_Classe.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Classe.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Classe.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Classe, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Classe.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Classe
        '
        Me.Btn_Reg_Ant_Tipo_Classe.Image = My.Resources.Resources.seta_anterior
    End Sub
End Class
