Partial Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_In_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Situacao_Segmento_Media_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Situacao_Segmento_Media_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Situacao_Segmento_Media_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Situacao_Segmento_Media_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Situacao_Segmento_Media_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Situacao_Segmento_Media_Tensao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Me.Tcl_Dados_Tpg_Localizacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(957, 273)
        Me.Tcl_Dados_Tpg_Localizacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Localizacao.Text = "Localização"
        '
        'Txt_Texto
        '
        Me.Txt_Texto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Texto.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Texto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Texto.Location = New System.Drawing.Point(104, 210)
        Me.Txt_Texto.MaxLength = 255
        Me.Txt_Texto.Name = "Txt_Texto"
        Me.Txt_Texto.ReadOnly = True
        Me.Txt_Texto.Size = New System.Drawing.Size(847, 23)
        Me.Txt_Texto.TabIndex = 91
        Me.Txt_Texto.TabStop = False
        '
        'Lbl_Texto
        '
        Me.Lbl_Texto.AutoSize = True
        Me.Lbl_Texto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Texto.Location = New System.Drawing.Point(7, 214)
        Me.Lbl_Texto.Name = "Lbl_Texto"
        Me.Lbl_Texto.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Texto.TabIndex = 90
        Me.Lbl_Texto.Text = "Texto Mapa:"
        Me.Lbl_Texto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Situacao_Segmento_Media_Tensao
        '
        Me.Txt_Id_Situacao_Segmento_Media_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Segmento_Media_Tensao.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Id_Situacao_Segmento_Media_Tensao.MaxLength = 20
        Me.Txt_Id_Situacao_Segmento_Media_Tensao.Name = "Txt_Id_Situacao_Segmento_Media_Tensao"
        Me.Txt_Id_Situacao_Segmento_Media_Tensao.ReadOnly = True
        Me.Txt_Id_Situacao_Segmento_Media_Tensao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Segmento_Media_Tensao.TabIndex = 81
        Me.Txt_Id_Situacao_Segmento_Media_Tensao.TabStop = False
        Me.Txt_Id_Situacao_Segmento_Media_Tensao.Text = "0"
        Me.Txt_Id_Situacao_Segmento_Media_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Segmento_Media_Tensao
        '
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao.Location = New System.Drawing.Point(380, 181)
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao.MaxLength = 2
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao.Name = "Txt_Sg_Situacao_Segmento_Media_Tensao"
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao.ReadOnly = True
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao.TabIndex = 88
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao.TabStop = False
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Situacao_Segmento_Media_Tensao
        '
        Me.Lbl_Situacao_Segmento_Media_Tensao.AutoSize = True
        Me.Lbl_Situacao_Segmento_Media_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Segmento_Media_Tensao.Location = New System.Drawing.Point(7, 185)
        Me.Lbl_Situacao_Segmento_Media_Tensao.Name = "Lbl_Situacao_Segmento_Media_Tensao"
        Me.Lbl_Situacao_Segmento_Media_Tensao.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Segmento_Media_Tensao.TabIndex = 80
        Me.Lbl_Situacao_Segmento_Media_Tensao.Text = "Situação:"
        Me.Lbl_Situacao_Segmento_Media_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Segmento_Media_Tensao
        '
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao.Location = New System.Drawing.Point(412, 181)
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao.MaxLength = 255
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao.Name = "Txt_Ds_Situacao_Segmento_Media_Tensao"
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao.ReadOnly = True
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao.Size = New System.Drawing.Size(539, 23)
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao.TabIndex = 89
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao.TabStop = False
        '
        'Txt_Id_Un_Seccionador
        '
        Me.Txt_Id_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Seccionador.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Un_Seccionador.MaxLength = 20
        Me.Txt_Id_Un_Seccionador.Name = "Txt_Id_Un_Seccionador"
        Me.Txt_Id_Un_Seccionador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Seccionador.TabIndex = 31
        Me.Txt_Id_Un_Seccionador.Text = "0"
        Me.Txt_Id_Un_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Un_Seccionador
        '
        Me.Txt_Ds_Un_Seccionador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Seccionador.Location = New System.Drawing.Point(480, 94)
        Me.Txt_Ds_Un_Seccionador.MaxLength = 255
        Me.Txt_Ds_Un_Seccionador.Name = "Txt_Ds_Un_Seccionador"
        Me.Txt_Ds_Un_Seccionador.ReadOnly = True
        Me.Txt_Ds_Un_Seccionador.Size = New System.Drawing.Size(471, 23)
        Me.Txt_Ds_Un_Seccionador.TabIndex = 39
        Me.Txt_Ds_Un_Seccionador.TabStop = False
        '
        'Lbl_Un_Seccionador
        '
        Me.Lbl_Un_Seccionador.AutoSize = True
        Me.Lbl_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Un_Seccionador.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Un_Seccionador.Name = "Lbl_Un_Seccionador"
        Me.Lbl_Un_Seccionador.Size = New System.Drawing.Size(93, 15)
        Me.Lbl_Un_Seccionador.TabIndex = 30
        Me.Lbl_Un_Seccionador.Text = "Un.Seccionador:"
        Me.Lbl_Un_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_In_Un_Seccionador
        '
        Me.Txt_In_Un_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_In_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Seccionador.Location = New System.Drawing.Point(380, 94)
        Me.Txt_In_Un_Seccionador.MaxLength = 10
        Me.Txt_In_Un_Seccionador.Name = "Txt_In_Un_Seccionador"
        Me.Txt_In_Un_Seccionador.ReadOnly = True
        Me.Txt_In_Un_Seccionador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_In_Un_Seccionador.TabIndex = 38
        Me.Txt_In_Un_Seccionador.TabStop = False
        Me.Txt_In_Un_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Proprietario
        '
        Me.Txt_Id_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Proprietario.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Proprietario.MaxLength = 20
        Me.Txt_Id_Proprietario.Name = "Txt_Id_Proprietario"
        Me.Txt_Id_Proprietario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Proprietario.TabIndex = 41
        Me.Txt_Id_Proprietario.Text = "0"
        Me.Txt_Id_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Regiao
        '
        Me.Txt_Ds_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao.Location = New System.Drawing.Point(412, 152)
        Me.Txt_Ds_Regiao.MaxLength = 255
        Me.Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Me.Txt_Ds_Regiao.ReadOnly = True
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(539, 23)
        Me.Txt_Ds_Regiao.TabIndex = 59
        Me.Txt_Ds_Regiao.TabStop = False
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
        'Txt_Id_Regiao
        '
        Me.Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Regiao.MaxLength = 20
        Me.Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Me.Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao.TabIndex = 51
        Me.Txt_Id_Regiao.Text = "0"
        Me.Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Proprietario
        '
        Me.Lbl_Proprietario.AutoSize = True
        Me.Lbl_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Proprietario.Name = "Lbl_Proprietario"
        Me.Lbl_Proprietario.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Proprietario.TabIndex = 40
        Me.Lbl_Proprietario.Text = "Proprietário:"
        Me.Lbl_Proprietario.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Txt_Sg_Regiao
        '
        Me.Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Regiao.MaxLength = 2
        Me.Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Me.Txt_Sg_Regiao.ReadOnly = True
        Me.Txt_Sg_Regiao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao.TabIndex = 58
        Me.Txt_Sg_Regiao.TabStop = False
        Me.Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 50
        Me.Lbl_Regiao.Text = "Região:"
        Me.Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Txt_Sg_Proprietario
        '
        Me.Txt_Sg_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Proprietario.MaxLength = 2
        Me.Txt_Sg_Proprietario.Name = "Txt_Sg_Proprietario"
        Me.Txt_Sg_Proprietario.ReadOnly = True
        Me.Txt_Sg_Proprietario.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario.TabIndex = 48
        Me.Txt_Sg_Proprietario.TabStop = False
        Me.Txt_Sg_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(412, 123)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.ReadOnly = True
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(539, 23)
        Me.Txt_Ds_Proprietario.TabIndex = 49
        Me.Txt_Ds_Proprietario.TabStop = False
        '
        'Txt_Ds_Conjunto_Eletrico
        '
        Me.Txt_Ds_Conjunto_Eletrico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Conjunto_Eletrico.Location = New System.Drawing.Point(480, 7)
        Me.Txt_Ds_Conjunto_Eletrico.MaxLength = 255
        Me.Txt_Ds_Conjunto_Eletrico.Name = "Txt_Ds_Conjunto_Eletrico"
        Me.Txt_Ds_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Ds_Conjunto_Eletrico.Size = New System.Drawing.Size(471, 23)
        Me.Txt_Ds_Conjunto_Eletrico.TabIndex = 9
        Me.Txt_Ds_Conjunto_Eletrico.TabStop = False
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
        'Lbl_Subestacao
        '
        Me.Lbl_Subestacao.AutoSize = True
        Me.Lbl_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Subestacao.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Subestacao.Name = "Lbl_Subestacao"
        Me.Lbl_Subestacao.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_Subestacao.TabIndex = 10
        Me.Lbl_Subestacao.Text = "Subestação:"
        Me.Lbl_Subestacao.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Txt_Ds_Alimentador
        '
        Me.Txt_Ds_Alimentador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Alimentador.Location = New System.Drawing.Point(480, 65)
        Me.Txt_Ds_Alimentador.MaxLength = 255
        Me.Txt_Ds_Alimentador.Name = "Txt_Ds_Alimentador"
        Me.Txt_Ds_Alimentador.ReadOnly = True
        Me.Txt_Ds_Alimentador.Size = New System.Drawing.Size(471, 23)
        Me.Txt_Ds_Alimentador.TabIndex = 29
        Me.Txt_Ds_Alimentador.TabStop = False
        '
        'Lbl_Alimentador
        '
        Me.Lbl_Alimentador.AutoSize = True
        Me.Lbl_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Alimentador.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Alimentador.Name = "Lbl_Alimentador"
        Me.Lbl_Alimentador.Size = New System.Drawing.Size(76, 15)
        Me.Lbl_Alimentador.TabIndex = 20
        Me.Lbl_Alimentador.Text = "Alimentador:"
        Me.Lbl_Alimentador.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Tcl_Dados_Tpg_Coordenadas
        '
        Me.Tcl_Dados_Tpg_Coordenadas.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Deslocamento)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_F_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_S_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_F_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_S_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_S_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_F_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_S_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_F_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Posicao_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Posicao_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Sg_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Ds_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Id_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Posicao_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Posicao_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Sg_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Ds_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Id_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Carga)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Fonte)
        Me.Tcl_Dados_Tpg_Coordenadas.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Coordenadas.Name = "Tcl_Dados_Tpg_Coordenadas"
        Me.Tcl_Dados_Tpg_Coordenadas.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Coordenadas.Size = New System.Drawing.Size(957, 273)
        Me.Tcl_Dados_Tpg_Coordenadas.TabIndex = 3
        Me.Tcl_Dados_Tpg_Coordenadas.Text = "Coordenadas"
        '
        'Txt_F_Nox
        '
        Me.Txt_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Nox.Location = New System.Drawing.Point(112, 6)
        Me.Txt_F_Nox.MaxLength = 20
        Me.Txt_F_Nox.Name = "Txt_F_Nox"
        Me.Txt_F_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_F_Nox.TabIndex = 2
        Me.Txt_F_Nox.Text = "0.000"
        Me.Txt_F_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_S_Noy
        '
        Me.Lbl_S_Noy.AutoSize = True
        Me.Lbl_S_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_S_Noy.Location = New System.Drawing.Point(232, 144)
        Me.Lbl_S_Noy.Name = "Lbl_S_Noy"
        Me.Lbl_S_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_S_Noy.TabIndex = 14
        Me.Lbl_S_Noy.Text = "Y:"
        Me.Lbl_S_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_F_Nox
        '
        Me.Lbl_F_Nox.AutoSize = True
        Me.Lbl_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_F_Nox.Location = New System.Drawing.Point(89, 10)
        Me.Lbl_F_Nox.Name = "Lbl_F_Nox"
        Me.Lbl_F_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_F_Nox.TabIndex = 1
        Me.Lbl_F_Nox.Text = "X:"
        Me.Lbl_F_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_S_Noy
        '
        Me.Txt_S_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_S_Noy.Location = New System.Drawing.Point(255, 140)
        Me.Txt_S_Noy.MaxLength = 20
        Me.Txt_S_Noy.Name = "Txt_S_Noy"
        Me.Txt_S_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_S_Noy.TabIndex = 15
        Me.Txt_S_Noy.Text = "0.000"
        Me.Txt_S_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_S_Nox
        '
        Me.Lbl_S_Nox.AutoSize = True
        Me.Lbl_S_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_S_Nox.Location = New System.Drawing.Point(89, 144)
        Me.Lbl_S_Nox.Name = "Lbl_S_Nox"
        Me.Lbl_S_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_S_Nox.TabIndex = 12
        Me.Lbl_S_Nox.Text = "X:"
        Me.Lbl_S_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_F_Noy
        '
        Me.Lbl_F_Noy.AutoSize = True
        Me.Lbl_F_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_F_Noy.Location = New System.Drawing.Point(232, 10)
        Me.Lbl_F_Noy.Name = "Lbl_F_Noy"
        Me.Lbl_F_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_F_Noy.TabIndex = 3
        Me.Lbl_F_Noy.Text = "Y:"
        Me.Lbl_F_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_S_Nox
        '
        Me.Txt_S_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_S_Nox.Location = New System.Drawing.Point(112, 140)
        Me.Txt_S_Nox.MaxLength = 20
        Me.Txt_S_Nox.Name = "Txt_S_Nox"
        Me.Txt_S_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_S_Nox.TabIndex = 13
        Me.Txt_S_Nox.Text = "0.000"
        Me.Txt_S_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_F_Noy
        '
        Me.Txt_F_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Noy.Location = New System.Drawing.Point(255, 6)
        Me.Txt_F_Noy.MaxLength = 20
        Me.Txt_F_Noy.Name = "Txt_F_Noy"
        Me.Txt_F_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_F_Noy.TabIndex = 4
        Me.Txt_F_Noy.Text = "0.000"
        Me.Txt_F_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Posicao_2
        '
        Me.Lbl_Posicao_2.AutoSize = True
        Me.Lbl_Posicao_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_2.Location = New System.Drawing.Point(232, 173)
        Me.Lbl_Posicao_2.Name = "Lbl_Posicao_2"
        Me.Lbl_Posicao_2.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_2.TabIndex = 18
        Me.Lbl_Posicao_2.Text = "Posição:"
        Me.Lbl_Posicao_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Posicao_2
        '
        Me.Txt_Posicao_2.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Posicao_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Posicao_2.Location = New System.Drawing.Point(289, 169)
        Me.Txt_Posicao_2.MaxLength = 20
        Me.Txt_Posicao_2.Name = "Txt_Posicao_2"
        Me.Txt_Posicao_2.Size = New System.Drawing.Size(77, 23)
        Me.Txt_Posicao_2.TabIndex = 19
        Me.Txt_Posicao_2.Text = "0"
        Me.Txt_Posicao_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Ponto_Notavel_2
        '
        Me.Txt_Sg_Ponto_Notavel_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Ponto_Notavel_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel_2.Location = New System.Drawing.Point(372, 169)
        Me.Txt_Sg_Ponto_Notavel_2.MaxLength = 20
        Me.Txt_Sg_Ponto_Notavel_2.Name = "Txt_Sg_Ponto_Notavel_2"
        Me.Txt_Sg_Ponto_Notavel_2.ReadOnly = True
        Me.Txt_Sg_Ponto_Notavel_2.Size = New System.Drawing.Size(579, 23)
        Me.Txt_Sg_Ponto_Notavel_2.TabIndex = 20
        Me.Txt_Sg_Ponto_Notavel_2.TabStop = False
        Me.Txt_Sg_Ponto_Notavel_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ponto_Notavel_2
        '
        Me.Lbl_Ponto_Notavel_2.AutoSize = True
        Me.Lbl_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ponto_Notavel_2.Location = New System.Drawing.Point(6, 173)
        Me.Lbl_Ponto_Notavel_2.Name = "Lbl_Ponto_Notavel_2"
        Me.Lbl_Ponto_Notavel_2.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Ponto_Notavel_2.TabIndex = 16
        Me.Lbl_Ponto_Notavel_2.Text = "Ponto Notável:"
        Me.Lbl_Ponto_Notavel_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ponto_Notavel_2
        '
        Me.Txt_Ds_Ponto_Notavel_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Ponto_Notavel_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ds_Ponto_Notavel_2.Location = New System.Drawing.Point(6, 198)
        Me.Txt_Ds_Ponto_Notavel_2.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel_2.Multiline = True
        Me.Txt_Ds_Ponto_Notavel_2.Name = "Txt_Ds_Ponto_Notavel_2"
        Me.Txt_Ds_Ponto_Notavel_2.ReadOnly = True
        Me.Txt_Ds_Ponto_Notavel_2.Size = New System.Drawing.Size(945, 69)
        Me.Txt_Ds_Ponto_Notavel_2.TabIndex = 21
        Me.Txt_Ds_Ponto_Notavel_2.TabStop = False
        '
        'Txt_Id_Ponto_Notavel_2
        '
        Me.Txt_Id_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel_2.Location = New System.Drawing.Point(112, 169)
        Me.Txt_Id_Ponto_Notavel_2.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel_2.Name = "Txt_Id_Ponto_Notavel_2"
        Me.Txt_Id_Ponto_Notavel_2.ReadOnly = True
        Me.Txt_Id_Ponto_Notavel_2.Size = New System.Drawing.Size(111, 23)
        Me.Txt_Id_Ponto_Notavel_2.TabIndex = 17
        Me.Txt_Id_Ponto_Notavel_2.TabStop = False
        Me.Txt_Id_Ponto_Notavel_2.Text = "0"
        Me.Txt_Id_Ponto_Notavel_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Posicao_1
        '
        Me.Lbl_Posicao_1.AutoSize = True
        Me.Lbl_Posicao_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_1.Location = New System.Drawing.Point(232, 39)
        Me.Lbl_Posicao_1.Name = "Lbl_Posicao_1"
        Me.Lbl_Posicao_1.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_1.TabIndex = 7
        Me.Lbl_Posicao_1.Text = "Posição:"
        Me.Lbl_Posicao_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Posicao_1
        '
        Me.Txt_Posicao_1.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Posicao_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Posicao_1.Location = New System.Drawing.Point(289, 35)
        Me.Txt_Posicao_1.MaxLength = 20
        Me.Txt_Posicao_1.Name = "Txt_Posicao_1"
        Me.Txt_Posicao_1.Size = New System.Drawing.Size(77, 23)
        Me.Txt_Posicao_1.TabIndex = 8
        Me.Txt_Posicao_1.Text = "0"
        Me.Txt_Posicao_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Ponto_Notavel_1
        '
        Me.Txt_Sg_Ponto_Notavel_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Ponto_Notavel_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Ponto_Notavel_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel_1.Location = New System.Drawing.Point(372, 35)
        Me.Txt_Sg_Ponto_Notavel_1.MaxLength = 20
        Me.Txt_Sg_Ponto_Notavel_1.Name = "Txt_Sg_Ponto_Notavel_1"
        Me.Txt_Sg_Ponto_Notavel_1.ReadOnly = True
        Me.Txt_Sg_Ponto_Notavel_1.Size = New System.Drawing.Size(579, 23)
        Me.Txt_Sg_Ponto_Notavel_1.TabIndex = 9
        Me.Txt_Sg_Ponto_Notavel_1.TabStop = False
        Me.Txt_Sg_Ponto_Notavel_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ponto_Notavel_1
        '
        Me.Lbl_Ponto_Notavel_1.AutoSize = True
        Me.Lbl_Ponto_Notavel_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ponto_Notavel_1.Location = New System.Drawing.Point(6, 39)
        Me.Lbl_Ponto_Notavel_1.Name = "Lbl_Ponto_Notavel_1"
        Me.Lbl_Ponto_Notavel_1.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Ponto_Notavel_1.TabIndex = 5
        Me.Lbl_Ponto_Notavel_1.Text = "Ponto Notável:"
        Me.Lbl_Ponto_Notavel_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ponto_Notavel_1
        '
        Me.Txt_Ds_Ponto_Notavel_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Ponto_Notavel_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Ponto_Notavel_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ds_Ponto_Notavel_1.Location = New System.Drawing.Point(6, 64)
        Me.Txt_Ds_Ponto_Notavel_1.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel_1.Multiline = True
        Me.Txt_Ds_Ponto_Notavel_1.Name = "Txt_Ds_Ponto_Notavel_1"
        Me.Txt_Ds_Ponto_Notavel_1.ReadOnly = True
        Me.Txt_Ds_Ponto_Notavel_1.Size = New System.Drawing.Size(945, 69)
        Me.Txt_Ds_Ponto_Notavel_1.TabIndex = 10
        Me.Txt_Ds_Ponto_Notavel_1.TabStop = False
        '
        'Txt_Id_Ponto_Notavel_1
        '
        Me.Txt_Id_Ponto_Notavel_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel_1.Location = New System.Drawing.Point(112, 35)
        Me.Txt_Id_Ponto_Notavel_1.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel_1.Name = "Txt_Id_Ponto_Notavel_1"
        Me.Txt_Id_Ponto_Notavel_1.ReadOnly = True
        Me.Txt_Id_Ponto_Notavel_1.Size = New System.Drawing.Size(111, 23)
        Me.Txt_Id_Ponto_Notavel_1.TabIndex = 6
        Me.Txt_Id_Ponto_Notavel_1.TabStop = False
        Me.Txt_Id_Ponto_Notavel_1.Text = "0"
        Me.Txt_Id_Ponto_Notavel_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Tlp_Mcpse.TabIndex = 1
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
    End Sub

End Class
