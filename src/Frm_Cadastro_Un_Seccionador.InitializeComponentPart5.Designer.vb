Partial Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

    'ATENÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Tcl_Dados_Tpg_Localizacao
        '
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Me.Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(947, 242)
        Me.Tcl_Dados_Tpg_Localizacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Localizacao.Text = "Localização"
        '
        'Txt_Ds_Conjunto_Eletrico
        '
        Me.Txt_Ds_Conjunto_Eletrico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Conjunto_Eletrico.Enabled = False
        Me.Txt_Ds_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Conjunto_Eletrico.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Conjunto_Eletrico.MaxLength = 255
        Me.Txt_Ds_Conjunto_Eletrico.Name = "Txt_Ds_Conjunto_Eletrico"
        Me.Txt_Ds_Conjunto_Eletrico.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Conjunto_Eletrico.TabIndex = 9
        Me.Txt_Ds_Conjunto_Eletrico.TabStop = False
        '
        'Txt_Sg_Conjunto_Eletrico
        '
        Me.Txt_Sg_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Conjunto_Eletrico.Enabled = False
        Me.Txt_Sg_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Conjunto_Eletrico.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Sg_Conjunto_Eletrico.Name = "Txt_Sg_Conjunto_Eletrico"
        Me.Txt_Sg_Conjunto_Eletrico.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Conjunto_Eletrico.TabIndex = 8
        Me.Txt_Sg_Conjunto_Eletrico.TabStop = False
        Me.Txt_Sg_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Regiao
        '
        Me.Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao.Enabled = False
        Me.Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Regiao.MaxLength = 2
        Me.Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Me.Txt_Sg_Regiao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao.TabIndex = 58
        Me.Txt_Sg_Regiao.TabStop = False
        Me.Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Alimentador
        '
        Me.Txt_Sg_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Alimentador.Enabled = False
        Me.Txt_Sg_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Alimentador.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Alimentador.MaxLength = 20
        Me.Txt_Sg_Alimentador.Name = "Txt_Sg_Alimentador"
        Me.Txt_Sg_Alimentador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Alimentador.TabIndex = 28
        Me.Txt_Sg_Alimentador.TabStop = False
        Me.Txt_Sg_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Regiao
        '
        Me.Txt_Ds_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao.Enabled = False
        Me.Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao.Location = New System.Drawing.Point(419, 152)
        Me.Txt_Ds_Regiao.MaxLength = 255
        Me.Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(523, 23)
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
        'Lbl_Alimentador
        '
        Me.Lbl_Alimentador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Alimentador.AutoSize = True
        Me.Lbl_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Alimentador.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Alimentador.Name = "Lbl_Alimentador"
        Me.Lbl_Alimentador.Size = New System.Drawing.Size(76, 15)
        Me.Lbl_Alimentador.TabIndex = 20
        Me.Lbl_Alimentador.Text = "Alimentador:"
        Me.Lbl_Alimentador.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Txt_Ds_Alimentador
        '
        Me.Txt_Ds_Alimentador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Alimentador.Enabled = False
        Me.Txt_Ds_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Alimentador.Location = New System.Drawing.Point(487, 65)
        Me.Txt_Ds_Alimentador.MaxLength = 255
        Me.Txt_Ds_Alimentador.Name = "Txt_Ds_Alimentador"
        Me.Txt_Ds_Alimentador.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Alimentador.TabIndex = 29
        Me.Txt_Ds_Alimentador.TabStop = False
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(7, 156)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 50
        Me.Lbl_Regiao.Text = "Região:"
        Me.Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_In_Un_Transformador
        '
        Me.Txt_In_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_In_Un_Transformador.Enabled = False
        Me.Txt_In_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Transformador.Location = New System.Drawing.Point(380, 94)
        Me.Txt_In_Un_Transformador.MaxLength = 10
        Me.Txt_In_Un_Transformador.Name = "Txt_In_Un_Transformador"
        Me.Txt_In_Un_Transformador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_In_Un_Transformador.TabIndex = 38
        Me.Txt_In_Un_Transformador.TabStop = False
        Me.Txt_In_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Conjunto
        '
        Me.Lbl_Conjunto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Conjunto.AutoSize = True
        Me.Lbl_Conjunto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Conjunto.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Conjunto.Name = "Lbl_Conjunto"
        Me.Lbl_Conjunto.Size = New System.Drawing.Size(60, 15)
        Me.Lbl_Conjunto.TabIndex = 0
        Me.Lbl_Conjunto.Text = "Conjunto:"
        Me.Lbl_Conjunto.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Lbl_Un_Transformador
        '
        Me.Lbl_Un_Transformador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Un_Transformador.AutoSize = True
        Me.Lbl_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Un_Transformador.Location = New System.Drawing.Point(7, 97)
        Me.Lbl_Un_Transformador.Name = "Lbl_Un_Transformador"
        Me.Lbl_Un_Transformador.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Un_Transformador.TabIndex = 30
        Me.Lbl_Un_Transformador.Text = "Unid.Transf.:"
        Me.Lbl_Un_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Proprietario
        '
        Me.Txt_Sg_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario.Enabled = False
        Me.Txt_Sg_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Proprietario.MaxLength = 2
        Me.Txt_Sg_Proprietario.Name = "Txt_Sg_Proprietario"
        Me.Txt_Sg_Proprietario.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario.TabIndex = 48
        Me.Txt_Sg_Proprietario.TabStop = False
        Me.Txt_Sg_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Enabled = False
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(419, 123)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(523, 23)
        Me.Txt_Ds_Proprietario.TabIndex = 49
        Me.Txt_Ds_Proprietario.TabStop = False
        '
        'Txt_Ds_Un_Transformador
        '
        Me.Txt_Ds_Un_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Un_Transformador.Enabled = False
        Me.Txt_Ds_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Transformador.Location = New System.Drawing.Point(487, 94)
        Me.Txt_Ds_Un_Transformador.MaxLength = 255
        Me.Txt_Ds_Un_Transformador.Name = "Txt_Ds_Un_Transformador"
        Me.Txt_Ds_Un_Transformador.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Un_Transformador.TabIndex = 39
        Me.Txt_Ds_Un_Transformador.TabStop = False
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
        Me.Lbl_Proprietario.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.Txt_Sg_Subestacao.Enabled = False
        Me.Txt_Sg_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Subestacao.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Subestacao.MaxLength = 20
        Me.Txt_Sg_Subestacao.Name = "Txt_Sg_Subestacao"
        Me.Txt_Sg_Subestacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Subestacao.TabIndex = 18
        Me.Txt_Sg_Subestacao.TabStop = False
        Me.Txt_Sg_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Subestacao
        '
        Me.Lbl_Subestacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Subestacao.AutoSize = True
        Me.Lbl_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Subestacao.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Subestacao.Name = "Lbl_Subestacao"
        Me.Lbl_Subestacao.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_Subestacao.TabIndex = 10
        Me.Lbl_Subestacao.Text = "Subestação:"
        Me.Lbl_Subestacao.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Txt_Ds_Subestacao
        '
        Me.Txt_Ds_Subestacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Subestacao.Enabled = False
        Me.Txt_Ds_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Subestacao.Location = New System.Drawing.Point(487, 36)
        Me.Txt_Ds_Subestacao.MaxLength = 255
        Me.Txt_Ds_Subestacao.Name = "Txt_Ds_Subestacao"
        Me.Txt_Ds_Subestacao.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Subestacao.TabIndex = 19
        Me.Txt_Ds_Subestacao.TabStop = False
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
        'Tcl_Dados_Tpg_Coordenadas
        '
        Me.Tcl_Dados_Tpg_Coordenadas.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Arquivo_Simbologia)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Ds_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Posicao_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Fixar)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Posicao_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Fixar)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Sg_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Angulo)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Angulo)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_C_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_C_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_T_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Ds_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_C_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_T_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Id_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_C_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_D_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Posicao_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_D_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Posicao_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Sg_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Id_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_F_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_F_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_F_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_F_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Angulo_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Fixar_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Angulo_Desenho)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Fixar_Desenho)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Desenho)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Carga)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Fonte)
        Me.Tcl_Dados_Tpg_Coordenadas.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Coordenadas.Name = "Tcl_Dados_Tpg_Coordenadas"
        Me.Tcl_Dados_Tpg_Coordenadas.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Coordenadas.Size = New System.Drawing.Size(947, 242)
        Me.Tcl_Dados_Tpg_Coordenadas.TabIndex = 3
        Me.Tcl_Dados_Tpg_Coordenadas.Text = "Coordenadas"
        '
        'Txt_Texto
        '
        Me.Txt_Texto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Texto.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Texto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Texto.Location = New System.Drawing.Point(662, 183)
        Me.Txt_Texto.MaxLength = 255
        Me.Txt_Texto.Name = "Txt_Texto"
        Me.Txt_Texto.ReadOnly = True
        Me.Txt_Texto.Size = New System.Drawing.Size(277, 23)
        Me.Txt_Texto.TabIndex = 40
        Me.Txt_Texto.TabStop = False
        '
        'Txt_Arquivo_Simbologia
        '
        Me.Txt_Arquivo_Simbologia.Location = New System.Drawing.Point(662, 212)
        Me.Txt_Arquivo_Simbologia.Name = "Txt_Arquivo_Simbologia"
        Me.Txt_Arquivo_Simbologia.ReadOnly = True
        Me.Txt_Arquivo_Simbologia.Size = New System.Drawing.Size(277, 23)
        Me.Txt_Arquivo_Simbologia.TabIndex = 41
        Me.Txt_Arquivo_Simbologia.TabStop = False
        '
        'Txt_Ds_Ponto_Notavel_1
        '
        Me.Txt_Ds_Ponto_Notavel_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Ponto_Notavel_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ds_Ponto_Notavel_1.Location = New System.Drawing.Point(6, 67)
        Me.Txt_Ds_Ponto_Notavel_1.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel_1.Name = "Txt_Ds_Ponto_Notavel_1"
        Me.Txt_Ds_Ponto_Notavel_1.ReadOnly = True
        Me.Txt_Ds_Ponto_Notavel_1.Size = New System.Drawing.Size(933, 23)
        Me.Txt_Ds_Ponto_Notavel_1.TabIndex = 10
        Me.Txt_Ds_Ponto_Notavel_1.TabStop = False
        '
        'Lbl_Posicao_2
        '
        Me.Lbl_Posicao_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Posicao_2.AutoSize = True
        Me.Lbl_Posicao_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_2.Location = New System.Drawing.Point(233, 129)
        Me.Lbl_Posicao_2.Name = "Lbl_Posicao_2"
        Me.Lbl_Posicao_2.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_2.TabIndex = 18
        Me.Lbl_Posicao_2.Text = "Posição:"
        Me.Lbl_Posicao_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_T_Fixar
        '
        Me.Txt_T_Fixar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Fixar.Location = New System.Drawing.Point(545, 212)
        Me.Txt_T_Fixar.MaxLength = 20
        Me.Txt_T_Fixar.Name = "Txt_T_Fixar"
        Me.Txt_T_Fixar.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Fixar.TabIndex = 39
        Me.Txt_T_Fixar.Text = "3"
        Me.Txt_T_Fixar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Posicao_2
        '
        Me.Txt_Posicao_2.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Posicao_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Posicao_2.Location = New System.Drawing.Point(290, 125)
        Me.Txt_Posicao_2.MaxLength = 20
        Me.Txt_Posicao_2.Name = "Txt_Posicao_2"
        Me.Txt_Posicao_2.Size = New System.Drawing.Size(77, 23)
        Me.Txt_Posicao_2.TabIndex = 19
        Me.Txt_Posicao_2.Text = "0"
        Me.Txt_Posicao_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_D_Fixar
        '
        Me.Txt_D_Fixar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Fixar.Location = New System.Drawing.Point(545, 183)
        Me.Txt_D_Fixar.MaxLength = 20
        Me.Txt_D_Fixar.Name = "Txt_D_Fixar"
        Me.Txt_D_Fixar.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Fixar.TabIndex = 30
        Me.Txt_D_Fixar.Text = "3"
        Me.Txt_D_Fixar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Ponto_Notavel_2
        '
        Me.Txt_Sg_Ponto_Notavel_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel_2.Location = New System.Drawing.Point(373, 125)
        Me.Txt_Sg_Ponto_Notavel_2.MaxLength = 20
        Me.Txt_Sg_Ponto_Notavel_2.Name = "Txt_Sg_Ponto_Notavel_2"
        Me.Txt_Sg_Ponto_Notavel_2.ReadOnly = True
        Me.Txt_Sg_Ponto_Notavel_2.Size = New System.Drawing.Size(566, 23)
        Me.Txt_Sg_Ponto_Notavel_2.TabIndex = 20
        Me.Txt_Sg_Ponto_Notavel_2.TabStop = False
        Me.Txt_Sg_Ponto_Notavel_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_T_Angulo
        '
        Me.Txt_T_Angulo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Angulo.Location = New System.Drawing.Point(405, 212)
        Me.Txt_T_Angulo.MaxLength = 20
        Me.Txt_T_Angulo.Name = "Txt_T_Angulo"
        Me.Txt_T_Angulo.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Angulo.TabIndex = 37
        Me.Txt_T_Angulo.Text = "0,00"
        Me.Txt_T_Angulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Ponto_Notavel_2
        '
        Me.Lbl_Ponto_Notavel_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Ponto_Notavel_2.AutoSize = True
        Me.Lbl_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ponto_Notavel_2.Location = New System.Drawing.Point(7, 129)
        Me.Lbl_Ponto_Notavel_2.Name = "Lbl_Ponto_Notavel_2"
        Me.Lbl_Ponto_Notavel_2.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Ponto_Notavel_2.TabIndex = 16
        Me.Lbl_Ponto_Notavel_2.Text = "Ponto Notável:"
        Me.Lbl_Ponto_Notavel_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_D_Angulo
        '
        Me.Txt_D_Angulo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Angulo.Location = New System.Drawing.Point(405, 183)
        Me.Txt_D_Angulo.MaxLength = 20
        Me.Txt_D_Angulo.Name = "Txt_D_Angulo"
        Me.Txt_D_Angulo.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Angulo.TabIndex = 28
        Me.Txt_D_Angulo.Text = "0,00"
        Me.Txt_D_Angulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_C_Nox
        '
        Me.Txt_C_Nox.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_C_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_C_Nox.Location = New System.Drawing.Point(113, 96)
        Me.Txt_C_Nox.MaxLength = 20
        Me.Txt_C_Nox.Name = "Txt_C_Nox"
        Me.Txt_C_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_C_Nox.TabIndex = 13
        Me.Txt_C_Nox.Text = "0.000"
        Me.Txt_C_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Noy
        '
        Me.Txt_T_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Noy.Location = New System.Drawing.Point(256, 212)
        Me.Txt_T_Noy.MaxLength = 20
        Me.Txt_T_Noy.Name = "Txt_T_Noy"
        Me.Txt_T_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Noy.TabIndex = 35
        Me.Txt_T_Noy.Text = "0,000"
        Me.Txt_T_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_C_Nox
        '
        Me.Lbl_C_Nox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_C_Nox.AutoSize = True
        Me.Lbl_C_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_C_Nox.Location = New System.Drawing.Point(90, 100)
        Me.Lbl_C_Nox.Name = "Lbl_C_Nox"
        Me.Lbl_C_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_C_Nox.TabIndex = 12
        Me.Lbl_C_Nox.Text = "X:"
        Me.Lbl_C_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_T_Noy
        '
        Me.Lbl_T_Noy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_T_Noy.AutoSize = True
        Me.Lbl_T_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_T_Noy.Location = New System.Drawing.Point(233, 216)
        Me.Lbl_T_Noy.Name = "Lbl_T_Noy"
        Me.Lbl_T_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_T_Noy.TabIndex = 34
        Me.Lbl_T_Noy.Text = "Y:"
        Me.Lbl_T_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ponto_Notavel_2
        '
        Me.Txt_Ds_Ponto_Notavel_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ds_Ponto_Notavel_2.Location = New System.Drawing.Point(7, 154)
        Me.Txt_Ds_Ponto_Notavel_2.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel_2.Name = "Txt_Ds_Ponto_Notavel_2"
        Me.Txt_Ds_Ponto_Notavel_2.ReadOnly = True
        Me.Txt_Ds_Ponto_Notavel_2.Size = New System.Drawing.Size(932, 23)
        Me.Txt_Ds_Ponto_Notavel_2.TabIndex = 21
        Me.Txt_Ds_Ponto_Notavel_2.TabStop = False
        '
        'Txt_T_Nox
        '
        Me.Txt_T_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Nox.Location = New System.Drawing.Point(113, 212)
        Me.Txt_T_Nox.MaxLength = 20
        Me.Txt_T_Nox.Name = "Txt_T_Nox"
        Me.Txt_T_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Nox.TabIndex = 33
        Me.Txt_T_Nox.Text = "0,000"
        Me.Txt_T_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_C_Noy
        '
        Me.Txt_C_Noy.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_C_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_C_Noy.Location = New System.Drawing.Point(256, 96)
        Me.Txt_C_Noy.MaxLength = 20
        Me.Txt_C_Noy.Name = "Txt_C_Noy"
        Me.Txt_C_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_C_Noy.TabIndex = 15
        Me.Txt_C_Noy.Text = "0.000"
        Me.Txt_C_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_T_Nox
        '
        Me.Lbl_T_Nox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_T_Nox.AutoSize = True
        Me.Lbl_T_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_T_Nox.Location = New System.Drawing.Point(90, 216)
        Me.Lbl_T_Nox.Name = "Lbl_T_Nox"
        Me.Lbl_T_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_T_Nox.TabIndex = 32
        Me.Lbl_T_Nox.Text = "X:"
        Me.Lbl_T_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Ponto_Notavel_2
        '
        Me.Txt_Id_Ponto_Notavel_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel_2.Location = New System.Drawing.Point(113, 125)
        Me.Txt_Id_Ponto_Notavel_2.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel_2.Name = "Txt_Id_Ponto_Notavel_2"
        Me.Txt_Id_Ponto_Notavel_2.ReadOnly = True
        Me.Txt_Id_Ponto_Notavel_2.Size = New System.Drawing.Size(111, 23)
        Me.Txt_Id_Ponto_Notavel_2.TabIndex = 17
        Me.Txt_Id_Ponto_Notavel_2.TabStop = False
        Me.Txt_Id_Ponto_Notavel_2.Text = "0"
        Me.Txt_Id_Ponto_Notavel_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_D_Noy
        '
        Me.Txt_D_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Noy.Location = New System.Drawing.Point(256, 183)
        Me.Txt_D_Noy.MaxLength = 20
        Me.Txt_D_Noy.Name = "Txt_D_Noy"
        Me.Txt_D_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Noy.TabIndex = 26
        Me.Txt_D_Noy.Text = "0,000"
        Me.Txt_D_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_C_Noy
        '
        Me.Lbl_C_Noy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_C_Noy.AutoSize = True
        Me.Lbl_C_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_C_Noy.Location = New System.Drawing.Point(233, 100)
        Me.Lbl_C_Noy.Name = "Lbl_C_Noy"
        Me.Lbl_C_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_C_Noy.TabIndex = 14
        Me.Lbl_C_Noy.Text = "Y:"
        Me.Lbl_C_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_D_Noy
        '
        Me.Lbl_D_Noy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_D_Noy.AutoSize = True
        Me.Lbl_D_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_D_Noy.Location = New System.Drawing.Point(233, 187)
        Me.Lbl_D_Noy.Name = "Lbl_D_Noy"
        Me.Lbl_D_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_D_Noy.TabIndex = 25
        Me.Lbl_D_Noy.Text = "Y:"
        Me.Lbl_D_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Posicao_1
        '
        Me.Lbl_Posicao_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Posicao_1.AutoSize = True
        Me.Lbl_Posicao_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_1.Location = New System.Drawing.Point(233, 43)
        Me.Lbl_Posicao_1.Name = "Lbl_Posicao_1"
        Me.Lbl_Posicao_1.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_1.TabIndex = 7
        Me.Lbl_Posicao_1.Text = "Posição:"
        Me.Lbl_Posicao_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_D_Nox
        '
        Me.Txt_D_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Nox.Location = New System.Drawing.Point(113, 183)
        Me.Txt_D_Nox.MaxLength = 20
        Me.Txt_D_Nox.Name = "Txt_D_Nox"
        Me.Txt_D_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Nox.TabIndex = 24
        Me.Txt_D_Nox.Text = "0,000"
        Me.Txt_D_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_D_Nox
        '
        Me.Lbl_D_Nox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_D_Nox.AutoSize = True
        Me.Lbl_D_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_D_Nox.Location = New System.Drawing.Point(90, 187)
        Me.Lbl_D_Nox.Name = "Lbl_D_Nox"
        Me.Lbl_D_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_D_Nox.TabIndex = 23
        Me.Lbl_D_Nox.Text = "X:"
        Me.Lbl_D_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Posicao_1
        '
        Me.Txt_Posicao_1.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Posicao_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Posicao_1.Location = New System.Drawing.Point(290, 39)
        Me.Txt_Posicao_1.MaxLength = 20
        Me.Txt_Posicao_1.Name = "Txt_Posicao_1"
        Me.Txt_Posicao_1.Size = New System.Drawing.Size(77, 23)
        Me.Txt_Posicao_1.TabIndex = 8
        Me.Txt_Posicao_1.Text = "0"
        Me.Txt_Posicao_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Ponto_Notavel_1
        '
        Me.Txt_Sg_Ponto_Notavel_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Ponto_Notavel_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel_1.Location = New System.Drawing.Point(373, 38)
        Me.Txt_Sg_Ponto_Notavel_1.MaxLength = 20
        Me.Txt_Sg_Ponto_Notavel_1.Name = "Txt_Sg_Ponto_Notavel_1"
        Me.Txt_Sg_Ponto_Notavel_1.ReadOnly = True
        Me.Txt_Sg_Ponto_Notavel_1.Size = New System.Drawing.Size(566, 23)
        Me.Txt_Sg_Ponto_Notavel_1.TabIndex = 9
        Me.Txt_Sg_Ponto_Notavel_1.TabStop = False
        Me.Txt_Sg_Ponto_Notavel_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ponto_Notavel_1
        '
        Me.Lbl_Ponto_Notavel_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Ponto_Notavel_1.AutoSize = True
        Me.Lbl_Ponto_Notavel_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ponto_Notavel_1.Location = New System.Drawing.Point(7, 43)
        Me.Lbl_Ponto_Notavel_1.Name = "Lbl_Ponto_Notavel_1"
        Me.Lbl_Ponto_Notavel_1.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Ponto_Notavel_1.TabIndex = 5
        Me.Lbl_Ponto_Notavel_1.Text = "Ponto Notável:"
        Me.Lbl_Ponto_Notavel_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Ponto_Notavel_1
        '
        Me.Txt_Id_Ponto_Notavel_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Ponto_Notavel_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel_1.Location = New System.Drawing.Point(113, 39)
        Me.Txt_Id_Ponto_Notavel_1.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel_1.Name = "Txt_Id_Ponto_Notavel_1"
        Me.Txt_Id_Ponto_Notavel_1.ReadOnly = True
        Me.Txt_Id_Ponto_Notavel_1.Size = New System.Drawing.Size(111, 23)
        Me.Txt_Id_Ponto_Notavel_1.TabIndex = 6
        Me.Txt_Id_Ponto_Notavel_1.TabStop = False
        Me.Txt_Id_Ponto_Notavel_1.Text = "0"
        Me.Txt_Id_Ponto_Notavel_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_F_Nox
        '
        Me.Txt_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Nox.Location = New System.Drawing.Point(113, 9)
        Me.Txt_F_Nox.MaxLength = 20
        Me.Txt_F_Nox.Name = "Txt_F_Nox"
        Me.Txt_F_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_F_Nox.TabIndex = 2
        Me.Txt_F_Nox.Text = "0.000"
        Me.Txt_F_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_F_Nox
        '
        Me.Lbl_F_Nox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_F_Nox.AutoSize = True
        Me.Lbl_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_F_Nox.Location = New System.Drawing.Point(90, 13)
        Me.Lbl_F_Nox.Name = "Lbl_F_Nox"
        Me.Lbl_F_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_F_Nox.TabIndex = 1
        Me.Lbl_F_Nox.Text = "X:"
        Me.Lbl_F_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_F_Noy
        '
        Me.Lbl_F_Noy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_F_Noy.AutoSize = True
        Me.Lbl_F_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_F_Noy.Location = New System.Drawing.Point(233, 13)
        Me.Lbl_F_Noy.Name = "Lbl_F_Noy"
        Me.Lbl_F_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_F_Noy.TabIndex = 3
        Me.Lbl_F_Noy.Text = "Y:"
        Me.Lbl_F_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_F_Noy
        '
        Me.Txt_F_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Noy.Location = New System.Drawing.Point(256, 9)
        Me.Txt_F_Noy.MaxLength = 20
        Me.Txt_F_Noy.Name = "Txt_F_Noy"
        Me.Txt_F_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_F_Noy.TabIndex = 4
        Me.Txt_F_Noy.Text = "0.000"
        Me.Txt_F_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Frm_Cadastro_Un_Seccionador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(974, 466)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Un_Seccionador"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Unidade Seccionador"
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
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

End Class
