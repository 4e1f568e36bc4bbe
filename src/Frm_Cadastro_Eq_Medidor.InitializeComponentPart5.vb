Partial Public Class Frm_Cadastro_Eq_Medidor

    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        '----------------------------------------------------------------------------------------------------------------------------
        ' Txt_Sg_Situacao_Eq_Medidor.
        '----------------------------------------------------------------------------------------------------------------------------
        Me.Txt_Sg_Situacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Eq_Medidor.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Situacao_Eq_Medidor.MaxLength = 2
        Me.Txt_Sg_Situacao_Eq_Medidor.Name = "Txt_Sg_Situacao_Eq_Medidor"
        Me.Txt_Sg_Situacao_Eq_Medidor.ReadOnly = True
        Me.Txt_Sg_Situacao_Eq_Medidor.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Eq_Medidor.TabIndex = 8
        Me.Txt_Sg_Situacao_Eq_Medidor.TabStop = False
        Me.Txt_Sg_Situacao_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Situacao_Eq_Medidor
        '
        Me.Lbl_Situacao_Eq_Medidor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Situacao_Eq_Medidor.AutoSize = True
        Me.Lbl_Situacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Eq_Medidor.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Situacao_Eq_Medidor.Name = "Lbl_Situacao_Eq_Medidor"
        Me.Lbl_Situacao_Eq_Medidor.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Eq_Medidor.TabIndex = 0
        Me.Lbl_Situacao_Eq_Medidor.Text = "Situação:"
        Me.Lbl_Situacao_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Eq_Medidor
        '
        Me.Txt_Ds_Situacao_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Eq_Medidor.Location = New System.Drawing.Point(419, 7)
        Me.Txt_Ds_Situacao_Eq_Medidor.MaxLength = 255
        Me.Txt_Ds_Situacao_Eq_Medidor.Name = "Txt_Ds_Situacao_Eq_Medidor"
        Me.Txt_Ds_Situacao_Eq_Medidor.ReadOnly = True
        Me.Txt_Ds_Situacao_Eq_Medidor.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Situacao_Eq_Medidor.TabIndex = 9
        Me.Txt_Ds_Situacao_Eq_Medidor.TabStop = False
        '
        'Tcl_Dados_Tpg_Localizacao
        '
        Me.Tcl_Dados_Tpg_Localizacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Me.Tcl_Dados_Tpg_Localizacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(948, 209)
        Me.Tcl_Dados_Tpg_Localizacao.TabIndex = 3
        Me.Tcl_Dados_Tpg_Localizacao.Text = "Localização"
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
        'Txt_Id_Regiao
        '
        Me.Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Regiao.MaxLength = 20
        Me.Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Me.Txt_Id_Regiao.ReadOnly = True
        Me.Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao.TabIndex = 41
        Me.Txt_Id_Regiao.Text = "0"
        Me.Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'Txt_Id_Alimentador
        '
        Me.Txt_Id_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Alimentador.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Alimentador.MaxLength = 20
        Me.Txt_Id_Alimentador.Name = "Txt_Id_Alimentador"
        Me.Txt_Id_Alimentador.ReadOnly = True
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
        Me.Txt_Ds_Alimentador.Location = New System.Drawing.Point(487, 65)
        Me.Txt_Ds_Alimentador.MaxLength = 255
        Me.Txt_Ds_Alimentador.Name = "Txt_Ds_Alimentador"
        Me.Txt_Ds_Alimentador.ReadOnly = True
        Me.Txt_Ds_Alimentador.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Alimentador.TabIndex = 29
        Me.Txt_Ds_Alimentador.TabStop = False
        '
        'Txt_Id_Proprietario
        '
        Me.Txt_Id_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Proprietario.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Proprietario.MaxLength = 20
        Me.Txt_Id_Proprietario.Name = "Txt_Id_Proprietario"
        Me.Txt_Id_Proprietario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Proprietario.TabIndex = 31
        Me.Txt_Id_Proprietario.Text = "0"
        Me.Txt_Id_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Proprietario
        '
        Me.Lbl_Proprietario.AutoSize = True
        Me.Lbl_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Proprietario.Name = "Lbl_Proprietario"
        Me.Lbl_Proprietario.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Proprietario.TabIndex = 30
        Me.Lbl_Proprietario.Text = "Proprietário:"
        Me.Lbl_Proprietario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(419, 94)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.ReadOnly = True
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Proprietario.TabIndex = 39
        Me.Txt_Ds_Proprietario.TabStop = False
        '
        'Txt_Sg_Proprietario
        '
        Me.Txt_Sg_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Proprietario.MaxLength = 2
        Me.Txt_Sg_Proprietario.Name = "Txt_Sg_Proprietario"
        Me.Txt_Sg_Proprietario.ReadOnly = True
        Me.Txt_Sg_Proprietario.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario.TabIndex = 38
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
        'Txt_Id_Conjunto_Eletrico
        '
        Me.Txt_Id_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Conjunto_Eletrico.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Id_Conjunto_Eletrico.Name = "Txt_Id_Conjunto_Eletrico"
        Me.Txt_Id_Conjunto_Eletrico.ReadOnly = True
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
        Me.Txt_Id_Subestacao.ReadOnly = True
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
        'Tcl_Dados_Tpg_Constante_Datas
        '
        Me.Tcl_Dados_Tpg_Constante_Datas.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Constante_Kvar_FP)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Txt_Constante_Kvar_FP)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Constante_Kvar_P)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Txt_Constante_Kvar_P)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Constante_Kvarh_FP)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Txt_Constante_Kvarh_FP)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Constante_Kvarh_P)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Txt_Constante_Kvarh_P)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Constante_Kw_FP)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Txt_Constante_Kw_FP)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Constante_Kw_P)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Txt_Constante_Kw_P)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Constante_Kwh_FP)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Txt_Constante_Kwh_FP)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Constante_Kwh_I)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Txt_Constante_Kwh_I)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Constante_Kwh_P)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Txt_Constante_Kwh_P)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Constante)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Txt_Constante)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Dtp_Dt_Retirado)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Dt_Retirado)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Dtp_Dt_Afericao)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Dt_Afericao)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Dt_Movimentacao)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Dt_Inspencao)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Dt_Fabricacao)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Dt_Compra)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Dtp_Dt_Movimentacao)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Dtp_Dt_Fabricacao)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Dtp_Dt_Inspencao)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Dtp_Dt_Compra)
        Me.Tcl_Dados_Tpg_Constante_Datas.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Constante_Datas.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Constante_Datas.Name = "Tcl_Dados_Tpg_Constante_Datas"
        Me.Tcl_Dados_Tpg_Constante_Datas.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Constante_Datas.Size = New System.Drawing.Size(948, 209)
        Me.Tcl_Dados_Tpg_Constante_Datas.TabIndex = 4
        Me.Tcl_Dados_Tpg_Constante_Datas.Text = "F.M. / Datas"
        '
        'Lbl_Constante_Kvar_FP
        '
        Me.Lbl_Constante_Kvar_FP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Constante_Kvar_FP.AutoSize = True
        Me.Lbl_Constante_Kvar_FP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Constante_Kvar_FP.Location = New System.Drawing.Point(248, 98)
        Me.Lbl_Constante_Kvar_FP.Name = "Lbl_Constante_Kvar_FP"
        Me.Lbl_Constante_Kvar_FP.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Constante_Kvar_FP.TabIndex = 16
        Me.Lbl_Constante_Kvar_FP.Text = "kVAr (FP)::"
        Me.Lbl_Constante_Kvar_FP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Constante_Kvar_FP
        '
        Me.Txt_Constante_Kvar_FP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Constante_Kvar_FP.Location = New System.Drawing.Point(322, 94)
        Me.Txt_Constante_Kvar_FP.MaxLength = 20
        Me.Txt_Constante_Kvar_FP.Name = "Txt_Constante_Kvar_FP"
        Me.Txt_Constante_Kvar_FP.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Constante_Kvar_FP.TabIndex = 17
        Me.Txt_Constante_Kvar_FP.Text = "0,00000"
        Me.Txt_Constante_Kvar_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Constante_Kvar_P
        '
        Me.Lbl_Constante_Kvar_P.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Constante_Kvar_P.AutoSize = True
        Me.Lbl_Constante_Kvar_P.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Constante_Kvar_P.Location = New System.Drawing.Point(248, 69)
        Me.Lbl_Constante_Kvar_P.Name = "Lbl_Constante_Kvar_P"
        Me.Lbl_Constante_Kvar_P.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Constante_Kvar_P.TabIndex = 14
        Me.Lbl_Constante_Kvar_P.Text = "kVAr (P)::"
        Me.Lbl_Constante_Kvar_P.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Constante_Kvar_P
        '
        Me.Txt_Constante_Kvar_P.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Constante_Kvar_P.Location = New System.Drawing.Point(322, 65)
        Me.Txt_Constante_Kvar_P.MaxLength = 20
        Me.Txt_Constante_Kvar_P.Name = "Txt_Constante_Kvar_P"
        Me.Txt_Constante_Kvar_P.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Constante_Kvar_P.TabIndex = 15
        Me.Txt_Constante_Kvar_P.Text = "0,00000"
        Me.Txt_Constante_Kvar_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Constante_Kvarh_FP
        '
        Me.Lbl_Constante_Kvarh_FP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Constante_Kvarh_FP.AutoSize = True
        Me.Lbl_Constante_Kvarh_FP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Constante_Kvarh_FP.Location = New System.Drawing.Point(248, 40)
        Me.Lbl_Constante_Kvarh_FP.Name = "Lbl_Constante_Kvarh_FP"
        Me.Lbl_Constante_Kvarh_FP.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Constante_Kvarh_FP.TabIndex = 12
        Me.Lbl_Constante_Kvarh_FP.Text = "kVArh (FP)::"
        Me.Lbl_Constante_Kvarh_FP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Constante_Kvarh_FP
        '
        Me.Txt_Constante_Kvarh_FP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Constante_Kvarh_FP.Location = New System.Drawing.Point(322, 36)
        Me.Txt_Constante_Kvarh_FP.MaxLength = 20
        Me.Txt_Constante_Kvarh_FP.Name = "Txt_Constante_Kvarh_FP"
        Me.Txt_Constante_Kvarh_FP.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Constante_Kvarh_FP.TabIndex = 13
        Me.Txt_Constante_Kvarh_FP.Text = "0,00000"
        Me.Txt_Constante_Kvarh_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Constante_Kvarh_P
        '
        Me.Lbl_Constante_Kvarh_P.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Constante_Kvarh_P.AutoSize = True
        Me.Lbl_Constante_Kvarh_P.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Constante_Kvarh_P.Location = New System.Drawing.Point(248, 11)
        Me.Lbl_Constante_Kvarh_P.Name = "Lbl_Constante_Kvarh_P"
        Me.Lbl_Constante_Kvarh_P.Size = New System.Drawing.Size(62, 15)
        Me.Lbl_Constante_Kvarh_P.TabIndex = 10
        Me.Lbl_Constante_Kvarh_P.Text = "kVArh (P)::"
        Me.Lbl_Constante_Kvarh_P.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Constante_Kvarh_P
        '
        Me.Txt_Constante_Kvarh_P.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Constante_Kvarh_P.Location = New System.Drawing.Point(322, 7)
        Me.Txt_Constante_Kvarh_P.MaxLength = 20
        Me.Txt_Constante_Kvarh_P.Name = "Txt_Constante_Kvarh_P"
        Me.Txt_Constante_Kvarh_P.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Constante_Kvarh_P.TabIndex = 11
        Me.Txt_Constante_Kvarh_P.Text = "0,00000"
        Me.Txt_Constante_Kvarh_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Constante_Kw_FP
        '
        Me.Lbl_Constante_Kw_FP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Constante_Kw_FP.AutoSize = True
        Me.Lbl_Constante_Kw_FP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Constante_Kw_FP.Location = New System.Drawing.Point(7, 127)
        Me.Lbl_Constante_Kw_FP.Name = "Lbl_Constante_Kw_FP"
        Me.Lbl_Constante_Kw_FP.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Constante_Kw_FP.TabIndex = 8
        Me.Lbl_Constante_Kw_FP.Text = "kW (FP)::"
        Me.Lbl_Constante_Kw_FP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Constante_Kw_FP
        '
        Me.Txt_Constante_Kw_FP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Constante_Kw_FP.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Constante_Kw_FP.MaxLength = 20
        Me.Txt_Constante_Kw_FP.Name = "Txt_Constante_Kw_FP"
        Me.Txt_Constante_Kw_FP.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Constante_Kw_FP.TabIndex = 9
        Me.Txt_Constante_Kw_FP.Text = "0,00000"
        Me.Txt_Constante_Kw_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Constante_Kw_P
        '
        Me.Lbl_Constante_Kw_P.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Constante_Kw_P.AutoSize = True
        Me.Lbl_Constante_Kw_P.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Constante_Kw_P.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Constante_Kw_P.Name = "Lbl_Constante_Kw_P"
        Me.Lbl_Constante_Kw_P.Size = New System.Drawing.Size(48, 15)
        Me.Lbl_Constante_Kw_P.TabIndex = 6
        Me.Lbl_Constante_Kw_P.Text = "kW (P)::"
        Me.Lbl_Constante_Kw_P.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Constante_Kw_P
        '
        Me.Txt_Constante_Kw_P.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Constante_Kw_P.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Constante_Kw_P.MaxLength = 20
        Me.Txt_Constante_Kw_P.Name = "Txt_Constante_Kw_P"
        Me.Txt_Constante_Kw_P.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Constante_Kw_P.TabIndex = 7
        Me.Txt_Constante_Kw_P.Text = "0,00000"
        Me.Txt_Constante_Kw_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Constante_Kwh_FP
        '
        Me.Lbl_Constante_Kwh_FP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Constante_Kwh_FP.AutoSize = True
        Me.Lbl_Constante_Kwh_FP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Constante_Kwh_FP.Location = New System.Drawing.Point(7, 69)
        Me.Lbl_Constante_Kwh_FP.Name = "Lbl_Constante_Kwh_FP"
        Me.Lbl_Constante_Kwh_FP.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Constante_Kwh_FP.TabIndex = 4
        Me.Lbl_Constante_Kwh_FP.Text = "kWh (FP)::"
        Me.Lbl_Constante_Kwh_FP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Constante_Kwh_FP
        '
        Me.Txt_Constante_Kwh_FP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Constante_Kwh_FP.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Constante_Kwh_FP.MaxLength = 20
        Me.Txt_Constante_Kwh_FP.Name = "Txt_Constante_Kwh_FP"
        Me.Txt_Constante_Kwh_FP.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Constante_Kwh_FP.TabIndex = 5
        Me.Txt_Constante_Kwh_FP.Text = "0,00000"
        Me.Txt_Constante_Kwh_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Constante_Kwh_I
        '
        Me.Lbl_Constante_Kwh_I.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Constante_Kwh_I.AutoSize = True
        Me.Lbl_Constante_Kwh_I.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Constante_Kwh_I.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Constante_Kwh_I.Name = "Lbl_Constante_Kwh_I"
        Me.Lbl_Constante_Kwh_I.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Constante_Kwh_I.TabIndex = 2
        Me.Lbl_Constante_Kwh_I.Text = "kWh (I)::"
        Me.Lbl_Constante_Kwh_I.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Constante_Kwh_I
        '
        Me.Txt_Constante_Kwh_I.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Constante_Kwh_I.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Constante_Kwh_I.MaxLength = 20
        Me.Txt_Constante_Kwh_I.Name = "Txt_Constante_Kwh_I"
        Me.Txt_Constante_Kwh_I.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Constante_Kwh_I.TabIndex = 3
        Me.Txt_Constante_Kwh_I.Text = "0,00000"
        Me.Txt_Constante_Kwh_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Constante_Kwh_P
        '
        Me.Lbl_Constante_Kwh_P.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Constante_Kwh_P.AutoSize = True
        Me.Lbl_Constante_Kwh_P.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Constante_Kwh_P.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Constante_Kwh_P.Name = "Lbl_Constante_Kwh_P"
        Me.Lbl_Constante_Kwh_P.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Constante_Kwh_P.TabIndex = 0
        Me.Lbl_Constante_Kwh_P.Text = "kWh (P)::"
        Me.Lbl_Constante_Kwh_P.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Constante_Kwh_P
        '
        Me.Txt_Constante_Kwh_P.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Constante_Kwh_P.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Constante_Kwh_P.MaxLength = 20
        Me.Txt_Constante_Kwh_P.Name = "Txt_Constante_Kwh_P"
        Me.Txt_Constante_Kwh_P.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Constante_Kwh_P.TabIndex = 1
        Me.Txt_Constante_Kwh_P.Text = "0,00000"
        Me.Txt_Constante_Kwh_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Constante
        '
        Me.Lbl_Constante.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Constante.AutoSize = True
        Me.Lbl_Constante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Constante.Location = New System.Drawing.Point(248, 127)
        Me.Lbl_Constante.Name = "Lbl_Constante"
        Me.Lbl_Constante.Size = New System.Drawing.Size(64, 15)
        Me.Lbl_Constante.TabIndex = 18
        Me.Lbl_Constante.Text = "Constante:"
        Me.Lbl_Constante.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Constante
        '
        Me.Txt_Constante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Constante.Location = New System.Drawing.Point(322, 123)
        Me.Txt_Constante.MaxLength = 20
        Me.Txt_Constante.Name = "Txt_Constante"
        Me.Txt_Constante.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Constante.TabIndex = 19
        Me.Txt_Constante.Text = "0,00000"
        Me.Txt_Constante.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Dtp_Dt_Retirado
        '
        Me.Dtp_Dt_Retirado.Enabled = False
        Me.Dtp_Dt_Retirado.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirado.Location = New System.Drawing.Point(534, 94)
        Me.Dtp_Dt_Retirado.Name = "Dtp_Dt_Retirado"
        Me.Dtp_Dt_Retirado.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Retirado.TabIndex = 27
        Me.Dtp_Dt_Retirado.TabStop = False
        '
        'Lbl_Dt_Retirado
        '
        Me.Lbl_Dt_Retirado.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado.AutoSize = True
        Me.Lbl_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado.Location = New System.Drawing.Point(461, 98)
        Me.Lbl_Dt_Retirado.Name = "Lbl_Dt_Retirado"
        Me.Lbl_Dt_Retirado.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Dt_Retirado.TabIndex = 26
        Me.Lbl_Dt_Retirado.Text = "Retirado:"
        Me.Lbl_Dt_Retirado.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Afericao
        '
        Me.Dtp_Dt_Afericao.Enabled = False
        Me.Dtp_Dt_Afericao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Afericao.Location = New System.Drawing.Point(748, 7)
        Me.Dtp_Dt_Afericao.Name = "Dtp_Dt_Afericao"
        Me.Dtp_Dt_Afericao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Afericao.TabIndex = 29
        Me.Dtp_Dt_Afericao.TabStop = False
        '
        'Lbl_Dt_Afericao
        '
        Me.Lbl_Dt_Afericao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Afericao.AutoSize = True
        Me.Lbl_Dt_Afericao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Afericao.Location = New System.Drawing.Point(652, 11)
        Me.Lbl_Dt_Afericao.Name = "Lbl_Dt_Afericao"
        Me.Lbl_Dt_Afericao.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Dt_Afericao.TabIndex = 28
        Me.Lbl_Dt_Afericao.Text = "Aferição:"
        Me.Lbl_Dt_Afericao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Movimentacao
        '
        Me.Lbl_Dt_Movimentacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Movimentacao.AutoSize = True
        Me.Lbl_Dt_Movimentacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Movimentacao.Location = New System.Drawing.Point(652, 69)
        Me.Lbl_Dt_Movimentacao.Name = "Lbl_Dt_Movimentacao"
        Me.Lbl_Dt_Movimentacao.Size = New System.Drawing.Size(90, 15)
        Me.Lbl_Dt_Movimentacao.TabIndex = 32
        Me.Lbl_Dt_Movimentacao.Text = "Movimentação:"
        Me.Lbl_Dt_Movimentacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Inspencao
        '
        Me.Lbl_Dt_Inspencao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Inspencao.AutoSize = True
        Me.Lbl_Dt_Inspencao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Inspencao.Location = New System.Drawing.Point(652, 40)
        Me.Lbl_Dt_Inspencao.Name = "Lbl_Dt_Inspencao"
        Me.Lbl_Dt_Inspencao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Dt_Inspencao.TabIndex = 30
        Me.Lbl_Dt_Inspencao.Text = "Inspenção"
        Me.Lbl_Dt_Inspencao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Fabricacao
        '
        Me.Lbl_Dt_Fabricacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Fabricacao.AutoSize = True
        Me.Lbl_Dt_Fabricacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Fabricacao.Location = New System.Drawing.Point(461, 11)
        Me.Lbl_Dt_Fabricacao.Name = "Lbl_Dt_Fabricacao"
        Me.Lbl_Dt_Fabricacao.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_Dt_Fabricacao.TabIndex = 20
        Me.Lbl_Dt_Fabricacao.Text = "Fabricação:"
        Me.Lbl_Dt_Fabricacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Compra
        '
        Me.Lbl_Dt_Compra.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Compra.AutoSize = True
        Me.Lbl_Dt_Compra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Compra.Location = New System.Drawing.Point(461, 40)
        Me.Lbl_Dt_Compra.Name = "Lbl_Dt_Compra"
        Me.Lbl_Dt_Compra.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Dt_Compra.TabIndex = 22
        Me.Lbl_Dt_Compra.Text = "Compra:"
        Me.Lbl_Dt_Compra.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Movimentacao
        '
        Me.Dtp_Dt_Movimentacao.Enabled = False
        Me.Dtp_Dt_Movimentacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Movimentacao.Location = New System.Drawing.Point(748, 65)
        Me.Dtp_Dt_Movimentacao.Name = "Dtp_Dt_Movimentacao"
        Me.Dtp_Dt_Movimentacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Movimentacao.TabIndex = 33
        Me.Dtp_Dt_Movimentacao.TabStop = False
        '
        'Dtp_Dt_Fabricacao
        '
        Me.Dtp_Dt_Fabricacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Fabricacao.Location = New System.Drawing.Point(534, 7)
        Me.Dtp_Dt_Fabricacao.Name = "Dtp_Dt_Fabricacao"
        Me.Dtp_Dt_Fabricacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Fabricacao.TabIndex = 21
        '
        'Lbl_Dt_Instalacao
        '
        Me.Lbl_Dt_Instalacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(461, 69)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 24
        Me.Lbl_Dt_Instalacao.Text = "Instalação:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Inspencao
        '
        Me.Dtp_Dt_Inspencao.Enabled = False
        Me.Dtp_Dt_Inspencao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Inspencao.Location = New System.Drawing.Point(748, 36)
        Me.Dtp_Dt_Inspencao.Name = "Dtp_Dt_Inspencao"
        Me.Dtp_Dt_Inspencao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Inspencao.TabIndex = 31
        '
        'Dtp_Dt_Compra
        '
        Me.Dtp_Dt_Compra.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Compra.Location = New System.Drawing.Point(534, 36)
        Me.Dtp_Dt_Compra.Name = "Dtp_Dt_Compra"
        Me.Dtp_Dt_Compra.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Compra.TabIndex = 23
        '
        'Dtp_Dt_Instalacao
        '
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(534, 65)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 25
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

    End Sub

End Class
