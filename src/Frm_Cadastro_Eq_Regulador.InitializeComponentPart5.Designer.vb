Partial Class Frm_Cadastro_Eq_Regulador
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Me.Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(948, 238)
        Me.Tcl_Dados_Tpg_Localizacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Localizacao.Text = "Localização"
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
        'Lbl_Numero_Serie
        '
        Me.Lbl_Numero_Serie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Numero_Serie.AutoSize = True
        Me.Lbl_Numero_Serie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Numero_Serie.Location = New System.Drawing.Point(448, 214)
        Me.Lbl_Numero_Serie.Name = "Lbl_Numero_Serie"
        Me.Lbl_Numero_Serie.Size = New System.Drawing.Size(98, 15)
        Me.Lbl_Numero_Serie.TabIndex = 72
        Me.Lbl_Numero_Serie.Text = "Número de Série:"
        Me.Lbl_Numero_Serie.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Lbl_Modelo
        '
        Me.Lbl_Modelo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Modelo.AutoSize = True
        Me.Lbl_Modelo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Modelo.Location = New System.Drawing.Point(7, 214)
        Me.Lbl_Modelo.Name = "Lbl_Modelo"
        Me.Lbl_Modelo.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Modelo.TabIndex = 70
        Me.Lbl_Modelo.Text = "Modelo:"
        Me.Lbl_Modelo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Regiao
        '
        Me.Txt_Ds_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao.Location = New System.Drawing.Point(419, 152)
        Me.Txt_Ds_Regiao.MaxLength = 255
        Me.Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Me.Txt_Ds_Regiao.ReadOnly = True
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Regiao.TabIndex = 59
        Me.Txt_Ds_Regiao.TabStop = False
        '
        'Txt_Nr_Serie
        '
        Me.Txt_Nr_Serie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nr_Serie.Location = New System.Drawing.Point(552, 210)
        Me.Txt_Nr_Serie.MaxLength = 255
        Me.Txt_Nr_Serie.Name = "Txt_Nr_Serie"
        Me.Txt_Nr_Serie.Size = New System.Drawing.Size(393, 23)
        Me.Txt_Nr_Serie.TabIndex = 73
        '
        'Txt_Modelo
        '
        Me.Txt_Modelo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Modelo.Location = New System.Drawing.Point(104, 210)
        Me.Txt_Modelo.MaxLength = 255
        Me.Txt_Modelo.Name = "Txt_Modelo"
        Me.Txt_Modelo.Size = New System.Drawing.Size(341, 23)
        Me.Txt_Modelo.TabIndex = 71
        '
        'Txt_Ds_Conjunto_Eletrico
        '
        Me.Txt_Ds_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Conjunto_Eletrico.Location = New System.Drawing.Point(487, 36)
        Me.Txt_Ds_Conjunto_Eletrico.MaxLength = 255
        Me.Txt_Ds_Conjunto_Eletrico.Name = "Txt_Ds_Conjunto_Eletrico"
        Me.Txt_Ds_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Ds_Conjunto_Eletrico.Size = New System.Drawing.Size(458, 23)
        Me.Txt_Ds_Conjunto_Eletrico.TabIndex = 19
        Me.Txt_Ds_Conjunto_Eletrico.TabStop = False
        '
        'Txt_Sg_Conjunto_Eletrico
        '
        Me.Txt_Sg_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Conjunto_Eletrico.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Sg_Conjunto_Eletrico.Name = "Txt_Sg_Conjunto_Eletrico"
        Me.Txt_Sg_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Sg_Conjunto_Eletrico.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Conjunto_Eletrico.TabIndex = 18
        Me.Txt_Sg_Conjunto_Eletrico.TabStop = False
        Me.Txt_Sg_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Fabricante
        '
        Me.Txt_Sg_Fabricante.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Fabricante.Location = New System.Drawing.Point(380, 181)
        Me.Txt_Sg_Fabricante.MaxLength = 4
        Me.Txt_Sg_Fabricante.Name = "Txt_Sg_Fabricante"
        Me.Txt_Sg_Fabricante.ReadOnly = True
        Me.Txt_Sg_Fabricante.Size = New System.Drawing.Size(65, 23)
        Me.Txt_Sg_Fabricante.TabIndex = 68
        Me.Txt_Sg_Fabricante.TabStop = False
        Me.Txt_Sg_Fabricante.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Alimentador
        '
        Me.Txt_Sg_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Alimentador.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Alimentador.MaxLength = 20
        Me.Txt_Sg_Alimentador.Name = "Txt_Sg_Alimentador"
        Me.Txt_Sg_Alimentador.ReadOnly = True
        Me.Txt_Sg_Alimentador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Alimentador.TabIndex = 38
        Me.Txt_Sg_Alimentador.TabStop = False
        Me.Txt_Sg_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Fabricante
        '
        Me.Txt_Ds_Fabricante.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Fabricante.Location = New System.Drawing.Point(451, 181)
        Me.Txt_Ds_Fabricante.MaxLength = 255
        Me.Txt_Ds_Fabricante.Name = "Txt_Ds_Fabricante"
        Me.Txt_Ds_Fabricante.ReadOnly = True
        Me.Txt_Ds_Fabricante.Size = New System.Drawing.Size(494, 23)
        Me.Txt_Ds_Fabricante.TabIndex = 69
        Me.Txt_Ds_Fabricante.TabStop = False
        '
        'Txt_Id_Conjunto_Eletrico
        '
        Me.Txt_Id_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Conjunto_Eletrico.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Id_Conjunto_Eletrico.Name = "Txt_Id_Conjunto_Eletrico"
        Me.Txt_Id_Conjunto_Eletrico.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Conjunto_Eletrico.TabIndex = 11
        Me.Txt_Id_Conjunto_Eletrico.Text = "0"
        Me.Txt_Id_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Alimentador
        '
        Me.Lbl_Alimentador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Alimentador.AutoSize = True
        Me.Lbl_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Alimentador.Location = New System.Drawing.Point(7, 97)
        Me.Lbl_Alimentador.Name = "Lbl_Alimentador"
        Me.Lbl_Alimentador.Size = New System.Drawing.Size(76, 15)
        Me.Lbl_Alimentador.TabIndex = 30
        Me.Lbl_Alimentador.Text = "Alimentador:"
        Me.Lbl_Alimentador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Fabricante
        '
        Me.Txt_Id_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Fabricante.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Id_Fabricante.MaxLength = 20
        Me.Txt_Id_Fabricante.Name = "Txt_Id_Fabricante"
        Me.Txt_Id_Fabricante.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Fabricante.TabIndex = 61
        Me.Txt_Id_Fabricante.Text = "0"
        Me.Txt_Id_Fabricante.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Alimentador
        '
        Me.Txt_Ds_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Alimentador.Location = New System.Drawing.Point(487, 94)
        Me.Txt_Ds_Alimentador.MaxLength = 255
        Me.Txt_Ds_Alimentador.Name = "Txt_Ds_Alimentador"
        Me.Txt_Ds_Alimentador.ReadOnly = True
        Me.Txt_Ds_Alimentador.Size = New System.Drawing.Size(458, 23)
        Me.Txt_Ds_Alimentador.TabIndex = 39
        Me.Txt_Ds_Alimentador.TabStop = False
        '
        'Lbl_Fabricante
        '
        Me.Lbl_Fabricante.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Fabricante.AutoSize = True
        Me.Lbl_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Fabricante.Location = New System.Drawing.Point(7, 184)
        Me.Lbl_Fabricante.Name = "Lbl_Fabricante"
        Me.Lbl_Fabricante.Size = New System.Drawing.Size(65, 15)
        Me.Lbl_Fabricante.TabIndex = 60
        Me.Lbl_Fabricante.Text = "Fabricante:"
        Me.Lbl_Fabricante.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Conjunto_Eletrico
        '
        Me.Lbl_Conjunto_Eletrico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Conjunto_Eletrico.AutoSize = True
        Me.Lbl_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Conjunto_Eletrico.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Conjunto_Eletrico.Name = "Lbl_Conjunto_Eletrico"
        Me.Lbl_Conjunto_Eletrico.Size = New System.Drawing.Size(60, 15)
        Me.Lbl_Conjunto_Eletrico.TabIndex = 10
        Me.Lbl_Conjunto_Eletrico.Text = "Conjunto:"
        Me.Lbl_Conjunto_Eletrico.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Alimentador
        '
        Me.Txt_Id_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Alimentador.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Alimentador.MaxLength = 20
        Me.Txt_Id_Alimentador.Name = "Txt_Id_Alimentador"
        Me.Txt_Id_Alimentador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Alimentador.TabIndex = 31
        Me.Txt_Id_Alimentador.Text = "0"
        Me.Txt_Id_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(419, 123)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.ReadOnly = True
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(526, 23)
        Me.Txt_Ds_Proprietario.TabIndex = 49
        Me.Txt_Ds_Proprietario.TabStop = False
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
        'Lbl_Proprietario
        '
        Me.Lbl_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Proprietario.AutoSize = True
        Me.Lbl_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Proprietario.Name = "Lbl_Proprietario"
        Me.Lbl_Proprietario.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Proprietario.TabIndex = 40
        Me.Lbl_Proprietario.Text = "Proprietário:"
        Me.Lbl_Proprietario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Subestacao
        '
        Me.Txt_Sg_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Subestacao.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Subestacao.MaxLength = 20
        Me.Txt_Sg_Subestacao.Name = "Txt_Sg_Subestacao"
        Me.Txt_Sg_Subestacao.ReadOnly = True
        Me.Txt_Sg_Subestacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Subestacao.TabIndex = 28
        Me.Txt_Sg_Subestacao.TabStop = False
        Me.Txt_Sg_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Subestacao
        '
        Me.Lbl_Subestacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Subestacao.AutoSize = True
        Me.Lbl_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Subestacao.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Subestacao.Name = "Lbl_Subestacao"
        Me.Lbl_Subestacao.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_Subestacao.TabIndex = 20
        Me.Lbl_Subestacao.Text = "Subestação:"
        Me.Lbl_Subestacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Subestacao
        '
        Me.Txt_Ds_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Subestacao.Location = New System.Drawing.Point(487, 65)
        Me.Txt_Ds_Subestacao.MaxLength = 255
        Me.Txt_Ds_Subestacao.Name = "Txt_Ds_Subestacao"
        Me.Txt_Ds_Subestacao.ReadOnly = True
        Me.Txt_Ds_Subestacao.Size = New System.Drawing.Size(458, 23)
        Me.Txt_Ds_Subestacao.TabIndex = 29
        Me.Txt_Ds_Subestacao.TabStop = False
        '
        'Txt_Id_Subestacao
        '
        Me.Txt_Id_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Subestacao.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Subestacao.MaxLength = 20
        Me.Txt_Id_Subestacao.Name = "Txt_Id_Subestacao"
        Me.Txt_Id_Subestacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Subestacao.TabIndex = 21
        Me.Txt_Id_Subestacao.Text = "0"
        Me.Txt_Id_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Distribuidora
        '
        Me.Txt_Ds_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Distribuidora.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Distribuidora.MaxLength = 255
        Me.Txt_Ds_Distribuidora.Name = "Txt_Ds_Distribuidora"
        Me.Txt_Ds_Distribuidora.ReadOnly = True
        Me.Txt_Ds_Distribuidora.Size = New System.Drawing.Size(458, 23)
        Me.Txt_Ds_Distribuidora.TabIndex = 9
        Me.Txt_Ds_Distribuidora.TabStop = False
        '
        'Lbl_Distribuidora
        '
        Me.Lbl_Distribuidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Distribuidora.AutoSize = True
        Me.Lbl_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distribuidora.Location = New System.Drawing.Point(7, 10)
        Me.Lbl_Distribuidora.Name = "Lbl_Distribuidora"
        Me.Lbl_Distribuidora.Size = New System.Drawing.Size(78, 15)
        Me.Lbl_Distribuidora.TabIndex = 0
        Me.Lbl_Distribuidora.Text = "Distribuidora:"
        Me.Lbl_Distribuidora.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Distribuidora
        '
        Me.Txt_Sg_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Distribuidora.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Distribuidora.MaxLength = 30
        Me.Txt_Sg_Distribuidora.Name = "Txt_Sg_Distribuidora"
        Me.Txt_Sg_Distribuidora.ReadOnly = True
        Me.Txt_Sg_Distribuidora.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Distribuidora.TabIndex = 8
        Me.Txt_Sg_Distribuidora.TabStop = False
        '
        'Txt_Id_Distribuidora
        '
        Me.Txt_Id_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Distribuidora.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Distribuidora.MaxLength = 20
        Me.Txt_Id_Distribuidora.Name = "Txt_Id_Distribuidora"
        Me.Txt_Id_Distribuidora.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Distribuidora.TabIndex = 1
        Me.Txt_Id_Distribuidora.Text = "0"
        Me.Txt_Id_Distribuidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_MCPSE
        '
        Me.Tcl_Dados_Tpg_MCPSE.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Btn_Refresh_Mcpse)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Dtp_Dt_Desativacao)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Dt_Desativacao)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Dtp_Dt_Imobilizacao)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Dt_Imobilizacao)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Sc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Sc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Sc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Uar)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Uar)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Uar)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A6)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A6)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A6)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A5)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A5)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A5)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A4)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A4)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A4)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A3)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A3)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A3)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A2)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A2)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A2)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A1)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A1)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A1)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Tuc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Tuc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Tuc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Cm)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Cm)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Cm)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Ti)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ti)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Ti)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Odi)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Odi)
        Me.Tcl_Dados_Tpg_MCPSE.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_MCPSE.Name = "Tcl_Dados_Tpg_MCPSE"
        Me.Tcl_Dados_Tpg_MCPSE.Size = New System.Drawing.Size(948, 238)
        Me.Tcl_Dados_Tpg_MCPSE.TabIndex = 4
        Me.Tcl_Dados_Tpg_MCPSE.Text = "Contábil"
        '
        'Dtp_Dt_Desativacao
        '
        Me.Dtp_Dt_Desativacao.Enabled = False
        Me.Dtp_Dt_Desativacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Desativacao.Location = New System.Drawing.Point(99, 180)
        Me.Dtp_Dt_Desativacao.Name = "Dtp_Dt_Desativacao"
        Me.Dtp_Dt_Desativacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Desativacao.TabIndex = 59
        '
        'Lbl_Dt_Desativacao
        '
        Me.Lbl_Dt_Desativacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Desativacao.AutoSize = True
        Me.Lbl_Dt_Desativacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Desativacao.Location = New System.Drawing.Point(7, 184)
        Me.Lbl_Dt_Desativacao.Name = "Lbl_Dt_Desativacao"
        Me.Lbl_Dt_Desativacao.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Dt_Desativacao.TabIndex = 58
        Me.Lbl_Dt_Desativacao.Text = "Desativação:"
        Me.Lbl_Dt_Desativacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Imobilizacao
        '
        Me.Dtp_Dt_Imobilizacao.Enabled = False
        Me.Dtp_Dt_Imobilizacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Imobilizacao.Location = New System.Drawing.Point(99, 151)
        Me.Dtp_Dt_Imobilizacao.Name = "Dtp_Dt_Imobilizacao"
        Me.Dtp_Dt_Imobilizacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Imobilizacao.TabIndex = 57
        '
        'Lbl_Dt_Imobilizacao
        '
        Me.Lbl_Dt_Imobilizacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Imobilizacao.AutoSize = True
        Me.Lbl_Dt_Imobilizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Imobilizacao.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Dt_Imobilizacao.Name = "Lbl_Dt_Imobilizacao"
        Me.Lbl_Dt_Imobilizacao.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Dt_Imobilizacao.TabIndex = 56
        Me.Lbl_Dt_Imobilizacao.Text = "Imobilizacao:"
        Me.Lbl_Dt_Imobilizacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Sc
        '
        Me.Txt_Ds_Sc.Location = New System.Drawing.Point(99, 93)
        Me.Txt_Ds_Sc.MaxLength = 255
        Me.Txt_Ds_Sc.Name = "Txt_Ds_Sc"
        Me.Txt_Ds_Sc.ReadOnly = True
        Me.Txt_Ds_Sc.Size = New System.Drawing.Size(335, 23)
        Me.Txt_Ds_Sc.TabIndex = 52
        Me.Txt_Ds_Sc.TabStop = False
        '
        'Txt_Sc
        '
        Me.Txt_Sc.Location = New System.Drawing.Point(47, 93)
        Me.Txt_Sc.MaxLength = 2
        Me.Txt_Sc.Name = "Txt_Sc"
        Me.Txt_Sc.ReadOnly = True
        Me.Txt_Sc.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Sc.TabIndex = 51
        Me.Txt_Sc.TabStop = False
        Me.Txt_Sc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Sc
        '
        Me.Lbl_Sc.AutoSize = True
        Me.Lbl_Sc.Location = New System.Drawing.Point(7, 97)
        Me.Lbl_Sc.Name = "Lbl_Sc"
        Me.Lbl_Sc.Size = New System.Drawing.Size(30, 15)
        Me.Lbl_Sc.TabIndex = 50
        Me.Lbl_Sc.Text = "S.C.:"
        '
        'Txt_Ds_Uar
        '
        Me.Txt_Ds_Uar.Location = New System.Drawing.Point(99, 122)
        Me.Txt_Ds_Uar.MaxLength = 255
        Me.Txt_Ds_Uar.Name = "Txt_Ds_Uar"
        Me.Txt_Ds_Uar.ReadOnly = True
        Me.Txt_Ds_Uar.Size = New System.Drawing.Size(335, 23)
        Me.Txt_Ds_Uar.TabIndex = 55
        Me.Txt_Ds_Uar.TabStop = False
        '
        'Txt_Uar
        '
        Me.Txt_Uar.Location = New System.Drawing.Point(47, 122)
        Me.Txt_Uar.MaxLength = 6
        Me.Txt_Uar.Name = "Txt_Uar"
        Me.Txt_Uar.ReadOnly = True
        Me.Txt_Uar.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Uar.TabIndex = 54
        Me.Txt_Uar.TabStop = False
        Me.Txt_Uar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Uar
        '
        Me.Lbl_Uar.AutoSize = True
        Me.Lbl_Uar.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Uar.Name = "Lbl_Uar"
        Me.Lbl_Uar.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Uar.TabIndex = 53
        Me.Lbl_Uar.Text = "UAR:"
        '
        'Txt_Ds_A6
        '
        Me.Txt_Ds_A6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A6.Location = New System.Drawing.Point(521, 180)
        Me.Txt_Ds_A6.MaxLength = 255
        Me.Txt_Ds_A6.Name = "Txt_Ds_A6"
        Me.Txt_Ds_A6.ReadOnly = True
        Me.Txt_Ds_A6.Size = New System.Drawing.Size(417, 23)
        Me.Txt_Ds_A6.TabIndex = 77
        Me.Txt_Ds_A6.TabStop = False
        '
        'Txt_A6
        '
        Me.Txt_A6.Location = New System.Drawing.Point(480, 180)
        Me.Txt_A6.MaxLength = 2
        Me.Txt_A6.Name = "Txt_A6"
        Me.Txt_A6.ReadOnly = True
        Me.Txt_A6.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A6.TabIndex = 76
        Me.Txt_A6.TabStop = False
        Me.Txt_A6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A6
        '
        Me.Lbl_A6.AutoSize = True
        Me.Lbl_A6.Location = New System.Drawing.Point(450, 184)
        Me.Lbl_A6.Name = "Lbl_A6"
        Me.Lbl_A6.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A6.TabIndex = 75
        Me.Lbl_A6.Text = "A6:"
        '
        'Txt_Ds_A5
        '
        Me.Txt_Ds_A5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A5.Location = New System.Drawing.Point(521, 151)
        Me.Txt_Ds_A5.MaxLength = 255
        Me.Txt_Ds_A5.Name = "Txt_Ds_A5"
        Me.Txt_Ds_A5.ReadOnly = True
        Me.Txt_Ds_A5.Size = New System.Drawing.Size(417, 23)
        Me.Txt_Ds_A5.TabIndex = 74
        Me.Txt_Ds_A5.TabStop = False
        '
        'Txt_A5
        '
        Me.Txt_A5.Location = New System.Drawing.Point(480, 151)
        Me.Txt_A5.MaxLength = 2
        Me.Txt_A5.Name = "Txt_A5"
        Me.Txt_A5.ReadOnly = True
        Me.Txt_A5.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A5.TabIndex = 73
        Me.Txt_A5.TabStop = False
        Me.Txt_A5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A5
        '
        Me.Lbl_A5.AutoSize = True
        Me.Lbl_A5.Location = New System.Drawing.Point(450, 155)
        Me.Lbl_A5.Name = "Lbl_A5"
        Me.Lbl_A5.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A5.TabIndex = 72
        Me.Lbl_A5.Text = "A5:"
        '
        'Txt_Ds_A4
        '
        Me.Txt_Ds_A4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A4.Location = New System.Drawing.Point(521, 122)
        Me.Txt_Ds_A4.MaxLength = 255
        Me.Txt_Ds_A4.Name = "Txt_Ds_A4"
        Me.Txt_Ds_A4.ReadOnly = True
        Me.Txt_Ds_A4.Size = New System.Drawing.Size(417, 23)
        Me.Txt_Ds_A4.TabIndex = 71
        Me.Txt_Ds_A4.TabStop = False
        '
        'Txt_A4
        '
        Me.Txt_A4.Location = New System.Drawing.Point(480, 122)
        Me.Txt_A4.MaxLength = 2
        Me.Txt_A4.Name = "Txt_A4"
        Me.Txt_A4.ReadOnly = True
        Me.Txt_A4.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A4.TabIndex = 70
        Me.Txt_A4.TabStop = False
        Me.Txt_A4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A4
        '
        Me.Lbl_A4.AutoSize = True
        Me.Lbl_A4.Location = New System.Drawing.Point(450, 126)
        Me.Lbl_A4.Name = "Lbl_A4"
        Me.Lbl_A4.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A4.TabIndex = 69
        Me.Lbl_A4.Text = "A4:"
        '
        'Txt_Ds_A3
        '
        Me.Txt_Ds_A3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A3.Location = New System.Drawing.Point(521, 93)
        Me.Txt_Ds_A3.MaxLength = 255
        Me.Txt_Ds_A3.Name = "Txt_Ds_A3"
        Me.Txt_Ds_A3.ReadOnly = True
        Me.Txt_Ds_A3.Size = New System.Drawing.Size(417, 23)
        Me.Txt_Ds_A3.TabIndex = 68
        Me.Txt_Ds_A3.TabStop = False
        '
        'Txt_A3
        '
        Me.Txt_A3.Location = New System.Drawing.Point(480, 93)
        Me.Txt_A3.MaxLength = 2
        Me.Txt_A3.Name = "Txt_A3"
        Me.Txt_A3.ReadOnly = True
        Me.Txt_A3.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A3.TabIndex = 67
        Me.Txt_A3.TabStop = False
        Me.Txt_A3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A3
        '
        Me.Lbl_A3.AutoSize = True
        Me.Lbl_A3.Location = New System.Drawing.Point(450, 97)
        Me.Lbl_A3.Name = "Lbl_A3"
        Me.Lbl_A3.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A3.TabIndex = 66
        Me.Lbl_A3.Text = "A3:"
        '
        'Txt_Ds_A2
        '
        Me.Txt_Ds_A2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A2.Location = New System.Drawing.Point(521, 64)
        Me.Txt_Ds_A2.MaxLength = 255
        Me.Txt_Ds_A2.Name = "Txt_Ds_A2"
        Me.Txt_Ds_A2.ReadOnly = True
        Me.Txt_Ds_A2.Size = New System.Drawing.Size(417, 23)
        Me.Txt_Ds_A2.TabIndex = 65
        Me.Txt_Ds_A2.TabStop = False
        '
        'Txt_A2
        '
        Me.Txt_A2.Location = New System.Drawing.Point(480, 64)
        Me.Txt_A2.MaxLength = 2
        Me.Txt_A2.Name = "Txt_A2"
        Me.Txt_A2.ReadOnly = True
        Me.Txt_A2.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A2.TabIndex = 64
        Me.Txt_A2.TabStop = False
        Me.Txt_A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A2
        '
        Me.Lbl_A2.AutoSize = True
        Me.Lbl_A2.Location = New System.Drawing.Point(450, 68)
        Me.Lbl_A2.Name = "Lbl_A2"
        Me.Lbl_A2.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A2.TabIndex = 63
        Me.Lbl_A2.Text = "A2:"
        '
        'Txt_Ds_A1
        '
        Me.Txt_Ds_A1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A1.Location = New System.Drawing.Point(521, 35)
        Me.Txt_Ds_A1.MaxLength = 255
        Me.Txt_Ds_A1.Name = "Txt_Ds_A1"
        Me.Txt_Ds_A1.ReadOnly = True
        Me.Txt_Ds_A1.Size = New System.Drawing.Size(417, 23)
        Me.Txt_Ds_A1.TabIndex = 62
        Me.Txt_Ds_A1.TabStop = False
        '
        'Txt_A1
        '
        Me.Txt_A1.Location = New System.Drawing.Point(480, 35)
        Me.Txt_A1.MaxLength = 2
        Me.Txt_A1.Name = "Txt_A1"
        Me.Txt_A1.ReadOnly = True
        Me.Txt_A1.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A1.TabIndex = 61
        Me.Txt_A1.TabStop = False
        Me.Txt_A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A1
        '
        Me.Lbl_A1.AutoSize = True
        Me.Lbl_A1.Location = New System.Drawing.Point(450, 39)
        Me.Lbl_A1.Name = "Lbl_A1"
        Me.Lbl_A1.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A1.TabIndex = 60
        Me.Lbl_A1.Text = "A1:"
        '
        'Txt_Ds_Tuc
        '
        Me.Txt_Ds_Tuc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tuc.Location = New System.Drawing.Point(99, 6)
        Me.Txt_Ds_Tuc.MaxLength = 255
        Me.Txt_Ds_Tuc.Name = "Txt_Ds_Tuc"
        Me.Txt_Ds_Tuc.ReadOnly = True
        Me.Txt_Ds_Tuc.Size = New System.Drawing.Size(757, 23)
        Me.Txt_Ds_Tuc.TabIndex = 41
        Me.Txt_Ds_Tuc.TabStop = False
        '
        'Txt_Tuc
        '
        Me.Txt_Tuc.Location = New System.Drawing.Point(47, 6)
        Me.Txt_Tuc.MaxLength = 3
        Me.Txt_Tuc.Name = "Txt_Tuc"
        Me.Txt_Tuc.ReadOnly = True
        Me.Txt_Tuc.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Tuc.TabIndex = 40
        Me.Txt_Tuc.TabStop = False
        Me.Txt_Tuc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tuc
        '
        Me.Lbl_Tuc.AutoSize = True
        Me.Lbl_Tuc.Location = New System.Drawing.Point(7, 10)
        Me.Lbl_Tuc.Name = "Lbl_Tuc"
        Me.Lbl_Tuc.Size = New System.Drawing.Size(32, 15)
        Me.Lbl_Tuc.TabIndex = 39
        Me.Lbl_Tuc.Text = "TUC:"
        '
        'Txt_Ds_Cm
        '
        Me.Txt_Ds_Cm.Location = New System.Drawing.Point(99, 35)
        Me.Txt_Ds_Cm.MaxLength = 255
        Me.Txt_Ds_Cm.Name = "Txt_Ds_Cm"
        Me.Txt_Ds_Cm.ReadOnly = True
        Me.Txt_Ds_Cm.Size = New System.Drawing.Size(335, 23)
        Me.Txt_Ds_Cm.TabIndex = 46
        Me.Txt_Ds_Cm.TabStop = False
        '
        'Txt_Cm
        '
        Me.Txt_Cm.Location = New System.Drawing.Point(47, 35)
        Me.Txt_Cm.MaxLength = 3
        Me.Txt_Cm.Name = "Txt_Cm"
        Me.Txt_Cm.ReadOnly = True
        Me.Txt_Cm.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Cm.TabIndex = 45
        Me.Txt_Cm.TabStop = False
        Me.Txt_Cm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Cm
        '
        Me.Lbl_Cm.AutoSize = True
        Me.Lbl_Cm.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Cm.Name = "Lbl_Cm"
        Me.Lbl_Cm.Size = New System.Drawing.Size(29, 15)
        Me.Lbl_Cm.TabIndex = 44
        Me.Lbl_Cm.Text = "CM:"
        '
        'Txt_Ds_Ti
        '
        Me.Txt_Ds_Ti.Location = New System.Drawing.Point(99, 64)
        Me.Txt_Ds_Ti.MaxLength = 255
        Me.Txt_Ds_Ti.Name = "Txt_Ds_Ti"
        Me.Txt_Ds_Ti.ReadOnly = True
        Me.Txt_Ds_Ti.Size = New System.Drawing.Size(335, 23)
        Me.Txt_Ds_Ti.TabIndex = 49
        Me.Txt_Ds_Ti.TabStop = False
        '
        'Txt_Ti
        '
        Me.Txt_Ti.Location = New System.Drawing.Point(47, 64)
        Me.Txt_Ti.MaxLength = 2
        Me.Txt_Ti.Name = "Txt_Ti"
        Me.Txt_Ti.ReadOnly = True
        Me.Txt_Ti.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Ti.TabIndex = 48
        Me.Txt_Ti.TabStop = False
        Me.Txt_Ti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ti
        '
        Me.Lbl_Ti.AutoSize = True
        Me.Lbl_Ti.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Ti.Name = "Lbl_Ti"
        Me.Lbl_Ti.Size = New System.Drawing.Size(19, 15)
        Me.Lbl_Ti.TabIndex = 47
        Me.Lbl_Ti.Text = "TI:"
        '
        'Txt_Odi
        '
        Me.Txt_Odi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Odi.Location = New System.Drawing.Point(892, 6)
        Me.Txt_Odi.MaxLength = 99
        Me.Txt_Odi.Name = "Txt_Odi"
        Me.Txt_Odi.ReadOnly = True
        Me.Txt_Odi.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Odi.TabIndex = 43
        Me.Txt_Odi.TabStop = False
        '
        'Lbl_Odi
        '
        Me.Lbl_Odi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Odi.AutoSize = True
        Me.Lbl_Odi.Location = New System.Drawing.Point(862, 10)
        Me.Lbl_Odi.Name = "Lbl_Odi"
        Me.Lbl_Odi.Size = New System.Drawing.Size(30, 15)
        Me.Lbl_Odi.TabIndex = 42
        Me.Lbl_Odi.Text = "ODI:"
        '
        'Frm_Cadastro_Eq_Regulador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(969, 435)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Eq_Regulador"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Equipamento Regulador"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.PerformLayout()
        Me.Tcl_Dados_Tpg_Faseamento.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Faseamento.PerformLayout()
        Me.Tcl_Dados_Tpg_Outros.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Outros.PerformLayout()
        Me.Tcl_Dados_Tpg_Localizacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Localizacao.PerformLayout()
        Me.Tcl_Dados_Tpg_MCPSE.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_MCPSE.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
