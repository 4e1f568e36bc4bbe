Partial Public Class Frm_Cadastro_Conjunto_Medicao
    Inherits System.Windows.Forms.Form

#Region " Auxíliares "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Localiza_Proprietario)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ult_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Pri_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Prox_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ant_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Cadastro_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Localiza_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Tcl_Dados_Tpg_Localizacao.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(947, 245)
        Tcl_Dados_Tpg_Localizacao.TabIndex = 2
        Tcl_Dados_Tpg_Localizacao.Text = "Localização"
        '
        'Lbl_Nr_Serie
        '
        Lbl_Nr_Serie.AutoSize = True
        Lbl_Nr_Serie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Nr_Serie.Location = New System.Drawing.Point(448, 214)
        Lbl_Nr_Serie.Name = "Lbl_Nr_Serie"
        Lbl_Nr_Serie.Size = New System.Drawing.Size(98, 15)
        Lbl_Nr_Serie.TabIndex = 72
        Lbl_Nr_Serie.Text = "Número de Série:"
        Lbl_Nr_Serie.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Modelo
        '
        Lbl_Modelo.AutoSize = True
        Lbl_Modelo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Modelo.Location = New System.Drawing.Point(7, 214)
        Lbl_Modelo.Name = "Lbl_Modelo"
        Lbl_Modelo.Size = New System.Drawing.Size(51, 15)
        Lbl_Modelo.TabIndex = 70
        Lbl_Modelo.Text = "Modelo:"
        Lbl_Modelo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Nr_Serie
        '
        Txt_Nr_Serie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Nr_Serie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Nr_Serie.Location = New System.Drawing.Point(552, 210)
        Txt_Nr_Serie.MaxLength = 255
        Txt_Nr_Serie.Name = "Txt_Nr_Serie"
        Txt_Nr_Serie.Size = New System.Drawing.Size(386, 23)
        Txt_Nr_Serie.TabIndex = 73
        '
        'Txt_Modelo
        '
        Txt_Modelo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Modelo.Location = New System.Drawing.Point(104, 210)
        Txt_Modelo.MaxLength = 255
        Txt_Modelo.Name = "Txt_Modelo"
        Txt_Modelo.Size = New System.Drawing.Size(341, 23)
        Txt_Modelo.TabIndex = 71
        '
        'Txt_Sg_Fabricante
        '
        Txt_Sg_Fabricante.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Fabricante.Location = New System.Drawing.Point(380, 181)
        Txt_Sg_Fabricante.MaxLength = 4
        Txt_Sg_Fabricante.Name = "Txt_Sg_Fabricante"
        Txt_Sg_Fabricante.ReadOnly = True
        Txt_Sg_Fabricante.Size = New System.Drawing.Size(65, 23)
        Txt_Sg_Fabricante.TabIndex = 68
        Txt_Sg_Fabricante.TabStop = False
        Txt_Sg_Fabricante.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Fabricante
        '
        Txt_Ds_Fabricante.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Fabricante.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Fabricante.Location = New System.Drawing.Point(451, 181)
        Txt_Ds_Fabricante.MaxLength = 255
        Txt_Ds_Fabricante.Name = "Txt_Ds_Fabricante"
        Txt_Ds_Fabricante.ReadOnly = True
        Txt_Ds_Fabricante.Size = New System.Drawing.Size(487, 23)
        Txt_Ds_Fabricante.TabIndex = 69
        Txt_Ds_Fabricante.TabStop = False
        '
        'Txt_Id_Fabricante
        '
        Txt_Id_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Fabricante.Location = New System.Drawing.Point(104, 181)
        Txt_Id_Fabricante.MaxLength = 20
        Txt_Id_Fabricante.Name = "Txt_Id_Fabricante"
        Txt_Id_Fabricante.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Fabricante.TabIndex = 61
        Txt_Id_Fabricante.Text = "0"
        Txt_Id_Fabricante.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Fabricante
        '
        Lbl_Fabricante.AutoSize = True
        Lbl_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Fabricante.Location = New System.Drawing.Point(7, 184)
        Lbl_Fabricante.Name = "Lbl_Fabricante"
        Lbl_Fabricante.Size = New System.Drawing.Size(65, 15)
        Lbl_Fabricante.TabIndex = 60
        Lbl_Fabricante.Text = "Fabricante:"
        Lbl_Fabricante.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Instalacao
        '
        Txt_Id_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Instalacao.Location = New System.Drawing.Point(104, 152)
        Txt_Id_Tipo_Instalacao.MaxLength = 20
        Txt_Id_Tipo_Instalacao.Name = "Txt_Id_Tipo_Instalacao"
        Txt_Id_Tipo_Instalacao.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Instalacao.TabIndex = 51
        Txt_Id_Tipo_Instalacao.Text = "0"
        Txt_Id_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Instalacao
        '
        Txt_Ds_Tipo_Instalacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Instalacao.Location = New System.Drawing.Point(487, 152)
        Txt_Ds_Tipo_Instalacao.MaxLength = 255
        Txt_Ds_Tipo_Instalacao.Name = "Txt_Ds_Tipo_Instalacao"
        Txt_Ds_Tipo_Instalacao.ReadOnly = True
        Txt_Ds_Tipo_Instalacao.Size = New System.Drawing.Size(452, 23)
        Txt_Ds_Tipo_Instalacao.TabIndex = 59
        Txt_Ds_Tipo_Instalacao.TabStop = False
        '
        'Lbl_Tipo_Instalacao
        '
        Lbl_Tipo_Instalacao.AutoSize = True
        Lbl_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Instalacao.Location = New System.Drawing.Point(7, 155)
        Lbl_Tipo_Instalacao.Name = "Lbl_Tipo_Instalacao"
        Lbl_Tipo_Instalacao.Size = New System.Drawing.Size(89, 15)
        Lbl_Tipo_Instalacao.TabIndex = 50
        Lbl_Tipo_Instalacao.Text = "Tipo Instalação:"
        Lbl_Tipo_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Instalacao
        '
        Txt_Sg_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Instalacao.Location = New System.Drawing.Point(380, 152)
        Txt_Sg_Tipo_Instalacao.MaxLength = 15
        Txt_Sg_Tipo_Instalacao.Name = "Txt_Sg_Tipo_Instalacao"
        Txt_Sg_Tipo_Instalacao.ReadOnly = True
        Txt_Sg_Tipo_Instalacao.Size = New System.Drawing.Size(101, 23)
        Txt_Sg_Tipo_Instalacao.TabIndex = 58
        Txt_Sg_Tipo_Instalacao.TabStop = False
        Txt_Sg_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Regiao
        '
        Lbl_Regiao.AutoSize = True
        Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Regiao.Location = New System.Drawing.Point(7, 126)
        Lbl_Regiao.Name = "Lbl_Regiao"
        Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Lbl_Regiao.TabIndex = 40
        Lbl_Regiao.Text = "Região:"
        Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Regiao
        '
        Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Regiao.Location = New System.Drawing.Point(104, 123)
        Txt_Id_Regiao.MaxLength = 20
        Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Regiao.TabIndex = 41
        Txt_Id_Regiao.Text = "0"
        Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Regiao
        '
        Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Regiao.Location = New System.Drawing.Point(380, 123)
        Txt_Sg_Regiao.MaxLength = 2
        Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Txt_Sg_Regiao.ReadOnly = True
        Txt_Sg_Regiao.Size = New System.Drawing.Size(33, 23)
        Txt_Sg_Regiao.TabIndex = 48
        Txt_Sg_Regiao.TabStop = False
        Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Regiao
        '
        Txt_Ds_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Regiao.Location = New System.Drawing.Point(419, 123)
        Txt_Ds_Regiao.MaxLength = 255
        Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Txt_Ds_Regiao.ReadOnly = True
        Txt_Ds_Regiao.Size = New System.Drawing.Size(520, 23)
        Txt_Ds_Regiao.TabIndex = 49
        Txt_Ds_Regiao.TabStop = False
        '
        'Txt_Ds_Conjunto_Eletrico
        '
        Txt_Ds_Conjunto_Eletrico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Conjunto_Eletrico.Location = New System.Drawing.Point(487, 7)
        Txt_Ds_Conjunto_Eletrico.MaxLength = 255
        Txt_Ds_Conjunto_Eletrico.Name = "Txt_Ds_Conjunto_Eletrico"
        Txt_Ds_Conjunto_Eletrico.ReadOnly = True
        Txt_Ds_Conjunto_Eletrico.Size = New System.Drawing.Size(451, 23)
        Txt_Ds_Conjunto_Eletrico.TabIndex = 9
        Txt_Ds_Conjunto_Eletrico.TabStop = False
        '
        'Txt_Sg_Conjunto_Eletrico
        '
        Txt_Sg_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Conjunto_Eletrico.Location = New System.Drawing.Point(380, 7)
        Txt_Sg_Conjunto_Eletrico.MaxLength = 20
        Txt_Sg_Conjunto_Eletrico.Name = "Txt_Sg_Conjunto_Eletrico"
        Txt_Sg_Conjunto_Eletrico.ReadOnly = True
        Txt_Sg_Conjunto_Eletrico.Size = New System.Drawing.Size(101, 23)
        Txt_Sg_Conjunto_Eletrico.TabIndex = 8
        Txt_Sg_Conjunto_Eletrico.TabStop = False
        Txt_Sg_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Alimentador
        '
        Txt_Sg_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Alimentador.Location = New System.Drawing.Point(380, 65)
        Txt_Sg_Alimentador.MaxLength = 20
        Txt_Sg_Alimentador.Name = "Txt_Sg_Alimentador"
        Txt_Sg_Alimentador.ReadOnly = True
        Txt_Sg_Alimentador.Size = New System.Drawing.Size(101, 23)
        Txt_Sg_Alimentador.TabIndex = 28
        Txt_Sg_Alimentador.TabStop = False
        Txt_Sg_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Conjunto_Eletrico
        '
        Txt_Id_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Conjunto_Eletrico.Location = New System.Drawing.Point(104, 7)
        Txt_Id_Conjunto_Eletrico.MaxLength = 20
        Txt_Id_Conjunto_Eletrico.Name = "Txt_Id_Conjunto_Eletrico"
        Txt_Id_Conjunto_Eletrico.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Conjunto_Eletrico.TabIndex = 1
        Txt_Id_Conjunto_Eletrico.Text = "0"
        Txt_Id_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Alimentador
        '
        Lbl_Alimentador.AutoSize = True
        Lbl_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Alimentador.Location = New System.Drawing.Point(7, 68)
        Lbl_Alimentador.Name = "Lbl_Alimentador"
        Lbl_Alimentador.Size = New System.Drawing.Size(76, 15)
        Lbl_Alimentador.TabIndex = 20
        Lbl_Alimentador.Text = "Alimentador:"
        Lbl_Alimentador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Alimentador
        '
        Txt_Ds_Alimentador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Alimentador.Location = New System.Drawing.Point(487, 65)
        Txt_Ds_Alimentador.MaxLength = 255
        Txt_Ds_Alimentador.Name = "Txt_Ds_Alimentador"
        Txt_Ds_Alimentador.ReadOnly = True
        Txt_Ds_Alimentador.Size = New System.Drawing.Size(451, 23)
        Txt_Ds_Alimentador.TabIndex = 29
        Txt_Ds_Alimentador.TabStop = False
        '
        'Lbl_Conjunto_Eletrico
        '
        Lbl_Conjunto_Eletrico.AutoSize = True
        Lbl_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Conjunto_Eletrico.Location = New System.Drawing.Point(7, 11)
        Lbl_Conjunto_Eletrico.Name = "Lbl_Conjunto_Eletrico"
        Lbl_Conjunto_Eletrico.Size = New System.Drawing.Size(60, 15)
        Lbl_Conjunto_Eletrico.TabIndex = 0
        Lbl_Conjunto_Eletrico.Text = "Conjunto:"
        Lbl_Conjunto_Eletrico.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Alimentador
        '
        Txt_Id_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Alimentador.Location = New System.Drawing.Point(104, 65)
        Txt_Id_Alimentador.MaxLength = 20
        Txt_Id_Alimentador.Name = "Txt_Id_Alimentador"
        Txt_Id_Alimentador.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Alimentador.TabIndex = 21
        Txt_Id_Alimentador.Text = "0"
        Txt_Id_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Proprietario
        '
        Txt_Sg_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Proprietario.Location = New System.Drawing.Point(380, 94)
        Txt_Sg_Proprietario.MaxLength = 2
        Txt_Sg_Proprietario.Name = "Txt_Sg_Proprietario"
        Txt_Sg_Proprietario.ReadOnly = True
        Txt_Sg_Proprietario.Size = New System.Drawing.Size(33, 23)
        Txt_Sg_Proprietario.TabIndex = 38
        Txt_Sg_Proprietario.TabStop = False
        Txt_Sg_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Proprietario
        '
        Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Proprietario.Location = New System.Drawing.Point(419, 94)
        Txt_Ds_Proprietario.MaxLength = 255
        Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Txt_Ds_Proprietario.ReadOnly = True
        Txt_Ds_Proprietario.Size = New System.Drawing.Size(519, 23)
        Txt_Ds_Proprietario.TabIndex = 39
        Txt_Ds_Proprietario.TabStop = False
        '
        'Txt_Id_Proprietario
        '
        Txt_Id_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Proprietario.Location = New System.Drawing.Point(104, 94)
        Txt_Id_Proprietario.MaxLength = 20
        Txt_Id_Proprietario.Name = "Txt_Id_Proprietario"
        Txt_Id_Proprietario.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Proprietario.TabIndex = 31
        Txt_Id_Proprietario.Text = "0"
        Txt_Id_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Proprietario
        '
        Lbl_Proprietario.AutoSize = True
        Lbl_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Proprietario.Location = New System.Drawing.Point(7, 97)
        Lbl_Proprietario.Name = "Lbl_Proprietario"
        Lbl_Proprietario.Size = New System.Drawing.Size(72, 15)
        Lbl_Proprietario.TabIndex = 30
        Lbl_Proprietario.Text = "Proprietário:"
        Lbl_Proprietario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Subestacao
        '
        Txt_Sg_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Subestacao.Location = New System.Drawing.Point(380, 36)
        Txt_Sg_Subestacao.MaxLength = 20
        Txt_Sg_Subestacao.Name = "Txt_Sg_Subestacao"
        Txt_Sg_Subestacao.ReadOnly = True
        Txt_Sg_Subestacao.Size = New System.Drawing.Size(101, 23)
        Txt_Sg_Subestacao.TabIndex = 18
        Txt_Sg_Subestacao.TabStop = False
        Txt_Sg_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Subestacao
        '
        Lbl_Subestacao.AutoSize = True
        Lbl_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Subestacao.Location = New System.Drawing.Point(7, 39)
        Lbl_Subestacao.Name = "Lbl_Subestacao"
        Lbl_Subestacao.Size = New System.Drawing.Size(70, 15)
        Lbl_Subestacao.TabIndex = 10
        Lbl_Subestacao.Text = "Subestação:"
        Lbl_Subestacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Subestacao
        '
        Txt_Ds_Subestacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Subestacao.Location = New System.Drawing.Point(487, 36)
        Txt_Ds_Subestacao.MaxLength = 255
        Txt_Ds_Subestacao.Name = "Txt_Ds_Subestacao"
        Txt_Ds_Subestacao.ReadOnly = True
        Txt_Ds_Subestacao.Size = New System.Drawing.Size(451, 23)
        Txt_Ds_Subestacao.TabIndex = 19
        Txt_Ds_Subestacao.TabStop = False
        '
        'Txt_Id_Subestacao
        '
        Txt_Id_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Subestacao.Location = New System.Drawing.Point(104, 36)
        Txt_Id_Subestacao.MaxLength = 20
        Txt_Id_Subestacao.Name = "Txt_Id_Subestacao"
        Txt_Id_Subestacao.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Subestacao.TabIndex = 11
        Txt_Id_Subestacao.Text = "0"
        Txt_Id_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Coordenadas
        '
        Tcl_Dados_Tpg_Coordenadas.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_Texto)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_Arquivo_Simbologia)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_F_Nox)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_F_Nox)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_F_Noy)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_F_Noy)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_Posicao)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_Posicao)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_Sg_Ponto_Notavel)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_Ponto_Notavel)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_Ds_Ponto_Notavel)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_Id_Ponto_Notavel)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_T_Fixar)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_D_Fixar)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_T_Angulo)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_D_Angulo)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_T_Noy)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_T_Noy)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_T_Nox)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_T_Nox)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_D_Noy)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_D_Noy)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_D_Nox)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_D_Nox)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_Angulo_Texto)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_Fixar_Texto)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_Angulo_Desenho)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_Fixar_Desenho)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_No_Fonte)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_No_Texto)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_No_Desenho)
        Tcl_Dados_Tpg_Coordenadas.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_Coordenadas.Name = "Tcl_Dados_Tpg_Coordenadas"
        Tcl_Dados_Tpg_Coordenadas.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_Coordenadas.Size = New System.Drawing.Size(947, 245)
        Tcl_Dados_Tpg_Coordenadas.TabIndex = 3
        Tcl_Dados_Tpg_Coordenadas.Text = "Coordenadas"
        '
        'Txt_Texto
        '
        Txt_Texto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Texto.BackColor = System.Drawing.SystemColors.Control
        Txt_Texto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Texto.Location = New System.Drawing.Point(693, 184)
        Txt_Texto.MaxLength = 255
        Txt_Texto.Name = "Txt_Texto"
        Txt_Texto.ReadOnly = True
        Txt_Texto.Size = New System.Drawing.Size(246, 23)
        Txt_Texto.TabIndex = 29
        Txt_Texto.TabStop = False
        '
        'Txt_Arquivo_Simbologia
        '
        Txt_Arquivo_Simbologia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Arquivo_Simbologia.Location = New System.Drawing.Point(693, 213)
        Txt_Arquivo_Simbologia.Name = "Txt_Arquivo_Simbologia"
        Txt_Arquivo_Simbologia.ReadOnly = True
        Txt_Arquivo_Simbologia.Size = New System.Drawing.Size(245, 23)
        Txt_Arquivo_Simbologia.TabIndex = 30
        Txt_Arquivo_Simbologia.TabStop = False
        '
        'Txt_F_Nox
        '
        Txt_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_F_Nox.Location = New System.Drawing.Point(112, 7)
        Txt_F_Nox.MaxLength = 20
        Txt_F_Nox.Name = "Txt_F_Nox"
        Txt_F_Nox.Size = New System.Drawing.Size(111, 23)
        Txt_F_Nox.TabIndex = 2
        Txt_F_Nox.Text = "0,000"
        Txt_F_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_F_Nox
        '
        Lbl_F_Nox.AutoSize = True
        Lbl_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_F_Nox.Location = New System.Drawing.Point(89, 11)
        Lbl_F_Nox.Name = "Lbl_F_Nox"
        Lbl_F_Nox.Size = New System.Drawing.Size(17, 15)
        Lbl_F_Nox.TabIndex = 1
        Lbl_F_Nox.Text = "X:"
        Lbl_F_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_F_Noy
        '
        Lbl_F_Noy.AutoSize = True
        Lbl_F_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_F_Noy.Location = New System.Drawing.Point(232, 11)
        Lbl_F_Noy.Name = "Lbl_F_Noy"
        Lbl_F_Noy.Size = New System.Drawing.Size(17, 15)
        Lbl_F_Noy.TabIndex = 3
        Lbl_F_Noy.Text = "Y:"
        Lbl_F_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_F_Noy
        '
        Txt_F_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_F_Noy.Location = New System.Drawing.Point(255, 7)
        Txt_F_Noy.MaxLength = 20
        Txt_F_Noy.Name = "Txt_F_Noy"
        Txt_F_Noy.Size = New System.Drawing.Size(111, 23)
        Txt_F_Noy.TabIndex = 4
        Txt_F_Noy.Text = "0,000"
        Txt_F_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Posicao
        '
        Lbl_Posicao.AutoSize = True
        Lbl_Posicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Posicao.Location = New System.Drawing.Point(232, 98)
        Lbl_Posicao.Name = "Lbl_Posicao"
        Lbl_Posicao.Size = New System.Drawing.Size(51, 15)
        Lbl_Posicao.TabIndex = 25
        Lbl_Posicao.Text = "Posição:"
        Lbl_Posicao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Posicao
        '
        Txt_Posicao.BackColor = System.Drawing.SystemColors.Window
        Txt_Posicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Posicao.Location = New System.Drawing.Point(289, 94)
        Txt_Posicao.MaxLength = 20
        Txt_Posicao.Name = "Txt_Posicao"
        Txt_Posicao.Size = New System.Drawing.Size(77, 23)
        Txt_Posicao.TabIndex = 26
        Txt_Posicao.Text = "0"
        Txt_Posicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Ponto_Notavel
        '
        Txt_Sg_Ponto_Notavel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Sg_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Ponto_Notavel.Location = New System.Drawing.Point(372, 94)
        Txt_Sg_Ponto_Notavel.MaxLength = 20
        Txt_Sg_Ponto_Notavel.Name = "Txt_Sg_Ponto_Notavel"
        Txt_Sg_Ponto_Notavel.ReadOnly = True
        Txt_Sg_Ponto_Notavel.Size = New System.Drawing.Size(566, 23)
        Txt_Sg_Ponto_Notavel.TabIndex = 27
        Txt_Sg_Ponto_Notavel.TabStop = False
        Txt_Sg_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ponto_Notavel
        '
        Lbl_Ponto_Notavel.AutoSize = True
        Lbl_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Ponto_Notavel.Location = New System.Drawing.Point(20, 98)
        Lbl_Ponto_Notavel.Name = "Lbl_Ponto_Notavel"
        Lbl_Ponto_Notavel.Size = New System.Drawing.Size(86, 15)
        Lbl_Ponto_Notavel.TabIndex = 23
        Lbl_Ponto_Notavel.Text = "Ponto Notável:"
        Lbl_Ponto_Notavel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ponto_Notavel
        '
        Txt_Ds_Ponto_Notavel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Txt_Ds_Ponto_Notavel.Location = New System.Drawing.Point(6, 123)
        Txt_Ds_Ponto_Notavel.MaxLength = 255
        Txt_Ds_Ponto_Notavel.Multiline = True
        Txt_Ds_Ponto_Notavel.Name = "Txt_Ds_Ponto_Notavel"
        Txt_Ds_Ponto_Notavel.ReadOnly = True
        Txt_Ds_Ponto_Notavel.Size = New System.Drawing.Size(932, 55)
        Txt_Ds_Ponto_Notavel.TabIndex = 28
        Txt_Ds_Ponto_Notavel.TabStop = False
        '
        'Txt_Id_Ponto_Notavel
        '
        Txt_Id_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Txt_Id_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Ponto_Notavel.Location = New System.Drawing.Point(112, 94)
        Txt_Id_Ponto_Notavel.MaxLength = 20
        Txt_Id_Ponto_Notavel.Name = "Txt_Id_Ponto_Notavel"
        Txt_Id_Ponto_Notavel.ReadOnly = True
        Txt_Id_Ponto_Notavel.Size = New System.Drawing.Size(111, 23)
        Txt_Id_Ponto_Notavel.TabIndex = 24
        Txt_Id_Ponto_Notavel.TabStop = False
        Txt_Id_Ponto_Notavel.Text = "0"
        Txt_Id_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Fixar
        '
        Txt_T_Fixar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_T_Fixar.Location = New System.Drawing.Point(544, 65)
        Txt_T_Fixar.MaxLength = 20
        Txt_T_Fixar.Name = "Txt_T_Fixar"
        Txt_T_Fixar.Size = New System.Drawing.Size(111, 23)
        Txt_T_Fixar.TabIndex = 22
        Txt_T_Fixar.Text = "3"
        Txt_T_Fixar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_D_Fixar
        '
        Txt_D_Fixar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_D_Fixar.Location = New System.Drawing.Point(544, 36)
        Txt_D_Fixar.MaxLength = 20
        Txt_D_Fixar.Name = "Txt_D_Fixar"
        Txt_D_Fixar.Size = New System.Drawing.Size(111, 23)
        Txt_D_Fixar.TabIndex = 13
        Txt_D_Fixar.Text = "3"
        Txt_D_Fixar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Angulo
        '
        Txt_T_Angulo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_T_Angulo.Location = New System.Drawing.Point(404, 65)
        Txt_T_Angulo.MaxLength = 20
        Txt_T_Angulo.Name = "Txt_T_Angulo"
        Txt_T_Angulo.Size = New System.Drawing.Size(111, 23)
        Txt_T_Angulo.TabIndex = 20
        Txt_T_Angulo.Text = "0,00"
        Txt_T_Angulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_D_Angulo
        '
        Txt_D_Angulo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_D_Angulo.Location = New System.Drawing.Point(404, 36)
        Txt_D_Angulo.MaxLength = 20
        Txt_D_Angulo.Name = "Txt_D_Angulo"
        Txt_D_Angulo.Size = New System.Drawing.Size(111, 23)
        Txt_D_Angulo.TabIndex = 11
        Txt_D_Angulo.Text = "0,00"
        Txt_D_Angulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Noy
        '
        Txt_T_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_T_Noy.Location = New System.Drawing.Point(255, 65)
        Txt_T_Noy.MaxLength = 20
        Txt_T_Noy.Name = "Txt_T_Noy"
        Txt_T_Noy.Size = New System.Drawing.Size(111, 23)
        Txt_T_Noy.TabIndex = 18
        Txt_T_Noy.Text = "0,000"
        Txt_T_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_T_Noy
        '
        Lbl_T_Noy.AutoSize = True
        Lbl_T_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_T_Noy.Location = New System.Drawing.Point(232, 69)
        Lbl_T_Noy.Name = "Lbl_T_Noy"
        Lbl_T_Noy.Size = New System.Drawing.Size(17, 15)
        Lbl_T_Noy.TabIndex = 17
        Lbl_T_Noy.Text = "Y:"
        Lbl_T_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_T_Nox
        '
        Txt_T_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_T_Nox.Location = New System.Drawing.Point(112, 65)
        Txt_T_Nox.MaxLength = 20
        Txt_T_Nox.Name = "Txt_T_Nox"
        Txt_T_Nox.Size = New System.Drawing.Size(111, 23)
        Txt_T_Nox.TabIndex = 16
        Txt_T_Nox.Text = "0,000"
        Txt_T_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_T_Nox
        '
        Lbl_T_Nox.AutoSize = True
        Lbl_T_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_T_Nox.Location = New System.Drawing.Point(89, 69)
        Lbl_T_Nox.Name = "Lbl_T_Nox"
        Lbl_T_Nox.Size = New System.Drawing.Size(17, 15)
        Lbl_T_Nox.TabIndex = 15
        Lbl_T_Nox.Text = "X:"
        Lbl_T_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_D_Noy
        '
        Txt_D_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_D_Noy.Location = New System.Drawing.Point(255, 36)
        Txt_D_Noy.MaxLength = 20
        Txt_D_Noy.Name = "Txt_D_Noy"
        Txt_D_Noy.Size = New System.Drawing.Size(111, 23)
        Txt_D_Noy.TabIndex = 9
        Txt_D_Noy.Text = "0,000"
        Txt_D_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_D_Noy
        '
        Lbl_D_Noy.AutoSize = True
        Lbl_D_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_D_Noy.Location = New System.Drawing.Point(232, 40)
        Lbl_D_Noy.Name = "Lbl_D_Noy"
        Lbl_D_Noy.Size = New System.Drawing.Size(17, 15)
        Lbl_D_Noy.TabIndex = 8
        Lbl_D_Noy.Text = "Y:"
        Lbl_D_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_D_Nox
        '
        Txt_D_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_D_Nox.Location = New System.Drawing.Point(112, 36)
        Txt_D_Nox.MaxLength = 20
        Txt_D_Nox.Name = "Txt_D_Nox"
        Txt_D_Nox.Size = New System.Drawing.Size(111, 23)
        Txt_D_Nox.TabIndex = 7
        Txt_D_Nox.Text = "0,000"
        Txt_D_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_D_Nox
        '
        Lbl_D_Nox.AutoSize = True
        Lbl_D_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_D_Nox.Location = New System.Drawing.Point(89, 40)
        Lbl_D_Nox.Name = "Lbl_D_Nox"
        Lbl_D_Nox.Size = New System.Drawing.Size(17, 15)
        Lbl_D_Nox.TabIndex = 6
        Lbl_D_Nox.Text = "X:"
        Lbl_D_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados_Tpg_MCPSE
        '
        Tcl_Dados_Tpg_MCPSE.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_MCPSE.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_MCPSE.Name = "Tcl_Dados_Tpg_MCPSE"
        Tcl_Dados_Tpg_MCPSE.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_MCPSE.Size = New System.Drawing.Size(947, 245)
        Tcl_Dados_Tpg_MCPSE.TabIndex = 4
        Tcl_Dados_Tpg_MCPSE.Text = "Contábil"
        '
        'Frm_Cadastro_Conjunto_Medicao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(973, 469)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(16, 508)
        Me.Name = "Frm_Cadastro_Conjunto_Medicao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Conjunto de Medição"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.PerformLayout()
        Me.Tcl_Dados_Tpg_Outros.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Outros.PerformLayout()
        Me.Tcl_Dados_Tpg_Localizacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Localizacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Coordenadas.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Coordenadas.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
