Partial Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Name = "Btn_Reg_Ant_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabIndex = 76
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fase_Conexao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Vip
        '
        Me.Btn_Reg_Prox_Tipo_Vip.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Vip.Location = New System.Drawing.Point(307, 181)
        Me.Btn_Reg_Prox_Tipo_Vip.Name = "Btn_Reg_Prox_Tipo_Vip"
        Me.Btn_Reg_Prox_Tipo_Vip.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Vip.TabIndex = 65
        Me.Btn_Reg_Prox_Tipo_Vip.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Vip, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Vip.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Tensao
        '
        Me.Btn_Reg_Pri_Tipo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Tensao.Location = New System.Drawing.Point(261, 239)
        Me.Btn_Reg_Pri_Tipo_Tensao.Name = "Btn_Reg_Pri_Tipo_Tensao"
        Me.Btn_Reg_Pri_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Tensao.TabIndex = 85
        Me.Btn_Reg_Pri_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Txt_Ds_Regiao
        '
        Me.Txt_Ds_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao.Location = New System.Drawing.Point(419, 123)
        Me.Txt_Ds_Regiao.MaxLength = 255
        Me.Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Me.Txt_Ds_Regiao.ReadOnly = True
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Regiao.TabIndex = 49
        Me.Txt_Ds_Regiao.TabStop = False
        '
        'Btn_Reg_Prox_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Location = New System.Drawing.Point(307, 210)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Name = "Btn_Reg_Prox_Tipo_Fase_Conexao"
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabIndex = 77
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fase_Conexao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Vip
        '
        Me.Btn_Reg_Pri_Tipo_Vip.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Vip.Location = New System.Drawing.Point(261, 181)
        Me.Btn_Reg_Pri_Tipo_Vip.Name = "Btn_Reg_Pri_Tipo_Vip"
        Me.Btn_Reg_Pri_Tipo_Vip.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Vip.TabIndex = 63
        Me.Btn_Reg_Pri_Tipo_Vip.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Vip, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Vip.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Tensao
        '
        Me.Btn_Localiza_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Tensao.Location = New System.Drawing.Point(238, 239)
        Me.Btn_Localiza_Tipo_Tensao.Name = "Btn_Localiza_Tipo_Tensao"
        Me.Btn_Localiza_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Tensao.TabIndex = 84
        Me.Btn_Localiza_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Un_Seccionador
        '
        Me.Btn_Reg_Ult_Un_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Un_Seccionador.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Un_Seccionador.Name = "Btn_Reg_Ult_Un_Seccionador"
        Me.Btn_Reg_Ult_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Un_Seccionador.TabIndex = 56
        Me.Btn_Reg_Ult_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Un_Seccionador, "Último Registro")
        Me.Btn_Reg_Ult_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Location = New System.Drawing.Point(330, 210)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Name = "Btn_Reg_Ult_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabIndex = 78
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fase_Conexao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Vip
        '
        Me.Btn_Reg_Ult_Tipo_Vip.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Vip.Location = New System.Drawing.Point(330, 181)
        Me.Btn_Reg_Ult_Tipo_Vip.Name = "Btn_Reg_Ult_Tipo_Vip"
        Me.Btn_Reg_Ult_Tipo_Vip.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Vip.TabIndex = 66
        Me.Btn_Reg_Ult_Tipo_Vip.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Vip, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Vip.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Fase_Conexao
        '
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Location = New System.Drawing.Point(353, 210)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Name = "Btn_Cadastro_Tipo_Fase_Conexao"
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabIndex = 79
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fase_Conexao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Lbl_Alimentador
        '
        Me.Lbl_Alimentador.AutoSize = True
        Me.Lbl_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Alimentador.Location = New System.Drawing.Point(7, 69)
        Me.Lbl_Alimentador.Name = "Lbl_Alimentador"
        Me.Lbl_Alimentador.Size = New System.Drawing.Size(76, 15)
        Me.Lbl_Alimentador.TabIndex = 20
        Me.Lbl_Alimentador.Text = "Alimentador:"
        Me.Lbl_Alimentador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Reg_Pri_Un_Seccionador
        '
        Me.Btn_Reg_Pri_Un_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Un_Seccionador.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Un_Seccionador.Name = "Btn_Reg_Pri_Un_Seccionador"
        Me.Btn_Reg_Pri_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Un_Seccionador.TabIndex = 53
        Me.Btn_Reg_Pri_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Un_Seccionador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Txt_Id_Alimentador
        '
        Me.Txt_Id_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Alimentador.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Alimentador.MaxLength = 20
        Me.Txt_Id_Alimentador.Name = "Txt_Id_Alimentador"
        Me.Txt_Id_Alimentador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Alimentador.TabIndex = 21
        Me.Txt_Id_Alimentador.Text = "0"
        Me.Txt_Id_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Prox_Un_Seccionador
        '
        Me.Btn_Reg_Prox_Un_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Un_Seccionador.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Un_Seccionador.Name = "Btn_Reg_Prox_Un_Seccionador"
        Me.Btn_Reg_Prox_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Un_Seccionador.TabIndex = 55
        Me.Btn_Reg_Prox_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Un_Seccionador, "Próximo Registro")
        Me.Btn_Reg_Prox_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Alimentador
        '
        Me.Txt_Sg_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Alimentador.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Alimentador.MaxLength = 20
        Me.Txt_Sg_Alimentador.Name = "Txt_Sg_Alimentador"
        Me.Txt_Sg_Alimentador.ReadOnly = True
        Me.Txt_Sg_Alimentador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Alimentador.TabIndex = 28
        Me.Txt_Sg_Alimentador.TabStop = False
        Me.Txt_Sg_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Reg_Ant_Un_Seccionador
        '
        Me.Btn_Reg_Ant_Un_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Un_Seccionador.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Un_Seccionador.Name = "Btn_Reg_Ant_Un_Seccionador"
        Me.Btn_Reg_Ant_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Un_Seccionador.TabIndex = 54
        Me.Btn_Reg_Ant_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Un_Seccionador, "Registro Anterior")
        Me.Btn_Reg_Ant_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Txt_Ds_Alimentador
        '
        Me.Txt_Ds_Alimentador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Alimentador.Location = New System.Drawing.Point(487, 65)
        Me.Txt_Ds_Alimentador.MaxLength = 255
        Me.Txt_Ds_Alimentador.Name = "Txt_Ds_Alimentador"
        Me.Txt_Ds_Alimentador.ReadOnly = True
        Me.Txt_Ds_Alimentador.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Alimentador.TabIndex = 29
        Me.Txt_Ds_Alimentador.TabStop = False
        '
        'Btn_Cadastro_Un_Seccionador
        '
        Me.Btn_Cadastro_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Un_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Un_Seccionador.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Un_Seccionador.Name = "Btn_Cadastro_Un_Seccionador"
        Me.Btn_Cadastro_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Un_Seccionador.TabIndex = 57
        Me.Btn_Cadastro_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Un_Seccionador, "Cadastro")
        Me.Btn_Cadastro_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Lbl_Conjunto_Eletrico
        '
        Me.Lbl_Conjunto_Eletrico.AutoSize = True
        Me.Lbl_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Conjunto_Eletrico.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Conjunto_Eletrico.Name = "Lbl_Conjunto_Eletrico"
        Me.Lbl_Conjunto_Eletrico.Size = New System.Drawing.Size(60, 15)
        Me.Lbl_Conjunto_Eletrico.TabIndex = 0
        Me.Lbl_Conjunto_Eletrico.Text = "Conjunto:"
        Me.Lbl_Conjunto_Eletrico.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Localiza_Un_Seccionador
        '
        Me.Btn_Localiza_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Seccionador.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Un_Seccionador.Name = "Btn_Localiza_Un_Seccionador"
        Me.Btn_Localiza_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Seccionador.TabIndex = 52
        Me.Btn_Localiza_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Seccionador, "Localiza")
        Me.Btn_Localiza_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Txt_Id_Conjunto_Eletrico
        '
        Me.Txt_Id_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Conjunto_Eletrico.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Id_Conjunto_Eletrico.Name = "Txt_Id_Conjunto_Eletrico"
        Me.Txt_Id_Conjunto_Eletrico.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Conjunto_Eletrico.TabIndex = 1
        Me.Txt_Id_Conjunto_Eletrico.Text = "0"
        Me.Txt_Id_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Conjunto_Eletrico
        '
        Me.Txt_Sg_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Conjunto_Eletrico.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Sg_Conjunto_Eletrico.Name = "Txt_Sg_Conjunto_Eletrico"
        Me.Txt_Sg_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Sg_Conjunto_Eletrico.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Conjunto_Eletrico.TabIndex = 8
        Me.Txt_Sg_Conjunto_Eletrico.TabStop = False
        Me.Txt_Sg_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Conjunto_Eletrico
        '
        Me.Txt_Ds_Conjunto_Eletrico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Conjunto_Eletrico.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Conjunto_Eletrico.MaxLength = 255
        Me.Txt_Ds_Conjunto_Eletrico.Name = "Txt_Ds_Conjunto_Eletrico"
        Me.Txt_Ds_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Ds_Conjunto_Eletrico.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Conjunto_Eletrico.TabIndex = 9
        Me.Txt_Ds_Conjunto_Eletrico.TabStop = False
        '
        'Lbl_Subestacao
        '
        Me.Lbl_Subestacao.AutoSize = True
        Me.Lbl_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Subestacao.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Subestacao.Name = "Lbl_Subestacao"
        Me.Lbl_Subestacao.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_Subestacao.TabIndex = 10
        Me.Lbl_Subestacao.Text = "Subestação:"
        Me.Lbl_Subestacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Subestacao
        '
        Me.Txt_Id_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Subestacao.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Subestacao.MaxLength = 20
        Me.Txt_Id_Subestacao.Name = "Txt_Id_Subestacao"
        Me.Txt_Id_Subestacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Subestacao.TabIndex = 11
        Me.Txt_Id_Subestacao.Text = "0"
        Me.Txt_Id_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Subestacao
        '
        Me.Txt_Sg_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Subestacao.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Subestacao.MaxLength = 20
        Me.Txt_Sg_Subestacao.Name = "Txt_Sg_Subestacao"
        Me.Txt_Sg_Subestacao.ReadOnly = True
        Me.Txt_Sg_Subestacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Subestacao.TabIndex = 18
        Me.Txt_Sg_Subestacao.TabStop = False
        Me.Txt_Sg_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Subestacao
        '
        Me.Txt_Ds_Subestacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Subestacao.Location = New System.Drawing.Point(487, 36)
        Me.Txt_Ds_Subestacao.MaxLength = 255
        Me.Txt_Ds_Subestacao.Name = "Txt_Ds_Subestacao"
        Me.Txt_Ds_Subestacao.ReadOnly = True
        Me.Txt_Ds_Subestacao.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Subestacao.TabIndex = 19
        Me.Txt_Ds_Subestacao.TabStop = False
        '
        'Btn_Localiza_Un_Transformador
        '
        Me.Btn_Localiza_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Transformador.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Un_Transformador.Name = "Btn_Localiza_Un_Transformador"
        Me.Btn_Localiza_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Transformador.TabIndex = 32
        Me.Btn_Localiza_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Transformador, "Localiza")
        Me.Btn_Localiza_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Un_Transformador
        '
        Me.Btn_Reg_Pri_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Un_Transformador.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Un_Transformador.Name = "Btn_Reg_Pri_Un_Transformador"
        Me.Btn_Reg_Pri_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Un_Transformador.TabIndex = 33
        Me.Btn_Reg_Pri_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Un_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Un_Transformador
        '
        Me.Btn_Reg_Ant_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Un_Transformador.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Un_Transformador.Name = "Btn_Reg_Ant_Un_Transformador"
        Me.Btn_Reg_Ant_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Un_Transformador.TabIndex = 34
        Me.Btn_Reg_Ant_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Un_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Un_Transformador
        '
        Me.Btn_Reg_Prox_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Un_Transformador.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Un_Transformador.Name = "Btn_Reg_Prox_Un_Transformador"
        Me.Btn_Reg_Prox_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Un_Transformador.TabIndex = 35
        Me.Btn_Reg_Prox_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Un_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Un_Transformador
        '
        Me.Btn_Reg_Ult_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Un_Transformador.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Un_Transformador.Name = "Btn_Reg_Ult_Un_Transformador"
        Me.Btn_Reg_Ult_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Un_Transformador.TabIndex = 36
        Me.Btn_Reg_Ult_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Un_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Un_Transformador
        '
        Me.Btn_Cadastro_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Un_Transformador.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Un_Transformador.Name = "Btn_Cadastro_Un_Transformador"
        Me.Btn_Cadastro_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Un_Transformador.TabIndex = 37
        Me.Btn_Cadastro_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Un_Transformador, "Cadastro")
        Me.Btn_Cadastro_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Regiao
        '
        Me.Btn_Localiza_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Regiao.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Regiao.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Regiao.Name = "Btn_Localiza_Regiao"
        Me.Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Regiao.TabIndex = 42
        Me.Btn_Localiza_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Regiao, "Localiza")
        Me.Btn_Localiza_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Regiao
        '
        Me.Btn_Reg_Pri_Regiao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Regiao.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Regiao.Name = "Btn_Reg_Pri_Regiao"
        Me.Btn_Reg_Pri_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Regiao.TabIndex = 43
        Me.Btn_Reg_Pri_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Regiao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Regiao
        '
        Me.Btn_Reg_Ant_Regiao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Regiao.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Regiao.Name = "Btn_Reg_Ant_Regiao"
        Me.Btn_Reg_Ant_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Regiao.TabIndex = 44
        Me.Btn_Reg_Ant_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Regiao, "Registro Anterior")
        Me.Btn_Reg_Ant_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Regiao
        '
        Me.Btn_Reg_Prox_Regiao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Regiao.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Regiao.Name = "Btn_Reg_Prox_Regiao"
        Me.Btn_Reg_Prox_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Regiao.TabIndex = 45
        Me.Btn_Reg_Prox_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Regiao, "Próximo Registro")
        Me.Btn_Reg_Prox_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Regiao
        '
        Me.Btn_Reg_Ult_Regiao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Regiao.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Regiao.Name = "Btn_Reg_Ult_Regiao"
        Me.Btn_Reg_Ult_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Regiao.TabIndex = 46
        Me.Btn_Reg_Ult_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Regiao, "Último Registro")
        Me.Btn_Reg_Ult_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Regiao
        '
        Me.Btn_Cadastro_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Regiao.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Regiao.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Regiao.Name = "Btn_Cadastro_Regiao"
        Me.Btn_Cadastro_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Regiao.TabIndex = 47
        Me.Btn_Cadastro_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Regiao, "Cadastro")
        Me.Btn_Cadastro_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Alimentador
        '
        Me.Btn_Localiza_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Alimentador.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Alimentador.Name = "Btn_Localiza_Alimentador"
        Me.Btn_Localiza_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Alimentador.TabIndex = 22
        Me.Btn_Localiza_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Alimentador, "Localiza")
        Me.Btn_Localiza_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Alimentador
        '
        Me.Btn_Reg_Pri_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Alimentador.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Alimentador.Name = "Btn_Reg_Pri_Alimentador"
        Me.Btn_Reg_Pri_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Alimentador.TabIndex = 23
        Me.Btn_Reg_Pri_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Alimentador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Alimentador
        '
        Me.Btn_Reg_Ant_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Alimentador.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Alimentador.Name = "Btn_Reg_Ant_Alimentador"
        Me.Btn_Reg_Ant_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Alimentador.TabIndex = 24
        Me.Btn_Reg_Ant_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Alimentador, "Registro Anterior")
        Me.Btn_Reg_Ant_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Alimentador
        '
        Me.Btn_Reg_Prox_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Alimentador.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Alimentador.Name = "Btn_Reg_Prox_Alimentador"
        Me.Btn_Reg_Prox_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Alimentador.TabIndex = 25
        Me.Btn_Reg_Prox_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Alimentador, "Próximo Registro")
        Me.Btn_Reg_Prox_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Alimentador
        '
        Me.Btn_Reg_Ult_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Alimentador.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Alimentador.Name = "Btn_Reg_Ult_Alimentador"
        Me.Btn_Reg_Ult_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Alimentador.TabIndex = 26
        Me.Btn_Reg_Ult_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Alimentador, "Último Registro")
        Me.Btn_Reg_Ult_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Alimentador
        '
        Me.Btn_Cadastro_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Alimentador.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Alimentador.Name = "Btn_Cadastro_Alimentador"
        Me.Btn_Cadastro_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Alimentador.TabIndex = 27
        Me.Btn_Cadastro_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Alimentador, "Cadastro")
        Me.Btn_Cadastro_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Conjunto_Eletrico
        '
        Me.Btn_Localiza_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Conjunto_Eletrico.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Conjunto_Eletrico.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Conjunto_Eletrico.Name = "Btn_Localiza_Conjunto_Eletrico"
        Me.Btn_Localiza_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Conjunto_Eletrico.TabIndex = 2
        Me.Btn_Localiza_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Conjunto_Eletrico, "Localiza")
        Me.Btn_Localiza_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Conjunto_Eletrico
        '
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Name = "Btn_Reg_Pri_Conjunto_Eletrico"
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabIndex = 3
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Conjunto_Eletrico, "Primeiro Registro")
        Me.Btn_Reg_Pri_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Conjunto_Eletrico
        '
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Name = "Btn_Reg_Ant_Conjunto_Eletrico"
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabIndex = 4
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Conjunto_Eletrico, "Registro Anterior")
        Me.Btn_Reg_Ant_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Conjunto_Eletrico
        '
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Name = "Btn_Reg_Prox_Conjunto_Eletrico"
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabIndex = 5
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Conjunto_Eletrico, "Próximo Registro")
        Me.Btn_Reg_Prox_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Conjunto_Eletrico
        '
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Name = "Btn_Reg_Ult_Conjunto_Eletrico"
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabIndex = 6
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Conjunto_Eletrico, "Último Registro")
        Me.Btn_Reg_Ult_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Conjunto_Eletrico
        '
        Me.Btn_Cadastro_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Conjunto_Eletrico.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Conjunto_Eletrico.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Conjunto_Eletrico.Name = "Btn_Cadastro_Conjunto_Eletrico"
        Me.Btn_Cadastro_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Conjunto_Eletrico.TabIndex = 7
        Me.Btn_Cadastro_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Conjunto_Eletrico, "Cadastro")
        Me.Btn_Cadastro_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Subestacao
        '
        Me.Btn_Localiza_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Subestacao.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Subestacao.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Subestacao.Name = "Btn_Localiza_Subestacao"
        Me.Btn_Localiza_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Subestacao.TabIndex = 12
        Me.Btn_Localiza_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Subestacao, "Localiza")
        Me.Btn_Localiza_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Subestacao
        '
        Me.Btn_Reg_Pri_Subestacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Subestacao.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Subestacao.Name = "Btn_Reg_Pri_Subestacao"
        Me.Btn_Reg_Pri_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Subestacao.TabIndex = 13
        Me.Btn_Reg_Pri_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Subestacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Subestacao
        '
        Me.Btn_Reg_Ant_Subestacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Subestacao.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Subestacao.Name = "Btn_Reg_Ant_Subestacao"
        Me.Btn_Reg_Ant_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Subestacao.TabIndex = 14
        Me.Btn_Reg_Ant_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Subestacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Subestacao
        '
        Me.Btn_Reg_Prox_Subestacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Subestacao.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Subestacao.Name = "Btn_Reg_Prox_Subestacao"
        Me.Btn_Reg_Prox_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Subestacao.TabIndex = 15
        Me.Btn_Reg_Prox_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Subestacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Subestacao
        '
        Me.Btn_Reg_Ult_Subestacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Subestacao.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Subestacao.Name = "Btn_Reg_Ult_Subestacao"
        Me.Btn_Reg_Ult_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Subestacao.TabIndex = 16
        Me.Btn_Reg_Ult_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Subestacao, "Último Registro")
        Me.Btn_Reg_Ult_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Subestacao
        '
        Me.Btn_Cadastro_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Subestacao.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Subestacao.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Subestacao.Name = "Btn_Cadastro_Subestacao"
        Me.Btn_Cadastro_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Subestacao.TabIndex = 17
        Me.Btn_Cadastro_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Subestacao, "Cadastro")
        Me.Btn_Cadastro_Subestacao.UseVisualStyleBackColor = True
        '
        'Tcl_Dados_Tpg_Logradouro
        '
        Me.Tcl_Dados_Tpg_Logradouro.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Lbl_Cep_Uf)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Txt_Id_Cep_Uf)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Txt_Sg_Cep_Uf)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Txt_Ds_Cep_Uf)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Lbl_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Txt_Id_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Txt_Ds_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Lbl_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Txt_Id_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Txt_Ds_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Lbl_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Txt_Id_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Txt_Ds_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Lbl_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Txt_Id_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Txt_Ds_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Txt_Nr_Endereco)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Lbl_Numero_Logradouro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Txt_Complemento_Endereco)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Lbl_Complemento_Logradouro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Localiza_Cep_Uf)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Pri_Cep_Uf)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Ant_Cep_Uf)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Prox_Cep_Uf)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Ult_Cep_Uf)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Cadastro_Cep_Uf)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Localiza_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Pri_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Ant_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Prox_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Ult_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Cadastro_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Localiza_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Pri_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Ant_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Prox_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Ult_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Cadastro_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Localiza_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Pri_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Ant_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Prox_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Ult_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Cadastro_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Localiza_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Pri_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Ant_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Prox_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Reg_Ult_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Logradouro.Controls.Add(Me.Btn_Cadastro_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Logradouro.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Logradouro.Name = "Tcl_Dados_Tpg_Logradouro"
        Me.Tcl_Dados_Tpg_Logradouro.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Logradouro.Size = New System.Drawing.Size(946, 269)
        Me.Tcl_Dados_Tpg_Logradouro.TabIndex = 3
        Me.Tcl_Dados_Tpg_Logradouro.Text = "Logradouro"
        '
        'Lbl_Cep_Uf
        '
        Me.Lbl_Cep_Uf.AutoSize = True
        Me.Lbl_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Uf.Location = New System.Drawing.Point(8, 10)
        Me.Lbl_Cep_Uf.Name = "Lbl_Cep_Uf"
        Me.Lbl_Cep_Uf.Size = New System.Drawing.Size(50, 15)
        Me.Lbl_Cep_Uf.TabIndex = 0
        Me.Lbl_Cep_Uf.Text = "Un.Fed.:"
        Me.Lbl_Cep_Uf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Uf
        '
        Me.Txt_Id_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Uf.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Cep_Uf.MaxLength = 20
        Me.Txt_Id_Cep_Uf.Name = "Txt_Id_Cep_Uf"
        Me.Txt_Id_Cep_Uf.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Uf.TabIndex = 1
        Me.Txt_Id_Cep_Uf.Text = "0"
        Me.Txt_Id_Cep_Uf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Cep_Uf
        '
        Me.Txt_Sg_Cep_Uf.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Cep_Uf.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Cep_Uf.MaxLength = 2
        Me.Txt_Sg_Cep_Uf.Name = "Txt_Sg_Cep_Uf"
        Me.Txt_Sg_Cep_Uf.ReadOnly = True
        Me.Txt_Sg_Cep_Uf.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Cep_Uf.TabIndex = 8
        Me.Txt_Sg_Cep_Uf.TabStop = False
        Me.Txt_Sg_Cep_Uf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Cep_Uf
        '
        Me.Txt_Ds_Cep_Uf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Cep_Uf.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Uf.Location = New System.Drawing.Point(420, 7)
        Me.Txt_Ds_Cep_Uf.MaxLength = 255
        Me.Txt_Ds_Cep_Uf.Name = "Txt_Ds_Cep_Uf"
        Me.Txt_Ds_Cep_Uf.ReadOnly = True
        Me.Txt_Ds_Cep_Uf.Size = New System.Drawing.Size(518, 23)
        Me.Txt_Ds_Cep_Uf.TabIndex = 9
        Me.Txt_Ds_Cep_Uf.TabStop = False
        '
        'Lbl_Cep_Cidade
        '
        Me.Lbl_Cep_Cidade.AutoSize = True
        Me.Lbl_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Cidade.Location = New System.Drawing.Point(8, 39)
        Me.Lbl_Cep_Cidade.Name = "Lbl_Cep_Cidade"
        Me.Lbl_Cep_Cidade.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Cep_Cidade.TabIndex = 10
        Me.Lbl_Cep_Cidade.Text = "Cidade:"
        Me.Lbl_Cep_Cidade.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Cidade
        '
        Me.Txt_Id_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Cidade.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Cep_Cidade.MaxLength = 20
        Me.Txt_Id_Cep_Cidade.Name = "Txt_Id_Cep_Cidade"
        Me.Txt_Id_Cep_Cidade.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Cidade.TabIndex = 11
        Me.Txt_Id_Cep_Cidade.Text = "0"
        Me.Txt_Id_Cep_Cidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Cep_Cidade
        '
        Me.Txt_Ds_Cep_Cidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Cep_Cidade.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Cidade.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Ds_Cep_Cidade.MaxLength = 255
        Me.Txt_Ds_Cep_Cidade.Name = "Txt_Ds_Cep_Cidade"
        Me.Txt_Ds_Cep_Cidade.ReadOnly = True
        Me.Txt_Ds_Cep_Cidade.Size = New System.Drawing.Size(558, 23)
        Me.Txt_Ds_Cep_Cidade.TabIndex = 18
        Me.Txt_Ds_Cep_Cidade.TabStop = False
        '
        'Lbl_Cep_Distrito
        '
        Me.Lbl_Cep_Distrito.AutoSize = True
        Me.Lbl_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Distrito.Location = New System.Drawing.Point(8, 68)
        Me.Lbl_Cep_Distrito.Name = "Lbl_Cep_Distrito"
        Me.Lbl_Cep_Distrito.Size = New System.Drawing.Size(48, 15)
        Me.Lbl_Cep_Distrito.TabIndex = 19
        Me.Lbl_Cep_Distrito.Text = "Distrito:"
        Me.Lbl_Cep_Distrito.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Distrito
        '
        Me.Txt_Id_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Distrito.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Cep_Distrito.MaxLength = 20
        Me.Txt_Id_Cep_Distrito.Name = "Txt_Id_Cep_Distrito"
        Me.Txt_Id_Cep_Distrito.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Distrito.TabIndex = 20
        Me.Txt_Id_Cep_Distrito.Text = "0"
        Me.Txt_Id_Cep_Distrito.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Cep_Distrito
        '
        Me.Txt_Ds_Cep_Distrito.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    End Sub

End Class
