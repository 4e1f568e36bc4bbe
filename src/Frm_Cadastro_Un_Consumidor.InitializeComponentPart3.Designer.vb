Partial Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Btn_Reg_Ant_Tipo_Classe
        '
        Me.Btn_Reg_Ant_Tipo_Classe.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Classe.Name = "Btn_Reg_Ant_Tipo_Classe"
        Me.Btn_Reg_Ant_Tipo_Classe.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Classe.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Classe.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Classe, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Classe.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Classe
        '
        Me.Btn_Reg_Prox_Tipo_Classe.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Classe.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Classe.Name = "Btn_Reg_Prox_Tipo_Classe"
        Me.Btn_Reg_Prox_Tipo_Classe.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Classe.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Classe.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Classe, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Classe.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Classe
        '
        Me.Btn_Reg_Ult_Tipo_Classe.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Classe.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Classe.Name = "Btn_Reg_Ult_Tipo_Classe"
        Me.Btn_Reg_Ult_Tipo_Classe.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Classe.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Classe.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Classe, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Classe.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Classe
        '
        Me.Btn_Cadastro_Tipo_Classe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Classe.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Classe.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Classe.Name = "Btn_Cadastro_Tipo_Classe"
        Me.Btn_Cadastro_Tipo_Classe.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Classe.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Classe.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Classe, "Cadastro")
        Me.Btn_Cadastro_Tipo_Classe.UseVisualStyleBackColor = True
        '
        'Lbl_Tipo_Unidade_Consumidor
        '
        Me.Lbl_Tipo_Unidade_Consumidor.AutoSize = True
        Me.Lbl_Tipo_Unidade_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Unidade_Consumidor.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Tipo_Unidade_Consumidor.Name = "Lbl_Tipo_Unidade_Consumidor"
        Me.Lbl_Tipo_Unidade_Consumidor.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Unidade_Consumidor.TabIndex = 10
        Me.Lbl_Tipo_Unidade_Consumidor.Text = "Tipo:"
        Me.Lbl_Tipo_Unidade_Consumidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Unidade_Consumidor
        '
        Me.Txt_Id_Tipo_Unidade_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Unidade_Consumidor.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Tipo_Unidade_Consumidor.MaxLength = 20
        Me.Txt_Id_Tipo_Unidade_Consumidor.Name = "Txt_Id_Tipo_Unidade_Consumidor"
        Me.Txt_Id_Tipo_Unidade_Consumidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Unidade_Consumidor.TabIndex = 11
        Me.Txt_Id_Tipo_Unidade_Consumidor.Text = "0"
        Me.Txt_Id_Tipo_Unidade_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Unidade_Consumidor
        '
        Me.Txt_Sg_Tipo_Unidade_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Unidade_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Unidade_Consumidor.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Tipo_Unidade_Consumidor.MaxLength = 2
        Me.Txt_Sg_Tipo_Unidade_Consumidor.Name = "Txt_Sg_Tipo_Unidade_Consumidor"
        Me.Txt_Sg_Tipo_Unidade_Consumidor.ReadOnly = True
        Me.Txt_Sg_Tipo_Unidade_Consumidor.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Unidade_Consumidor.TabIndex = 18
        Me.Txt_Sg_Tipo_Unidade_Consumidor.TabStop = False
        Me.Txt_Sg_Tipo_Unidade_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Tipo_Unidade_Consumidor
        '
        Me.Txt_Ds_Tipo_Unidade_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Unidade_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Unidade_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Unidade_Consumidor.Location = New System.Drawing.Point(429, 36)
        Me.Txt_Ds_Tipo_Unidade_Consumidor.MaxLength = 255
        Me.Txt_Ds_Tipo_Unidade_Consumidor.Name = "Txt_Ds_Tipo_Unidade_Consumidor"
        Me.Txt_Ds_Tipo_Unidade_Consumidor.ReadOnly = True
        Me.Txt_Ds_Tipo_Unidade_Consumidor.Size = New System.Drawing.Size(509, 23)
        Me.Txt_Ds_Tipo_Unidade_Consumidor.TabIndex = 19
        Me.Txt_Ds_Tipo_Unidade_Consumidor.TabStop = False
        '
        'Btn_Localiza_Tipo_Unidade_Consumidor
        '
        Me.Btn_Localiza_Tipo_Unidade_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Unidade_Consumidor.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Unidade_Consumidor.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Unidade_Consumidor.Name = "Btn_Localiza_Tipo_Unidade_Consumidor"
        Me.Btn_Localiza_Tipo_Unidade_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Unidade_Consumidor.TabIndex = 12
        Me.Btn_Localiza_Tipo_Unidade_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Unidade_Consumidor, "Localiza")
        Me.Btn_Localiza_Tipo_Unidade_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Unidade_Consumidor
        '
        Me.Btn_Reg_Pri_Tipo_Unidade_Consumidor.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Unidade_Consumidor.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Unidade_Consumidor.Name = "Btn_Reg_Pri_Tipo_Unidade_Consumidor"
        Me.Btn_Reg_Pri_Tipo_Unidade_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Unidade_Consumidor.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Unidade_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Unidade_Consumidor, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Unidade_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Unidade_Consumidor
        '
        Me.Btn_Reg_Ant_Tipo_Unidade_Consumidor.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Unidade_Consumidor.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Unidade_Consumidor.Name = "Btn_Reg_Ant_Tipo_Unidade_Consumidor"
        Me.Btn_Reg_Ant_Tipo_Unidade_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Unidade_Consumidor.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Unidade_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Unidade_Consumidor, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Unidade_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Unidade_Consumidor
        '
        Me.Btn_Reg_Prox_Tipo_Unidade_Consumidor.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Unidade_Consumidor.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Unidade_Consumidor.Name = "Btn_Reg_Prox_Tipo_Unidade_Consumidor"
        Me.Btn_Reg_Prox_Tipo_Unidade_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Unidade_Consumidor.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Unidade_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Unidade_Consumidor, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Unidade_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Unidade_Consumidor
        '
        Me.Btn_Reg_Ult_Tipo_Unidade_Consumidor.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Unidade_Consumidor.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Unidade_Consumidor.Name = "Btn_Reg_Ult_Tipo_Unidade_Consumidor"
        Me.Btn_Reg_Ult_Tipo_Unidade_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Unidade_Consumidor.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Unidade_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Unidade_Consumidor, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Unidade_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Unidade_Consumidor
        '
        Me.Btn_Cadastro_Tipo_Unidade_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Unidade_Consumidor.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Unidade_Consumidor.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Unidade_Consumidor.Name = "Btn_Cadastro_Tipo_Unidade_Consumidor"
        Me.Btn_Cadastro_Tipo_Unidade_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Unidade_Consumidor.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Unidade_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Unidade_Consumidor, "Cadastro")
        Me.Btn_Cadastro_Tipo_Unidade_Consumidor.UseVisualStyleBackColor = True
        '
        'Lbl_Tipo_Grupo_Tensao
        '
        Me.Lbl_Tipo_Grupo_Tensao.AutoSize = True
        Me.Lbl_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Tipo_Grupo_Tensao.Name = "Lbl_Tipo_Grupo_Tensao"
        Me.Lbl_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Tipo_Grupo_Tensao.TabIndex = 0
        Me.Lbl_Tipo_Grupo_Tensao.Text = "Grupo:"
        Me.Lbl_Tipo_Grupo_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Grupo_Tensao
        '
        Me.Txt_Id_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Grupo_Tensao.MaxLength = 20
        Me.Txt_Id_Tipo_Grupo_Tensao.Name = "Txt_Id_Tipo_Grupo_Tensao"
        Me.Txt_Id_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Grupo_Tensao.TabIndex = 1
        Me.Txt_Id_Tipo_Grupo_Tensao.Text = "0"
        Me.Txt_Id_Tipo_Grupo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Grupo_Tensao
        '
        Me.Txt_Sg_Tipo_Grupo_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Tipo_Grupo_Tensao.MaxLength = 2
        Me.Txt_Sg_Tipo_Grupo_Tensao.Name = "Txt_Sg_Tipo_Grupo_Tensao"
        Me.Txt_Sg_Tipo_Grupo_Tensao.ReadOnly = True
        Me.Txt_Sg_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Grupo_Tensao.TabIndex = 8
        Me.Txt_Sg_Tipo_Grupo_Tensao.TabStop = False
        Me.Txt_Sg_Tipo_Grupo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Tipo_Grupo_Tensao
        '
        Me.Txt_Ds_Tipo_Grupo_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Grupo_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(429, 7)
        Me.Txt_Ds_Tipo_Grupo_Tensao.MaxLength = 255
        Me.Txt_Ds_Tipo_Grupo_Tensao.Name = "Txt_Ds_Tipo_Grupo_Tensao"
        Me.Txt_Ds_Tipo_Grupo_Tensao.ReadOnly = True
        Me.Txt_Ds_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(509, 23)
        Me.Txt_Ds_Tipo_Grupo_Tensao.TabIndex = 9
        Me.Txt_Ds_Tipo_Grupo_Tensao.TabStop = False
        '
        'Btn_Localiza_Tipo_Grupo_Tensao
        '
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Name = "Btn_Localiza_Tipo_Grupo_Tensao"
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Grupo_Tensao.TabIndex = 2
        Me.Btn_Localiza_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Grupo_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Grupo_Tensao
        '
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Name = "Btn_Reg_Pri_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Grupo_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Grupo_Tensao
        '
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Name = "Btn_Reg_Ant_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Grupo_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Grupo_Tensao
        '
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Name = "Btn_Reg_Prox_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Grupo_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Grupo_Tensao
        '
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Name = "Btn_Reg_Ult_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Grupo_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Grupo_Tensao
        '
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Name = "Btn_Cadastro_Tipo_Grupo_Tensao"
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Grupo_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Tcl_Dados_Tpg_Localizacao
        '
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Chk_Vip_Comercial)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Chk_Vip_Tecnico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Tipo_Vip)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Tipo_Vip)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Tipo_Vip)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_In_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Tipo_Vip)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Vl_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_In_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Tipo_Vip)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Tipo_Vip)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Tipo_Vip)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Tipo_Vip)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Tipo_Vip)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Tipo_Vip)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Me.Tcl_Dados_Tpg_Localizacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(946, 269)
        Me.Tcl_Dados_Tpg_Localizacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Localizacao.Text = "Localização"
        '
        'Chk_Vip_Comercial
        '
        Me.Chk_Vip_Comercial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Vip_Comercial.AutoSize = True
        Me.Chk_Vip_Comercial.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Vip_Comercial.Location = New System.Drawing.Point(835, 183)
        Me.Chk_Vip_Comercial.Name = "Chk_Vip_Comercial"
        Me.Chk_Vip_Comercial.Size = New System.Drawing.Size(103, 19)
        Me.Chk_Vip_Comercial.TabIndex = 71
        Me.Chk_Vip_Comercial.Text = "Vip Comercial:"
        Me.Chk_Vip_Comercial.UseVisualStyleBackColor = True
        '
        'Lbl_Tipo_Fase_Conexao
        '
        Me.Lbl_Tipo_Fase_Conexao.AutoSize = True
        Me.Lbl_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fase_Conexao.Location = New System.Drawing.Point(8, 214)
        Me.Lbl_Tipo_Fase_Conexao.Name = "Lbl_Tipo_Fase_Conexao"
        Me.Lbl_Tipo_Fase_Conexao.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_Tipo_Fase_Conexao.TabIndex = 72
        Me.Lbl_Tipo_Fase_Conexao.Text = "Fase Conexão:"
        Me.Lbl_Tipo_Fase_Conexao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Chk_Vip_Tecnico
        '
        Me.Chk_Vip_Tecnico.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Vip_Tecnico.AutoSize = True
        Me.Chk_Vip_Tecnico.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Vip_Tecnico.Location = New System.Drawing.Point(740, 183)
        Me.Chk_Vip_Tecnico.Name = "Chk_Vip_Tecnico"
        Me.Chk_Vip_Tecnico.Size = New System.Drawing.Size(89, 19)
        Me.Chk_Vip_Tecnico.TabIndex = 70
        Me.Chk_Vip_Tecnico.Text = "Vip Técnico:"
        Me.Chk_Vip_Tecnico.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Vip
        '
        Me.Txt_Sg_Tipo_Vip.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Vip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Vip.Location = New System.Drawing.Point(380, 181)
        Me.Txt_Sg_Tipo_Vip.MaxLength = 2
        Me.Txt_Sg_Tipo_Vip.Name = "Txt_Sg_Tipo_Vip"
        Me.Txt_Sg_Tipo_Vip.ReadOnly = True
        Me.Txt_Sg_Tipo_Vip.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Vip.TabIndex = 68
        Me.Txt_Sg_Tipo_Vip.TabStop = False
        Me.Txt_Sg_Tipo_Vip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Un_Seccionador
        '
        Me.Txt_Id_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Seccionador.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Un_Seccionador.MaxLength = 20
        Me.Txt_Id_Un_Seccionador.Name = "Txt_Id_Un_Seccionador"
        Me.Txt_Id_Un_Seccionador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Seccionador.TabIndex = 51
        Me.Txt_Id_Un_Seccionador.Text = "0"
        Me.Txt_Id_Un_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Tipo_Fase_Conexao
        '
        Me.Txt_Id_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fase_Conexao.Location = New System.Drawing.Point(104, 210)
        Me.Txt_Id_Tipo_Fase_Conexao.MaxLength = 20
        Me.Txt_Id_Tipo_Fase_Conexao.Name = "Txt_Id_Tipo_Fase_Conexao"
        Me.Txt_Id_Tipo_Fase_Conexao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fase_Conexao.TabIndex = 73
        Me.Txt_Id_Tipo_Fase_Conexao.Text = "0"
        Me.Txt_Id_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Fase_Conexao
        '
        Me.Txt_Sg_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fase_Conexao.Location = New System.Drawing.Point(380, 210)
        Me.Txt_Sg_Tipo_Fase_Conexao.MaxLength = 4
        Me.Txt_Sg_Tipo_Fase_Conexao.Name = "Txt_Sg_Tipo_Fase_Conexao"
        Me.Txt_Sg_Tipo_Fase_Conexao.ReadOnly = True
        Me.Txt_Sg_Tipo_Fase_Conexao.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Fase_Conexao.TabIndex = 80
        Me.Txt_Sg_Tipo_Fase_Conexao.TabStop = False
        Me.Txt_Sg_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Un_Seccionador
        '
        Me.Txt_Ds_Un_Seccionador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Seccionador.Location = New System.Drawing.Point(462, 152)
        Me.Txt_Ds_Un_Seccionador.MaxLength = 255
        Me.Txt_Ds_Un_Seccionador.Name = "Txt_Ds_Un_Seccionador"
        Me.Txt_Ds_Un_Seccionador.ReadOnly = True
        Me.Txt_Ds_Un_Seccionador.Size = New System.Drawing.Size(476, 23)
        Me.Txt_Ds_Un_Seccionador.TabIndex = 59
        Me.Txt_Ds_Un_Seccionador.TabStop = False
        '
        'Lbl_Tipo_Vip
        '
        Me.Lbl_Tipo_Vip.AutoSize = True
        Me.Lbl_Tipo_Vip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Vip.Location = New System.Drawing.Point(7, 185)
        Me.Lbl_Tipo_Vip.Name = "Lbl_Tipo_Vip"
        Me.Lbl_Tipo_Vip.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Tipo_Vip.TabIndex = 60
        Me.Lbl_Tipo_Vip.Text = "Tipo VIP:"
        Me.Lbl_Tipo_Vip.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Fase_Conexao
        '
        Me.Txt_Ds_Tipo_Fase_Conexao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fase_Conexao.Location = New System.Drawing.Point(429, 210)
        Me.Txt_Ds_Tipo_Fase_Conexao.MaxLength = 255
        Me.Txt_Ds_Tipo_Fase_Conexao.Name = "Txt_Ds_Tipo_Fase_Conexao"
        Me.Txt_Ds_Tipo_Fase_Conexao.ReadOnly = True
        Me.Txt_Ds_Tipo_Fase_Conexao.Size = New System.Drawing.Size(509, 23)
        Me.Txt_Ds_Tipo_Fase_Conexao.TabIndex = 81
        Me.Txt_Ds_Tipo_Fase_Conexao.TabStop = False
        '
        'Lbl_Un_Transformador
        '
        Me.Lbl_Un_Transformador.AutoSize = True
        Me.Lbl_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Un_Transformador.Location = New System.Drawing.Point(8, 97)
        Me.Lbl_Un_Transformador.Name = "Lbl_Un_Transformador"
        Me.Lbl_Un_Transformador.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Un_Transformador.TabIndex = 30
        Me.Lbl_Un_Transformador.Text = "Unid.Transf.:"
        Me.Lbl_Un_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Un_Transformador
        '
        Me.Txt_Id_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Transformador.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Un_Transformador.MaxLength = 20
        Me.Txt_Id_Un_Transformador.Name = "Txt_Id_Un_Transformador"
        Me.Txt_Id_Un_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Transformador.TabIndex = 31
        Me.Txt_Id_Un_Transformador.Text = "0"
        Me.Txt_Id_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Tensao
        '
        Me.Lbl_Tipo_Tensao.AutoSize = True
        Me.Lbl_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Tensao.Location = New System.Drawing.Point(7, 243)
        Me.Lbl_Tipo_Tensao.Name = "Lbl_Tipo_Tensao"
        Me.Lbl_Tipo_Tensao.Size = New System.Drawing.Size(88, 15)
        Me.Lbl_Tipo_Tensao.TabIndex = 82
        Me.Lbl_Tipo_Tensao.Text = "Tipo de Tensão:"
        Me.Lbl_Tipo_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Vip
        '
        Me.Txt_Ds_Tipo_Vip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Vip.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Vip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Vip.Location = New System.Drawing.Point(429, 181)
        Me.Txt_Ds_Tipo_Vip.MaxLength = 255
        Me.Txt_Ds_Tipo_Vip.Name = "Txt_Ds_Tipo_Vip"
        Me.Txt_Ds_Tipo_Vip.ReadOnly = True
        Me.Txt_Ds_Tipo_Vip.Size = New System.Drawing.Size(305, 23)
        Me.Txt_Ds_Tipo_Vip.TabIndex = 69
        Me.Txt_Ds_Tipo_Vip.TabStop = False
        '
        'Lbl_Un_Seccionador
        '
        Me.Lbl_Un_Seccionador.AutoSize = True
        Me.Lbl_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Un_Seccionador.Location = New System.Drawing.Point(7, 156)
        Me.Lbl_Un_Seccionador.Name = "Lbl_Un_Seccionador"
        Me.Lbl_Un_Seccionador.Size = New System.Drawing.Size(93, 15)
        Me.Lbl_Un_Seccionador.TabIndex = 50
        Me.Lbl_Un_Seccionador.Text = "Un.Seccionador:"
        Me.Lbl_Un_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Tensao
        '
        Me.Txt_Id_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Tensao.Location = New System.Drawing.Point(104, 239)
        Me.Txt_Id_Tipo_Tensao.MaxLength = 20
        Me.Txt_Id_Tipo_Tensao.Name = "Txt_Id_Tipo_Tensao"
        Me.Txt_Id_Tipo_Tensao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Tensao.TabIndex = 83
        Me.Txt_Id_Tipo_Tensao.Text = "0"
        Me.Txt_Id_Tipo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_In_Un_Transformador
        '
        Me.Txt_In_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_In_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Transformador.Location = New System.Drawing.Point(380, 94)
        Me.Txt_In_Un_Transformador.MaxLength = 10
        Me.Txt_In_Un_Transformador.Name = "Txt_In_Un_Transformador"
        Me.Txt_In_Un_Transformador.ReadOnly = True
        Me.Txt_In_Un_Transformador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_In_Un_Transformador.TabIndex = 38
        Me.Txt_In_Un_Transformador.TabStop = False
        Me.Txt_In_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Tipo_Vip
        '
        Me.Txt_Id_Tipo_Vip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Vip.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Id_Tipo_Vip.MaxLength = 20
        Me.Txt_Id_Tipo_Vip.Name = "Txt_Id_Tipo_Vip"
        Me.Txt_Id_Tipo_Vip.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Vip.TabIndex = 61
        Me.Txt_Id_Tipo_Vip.Text = "0"
        Me.Txt_Id_Tipo_Vip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Tipo_Tensao
        '
        Me.Txt_Vl_Tipo_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Tensao.Location = New System.Drawing.Point(380, 239)
        Me.Txt_Vl_Tipo_Tensao.MaxLength = 18
        Me.Txt_Vl_Tipo_Tensao.Name = "Txt_Vl_Tipo_Tensao"
        Me.Txt_Vl_Tipo_Tensao.ReadOnly = True
        Me.Txt_Vl_Tipo_Tensao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Tensao.TabIndex = 90
        Me.Txt_Vl_Tipo_Tensao.TabStop = False
        Me.Txt_Vl_Tipo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Un_Transformador
        '
        Me.Txt_Ds_Un_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Transformador.Location = New System.Drawing.Point(487, 94)
        Me.Txt_Ds_Un_Transformador.MaxLength = 255
        Me.Txt_Ds_Un_Transformador.Name = "Txt_Ds_Un_Transformador"
        Me.Txt_Ds_Un_Transformador.ReadOnly = True
        Me.Txt_Ds_Un_Transformador.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Un_Transformador.TabIndex = 39
        Me.Txt_Ds_Un_Transformador.TabStop = False
        '
        'Btn_Cadastro_Tipo_Tensao
        '
        Me.Btn_Cadastro_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Tensao.Location = New System.Drawing.Point(353, 239)
        Me.Btn_Cadastro_Tipo_Tensao.Name = "Btn_Cadastro_Tipo_Tensao"
        Me.Btn_Cadastro_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Tensao.TabIndex = 89
        Me.Btn_Cadastro_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Txt_In_Un_Seccionador
        '
        Me.Txt_In_Un_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_In_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Seccionador.Location = New System.Drawing.Point(380, 152)
        Me.Txt_In_Un_Seccionador.MaxLength = 10
        Me.Txt_In_Un_Seccionador.Name = "Txt_In_Un_Seccionador"
        Me.Txt_In_Un_Seccionador.ReadOnly = True
        Me.Txt_In_Un_Seccionador.Size = New System.Drawing.Size(76, 23)
        Me.Txt_In_Un_Seccionador.TabIndex = 58
        Me.Txt_In_Un_Seccionador.TabStop = False
        Me.Txt_In_Un_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Tipo_Tensao
        '
        Me.Txt_Ds_Tipo_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Tensao.Location = New System.Drawing.Point(487, 239)
        Me.Txt_Ds_Tipo_Tensao.MaxLength = 255
        Me.Txt_Ds_Tipo_Tensao.Name = "Txt_Ds_Tipo_Tensao"
        Me.Txt_Ds_Tipo_Tensao.ReadOnly = True
        Me.Txt_Ds_Tipo_Tensao.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Tensao.TabIndex = 91
        Me.Txt_Ds_Tipo_Tensao.TabStop = False
        '
        'Btn_Localiza_Tipo_Vip
        '
        Me.Btn_Localiza_Tipo_Vip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Vip.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Vip.Location = New System.Drawing.Point(238, 181)
        Me.Btn_Localiza_Tipo_Vip.Name = "Btn_Localiza_Tipo_Vip"
        Me.Btn_Localiza_Tipo_Vip.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Vip.TabIndex = 62
        Me.Btn_Localiza_Tipo_Vip.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Vip, "Localiza")
        Me.Btn_Localiza_Tipo_Vip.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Tensao
        '
        Me.Btn_Reg_Ult_Tipo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Tensao.Location = New System.Drawing.Point(330, 239)
        Me.Btn_Reg_Ult_Tipo_Tensao.Name = "Btn_Reg_Ult_Tipo_Tensao"
        Me.Btn_Reg_Ult_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Tensao.TabIndex = 88
        Me.Btn_Reg_Ult_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 40
        Me.Lbl_Regiao.Text = "Região:"
        Me.Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Localiza_Tipo_Fase_Conexao
        '
        Me.Btn_Localiza_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fase_Conexao.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fase_Conexao.Location = New System.Drawing.Point(238, 210)
        Me.Btn_Localiza_Tipo_Fase_Conexao.Name = "Btn_Localiza_Tipo_Fase_Conexao"
        Me.Btn_Localiza_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabIndex = 74
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fase_Conexao, "Localiza")
        Me.Btn_Localiza_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Vip
        '
        Me.Btn_Cadastro_Tipo_Vip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Vip.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Vip.Location = New System.Drawing.Point(353, 181)
        Me.Btn_Cadastro_Tipo_Vip.Name = "Btn_Cadastro_Tipo_Vip"
        Me.Btn_Cadastro_Tipo_Vip.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Vip.TabIndex = 67
        Me.Btn_Cadastro_Tipo_Vip.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Vip, "Cadastro")
        Me.Btn_Cadastro_Tipo_Vip.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Tensao
        '
        Me.Btn_Reg_Prox_Tipo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Tensao.Location = New System.Drawing.Point(307, 239)
        Me.Btn_Reg_Prox_Tipo_Tensao.Name = "Btn_Reg_Prox_Tipo_Tensao"
        Me.Btn_Reg_Prox_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Tensao.TabIndex = 87
        Me.Btn_Reg_Prox_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Txt_Id_Regiao
        '
        Me.Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Regiao.MaxLength = 20
        Me.Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Me.Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao.TabIndex = 41
        Me.Txt_Id_Regiao.Text = "0"
        Me.Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Pri_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Location = New System.Drawing.Point(261, 210)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Name = "Btn_Reg_Pri_Tipo_Fase_Conexao"
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabIndex = 75
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fase_Conexao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Vip
        '
        Me.Btn_Reg_Ant_Tipo_Vip.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Vip.Location = New System.Drawing.Point(284, 181)
        Me.Btn_Reg_Ant_Tipo_Vip.Name = "Btn_Reg_Ant_Tipo_Vip"
        Me.Btn_Reg_Ant_Tipo_Vip.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Vip.TabIndex = 64
        Me.Btn_Reg_Ant_Tipo_Vip.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Vip, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Vip.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Tensao
        '
        Me.Btn_Reg_Ant_Tipo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Tensao.Location = New System.Drawing.Point(284, 239)
        Me.Btn_Reg_Ant_Tipo_Tensao.Name = "Btn_Reg_Ant_Tipo_Tensao"
        Me.Btn_Reg_Ant_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Tensao.TabIndex = 86
        Me.Btn_Reg_Ant_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Regiao
        '
        Me.Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Regiao.MaxLength = 2
        Me.Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Me.Txt_Sg_Regiao.ReadOnly = True
        Me.Txt_Sg_Regiao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao.TabIndex = 48
        Me.Txt_Sg_Regiao.TabStop = False
        Me.Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Ant_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Location = New System.Drawing.Point(284, 210)
    End Sub

End Class
