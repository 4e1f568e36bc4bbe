Partial Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Tcl_Dados_Tpg_Localizacao
        '
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Me.Tcl_Dados_Tpg_Localizacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(957, 273)
        Me.Tcl_Dados_Tpg_Localizacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Localizacao.Text = "Localização"
        '
        'Lbl_Texto
        '
        Me.Lbl_Texto.AutoSize = True
        Me.Lbl_Texto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Texto.Location = New System.Drawing.Point(7, 243)
        Me.Lbl_Texto.Name = "Lbl_Texto"
        Me.Lbl_Texto.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Texto.TabIndex = 80
        Me.Lbl_Texto.Text = "Texto Mapa:"
        Me.Lbl_Texto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Texto
        '
        Me.Txt_Texto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Texto.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Texto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Texto.Location = New System.Drawing.Point(104, 239)
        Me.Txt_Texto.MaxLength = 255
        Me.Txt_Texto.Name = "Txt_Texto"
        Me.Txt_Texto.ReadOnly = True
        Me.Txt_Texto.Size = New System.Drawing.Size(847, 23)
        Me.Txt_Texto.TabIndex = 81
        Me.Txt_Texto.TabStop = False
        '
        'Txt_Id_Situacao_Segmento_Baixa_Tensao
        '
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(104, 210)
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao.MaxLength = 20
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao.Name = "Txt_Id_Situacao_Segmento_Baixa_Tensao"
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao.ReadOnly = True
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao.TabIndex = 71
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao.TabStop = False
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao.Text = "0"
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Segmento_Baixa_Tensao
        '
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(380, 210)
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao.MaxLength = 2
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao.Name = "Txt_Sg_Situacao_Segmento_Baixa_Tensao"
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao.ReadOnly = True
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao.TabIndex = 78
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao.TabStop = False
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Situacao_Segmento_Baixa_Tensao
        '
        Me.Lbl_Situacao_Segmento_Baixa_Tensao.AutoSize = True
        Me.Lbl_Situacao_Segmento_Baixa_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(7, 214)
        Me.Lbl_Situacao_Segmento_Baixa_Tensao.Name = "Lbl_Situacao_Segmento_Baixa_Tensao"
        Me.Lbl_Situacao_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Segmento_Baixa_Tensao.TabIndex = 70
        Me.Lbl_Situacao_Segmento_Baixa_Tensao.Text = "Situação:"
        Me.Lbl_Situacao_Segmento_Baixa_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Segmento_Baixa_Tensao
        '
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(412, 210)
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao.MaxLength = 255
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao.Name = "Txt_Ds_Situacao_Segmento_Baixa_Tensao"
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao.ReadOnly = True
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(539, 23)
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao.TabIndex = 79
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao.TabStop = False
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
        Me.Txt_Id_Proprietario.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Proprietario.MaxLength = 20
        Me.Txt_Id_Proprietario.Name = "Txt_Id_Proprietario"
        Me.Txt_Id_Proprietario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Proprietario.TabIndex = 51
        Me.Txt_Id_Proprietario.Text = "0"
        Me.Txt_Id_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Regiao
        '
        Me.Txt_Ds_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao.Location = New System.Drawing.Point(412, 181)
        Me.Txt_Ds_Regiao.MaxLength = 255
        Me.Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Me.Txt_Ds_Regiao.ReadOnly = True
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(539, 23)
        Me.Txt_Ds_Regiao.TabIndex = 69
        Me.Txt_Ds_Regiao.TabStop = False
        '
        'Txt_Id_Regiao
        '
        Me.Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Id_Regiao.MaxLength = 20
        Me.Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Me.Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao.TabIndex = 61
        Me.Txt_Id_Regiao.Text = "0"
        Me.Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Proprietario
        '
        Me.Lbl_Proprietario.AutoSize = True
        Me.Lbl_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Proprietario.Name = "Lbl_Proprietario"
        Me.Lbl_Proprietario.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Proprietario.TabIndex = 50
        Me.Lbl_Proprietario.Text = "Proprietário:"
        Me.Lbl_Proprietario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Regiao
        '
        Me.Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao.Location = New System.Drawing.Point(380, 181)
        Me.Txt_Sg_Regiao.MaxLength = 2
        Me.Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Me.Txt_Sg_Regiao.ReadOnly = True
        Me.Txt_Sg_Regiao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao.TabIndex = 68
        Me.Txt_Sg_Regiao.TabStop = False
        Me.Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(7, 184)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 60
        Me.Lbl_Regiao.Text = "Região:"
        Me.Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Proprietario
        '
        Me.Txt_Sg_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Proprietario.MaxLength = 2
        Me.Txt_Sg_Proprietario.Name = "Txt_Sg_Proprietario"
        Me.Txt_Sg_Proprietario.ReadOnly = True
        Me.Txt_Sg_Proprietario.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario.TabIndex = 58
        Me.Txt_Sg_Proprietario.TabStop = False
        Me.Txt_Sg_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Un_Transformador
        '
        Me.Txt_Id_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Transformador.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Un_Transformador.MaxLength = 20
        Me.Txt_Id_Un_Transformador.Name = "Txt_Id_Un_Transformador"
        Me.Txt_Id_Un_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Transformador.TabIndex = 41
        Me.Txt_Id_Un_Transformador.Text = "0"
        Me.Txt_Id_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Un_Transformador
        '
        Me.Lbl_Un_Transformador.AutoSize = True
        Me.Lbl_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Un_Transformador.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Un_Transformador.Name = "Lbl_Un_Transformador"
        Me.Lbl_Un_Transformador.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Un_Transformador.TabIndex = 40
        Me.Lbl_Un_Transformador.Text = "Unid.Transf.:"
        Me.Lbl_Un_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Un_Transformador
        '
        Me.Txt_Ds_Un_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Transformador.Location = New System.Drawing.Point(480, 123)
        Me.Txt_Ds_Un_Transformador.MaxLength = 255
        Me.Txt_Ds_Un_Transformador.Name = "Txt_Ds_Un_Transformador"
        Me.Txt_Ds_Un_Transformador.ReadOnly = True
        Me.Txt_Ds_Un_Transformador.Size = New System.Drawing.Size(471, 23)
        Me.Txt_Ds_Un_Transformador.TabIndex = 49
        Me.Txt_Ds_Un_Transformador.TabStop = False
        '
        'Txt_In_Un_Transformador
        '
        Me.Txt_In_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_In_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Transformador.Location = New System.Drawing.Point(380, 123)
        Me.Txt_In_Un_Transformador.MaxLength = 10
        Me.Txt_In_Un_Transformador.Name = "Txt_In_Un_Transformador"
        Me.Txt_In_Un_Transformador.ReadOnly = True
        Me.Txt_In_Un_Transformador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_In_Un_Transformador.TabIndex = 48
        Me.Txt_In_Un_Transformador.TabStop = False
        Me.Txt_In_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Localiza_Situacao_Segmento_Baixa_Tensao
        '
        Me.Btn_Localiza_Situacao_Segmento_Baixa_Tensao.Enabled = False
        Me.Btn_Localiza_Situacao_Segmento_Baixa_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Segmento_Baixa_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(238, 210)
        Me.Btn_Localiza_Situacao_Segmento_Baixa_Tensao.Name = "Btn_Localiza_Situacao_Segmento_Baixa_Tensao"
        Me.Btn_Localiza_Situacao_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Segmento_Baixa_Tensao.TabIndex = 72
        Me.Btn_Localiza_Situacao_Segmento_Baixa_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Segmento_Baixa_Tensao, "Localiza")
        Me.Btn_Localiza_Situacao_Segmento_Baixa_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Situacao_Segmento_Baixa_Tensao
        '
        Me.Btn_Cadastro_Situacao_Segmento_Baixa_Tensao.Enabled = False
        Me.Btn_Cadastro_Situacao_Segmento_Baixa_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Situacao_Segmento_Baixa_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Situacao_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(353, 210)
        Me.Btn_Cadastro_Situacao_Segmento_Baixa_Tensao.Name = "Btn_Cadastro_Situacao_Segmento_Baixa_Tensao"
        Me.Btn_Cadastro_Situacao_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Segmento_Baixa_Tensao.TabIndex = 77
        Me.Btn_Cadastro_Situacao_Segmento_Baixa_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Segmento_Baixa_Tensao, "Cadastro")
        Me.Btn_Cadastro_Situacao_Segmento_Baixa_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao
        '
        Me.Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao.Enabled = False
        Me.Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(284, 210)
        Me.Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao.Name = "Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao"
        Me.Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao.TabIndex = 74
        Me.Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao
        '
        Me.Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao.Enabled = False
        Me.Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(307, 210)
        Me.Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao.Name = "Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao"
        Me.Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao.TabIndex = 75
        Me.Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao
        '
        Me.Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao.Enabled = False
        Me.Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(330, 210)
        Me.Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao.Name = "Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao"
        Me.Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao.TabIndex = 76
        Me.Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao
        '
        Me.Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao.Enabled = False
        Me.Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(261, 210)
        Me.Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao.Name = "Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao"
        Me.Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao.TabIndex = 73
        Me.Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Regiao
        '
        Me.Btn_Localiza_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Regiao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Regiao.Location = New System.Drawing.Point(238, 181)
        Me.Btn_Localiza_Regiao.Name = "Btn_Localiza_Regiao"
        Me.Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Regiao.TabIndex = 62
        Me.Btn_Localiza_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Regiao, "Localiza")
        Me.Btn_Localiza_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Un_Seccionador
        '
        Me.Btn_Localiza_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Seccionador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Seccionador.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Un_Seccionador.Name = "Btn_Localiza_Un_Seccionador"
        Me.Btn_Localiza_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Seccionador.TabIndex = 32
        Me.Btn_Localiza_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Seccionador, "Localiza")
        Me.Btn_Localiza_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Un_Seccionador
        '
        Me.Btn_Cadastro_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Un_Seccionador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Un_Seccionador.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Un_Seccionador.Name = "Btn_Cadastro_Un_Seccionador"
        Me.Btn_Cadastro_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Un_Seccionador.TabIndex = 37
        Me.Btn_Cadastro_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Un_Seccionador, "Cadastro")
        Me.Btn_Cadastro_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Un_Seccionador
        '
        Me.Btn_Reg_Ant_Un_Seccionador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Un_Seccionador.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Un_Seccionador.Name = "Btn_Reg_Ant_Un_Seccionador"
        Me.Btn_Reg_Ant_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Un_Seccionador.TabIndex = 34
        Me.Btn_Reg_Ant_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Un_Seccionador, "Registro Anterior")
        Me.Btn_Reg_Ant_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Un_Seccionador
        '
        Me.Btn_Reg_Prox_Un_Seccionador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Un_Seccionador.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Un_Seccionador.Name = "Btn_Reg_Prox_Un_Seccionador"
        Me.Btn_Reg_Prox_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Un_Seccionador.TabIndex = 35
        Me.Btn_Reg_Prox_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Un_Seccionador, "Próximo Registro")
        Me.Btn_Reg_Prox_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Proprietario
        '
        Me.Btn_Localiza_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Proprietario.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Proprietario.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Proprietario.Name = "Btn_Localiza_Proprietario"
        Me.Btn_Localiza_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Proprietario.TabIndex = 52
        Me.Btn_Localiza_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Proprietario, "Localiza")
        Me.Btn_Localiza_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Un_Seccionador
        '
        Me.Btn_Reg_Pri_Un_Seccionador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Un_Seccionador.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Un_Seccionador.Name = "Btn_Reg_Pri_Un_Seccionador"
        Me.Btn_Reg_Pri_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Un_Seccionador.TabIndex = 33
        Me.Btn_Reg_Pri_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Un_Seccionador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Un_Seccionador
        '
        Me.Btn_Reg_Ult_Un_Seccionador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Un_Seccionador.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Un_Seccionador.Name = "Btn_Reg_Ult_Un_Seccionador"
        Me.Btn_Reg_Ult_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Un_Seccionador.TabIndex = 36
        Me.Btn_Reg_Ult_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Un_Seccionador, "Último Registro")
        Me.Btn_Reg_Ult_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Proprietario
        '
        Me.Btn_Reg_Ult_Proprietario.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Proprietario.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Proprietario.Name = "Btn_Reg_Ult_Proprietario"
        Me.Btn_Reg_Ult_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Proprietario.TabIndex = 56
        Me.Btn_Reg_Ult_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Proprietario, "Último Registro")
        Me.Btn_Reg_Ult_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Alimentador
        '
        Me.Btn_Reg_Ult_Alimentador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Alimentador.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Alimentador.Name = "Btn_Reg_Ult_Alimentador"
        Me.Btn_Reg_Ult_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Alimentador.TabIndex = 26
        Me.Btn_Reg_Ult_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Alimentador, "Último Registro")
        Me.Btn_Reg_Ult_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Proprietario
        '
        Me.Btn_Reg_Pri_Proprietario.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Proprietario.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Proprietario.Name = "Btn_Reg_Pri_Proprietario"
        Me.Btn_Reg_Pri_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Proprietario.TabIndex = 53
        Me.Btn_Reg_Pri_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Proprietario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Regiao
        '
        Me.Btn_Cadastro_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Regiao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Regiao.Location = New System.Drawing.Point(353, 181)
        Me.Btn_Cadastro_Regiao.Name = "Btn_Cadastro_Regiao"
        Me.Btn_Cadastro_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Regiao.TabIndex = 67
        Me.Btn_Cadastro_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Regiao, "Cadastro")
        Me.Btn_Cadastro_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Un_Transformador
        '
        Me.Btn_Localiza_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Transformador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Transformador.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Un_Transformador.Name = "Btn_Localiza_Un_Transformador"
        Me.Btn_Localiza_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Transformador.TabIndex = 42
        Me.Btn_Localiza_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Transformador, "Localiza")
        Me.Btn_Localiza_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Regiao
        '
        Me.Btn_Reg_Ult_Regiao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Regiao.Location = New System.Drawing.Point(330, 181)
        Me.Btn_Reg_Ult_Regiao.Name = "Btn_Reg_Ult_Regiao"
        Me.Btn_Reg_Ult_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Regiao.TabIndex = 66
        Me.Btn_Reg_Ult_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Regiao, "Último Registro")
        Me.Btn_Reg_Ult_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Proprietario
        '
        Me.Btn_Cadastro_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Proprietario.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Proprietario.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Proprietario.Name = "Btn_Cadastro_Proprietario"
        Me.Btn_Cadastro_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Proprietario.TabIndex = 57
        Me.Btn_Cadastro_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Proprietario, "Cadastro")
        Me.Btn_Cadastro_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Proprietario
        '
        Me.Btn_Reg_Prox_Proprietario.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Proprietario.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Proprietario.Name = "Btn_Reg_Prox_Proprietario"
        Me.Btn_Reg_Prox_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Proprietario.TabIndex = 55
        Me.Btn_Reg_Prox_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Proprietario, "Próximo Registro")
        Me.Btn_Reg_Prox_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Proprietario
        '
        Me.Btn_Reg_Ant_Proprietario.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Proprietario.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Proprietario.Name = "Btn_Reg_Ant_Proprietario"
        Me.Btn_Reg_Ant_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Proprietario.TabIndex = 54
        Me.Btn_Reg_Ant_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Proprietario, "Registro Anterior")
        Me.Btn_Reg_Ant_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Conjunto_Eletrico
        '
        Me.Btn_Localiza_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Conjunto_Eletrico.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Conjunto_Eletrico.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Conjunto_Eletrico.Name = "Btn_Localiza_Conjunto_Eletrico"
        Me.Btn_Localiza_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Conjunto_Eletrico.TabIndex = 2
        Me.Btn_Localiza_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Conjunto_Eletrico, "Localiza")
        Me.Btn_Localiza_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Un_Transformador
        '
        Me.Btn_Cadastro_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Un_Transformador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Un_Transformador.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Un_Transformador.Name = "Btn_Cadastro_Un_Transformador"
        Me.Btn_Cadastro_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Un_Transformador.TabIndex = 47
        Me.Btn_Cadastro_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Un_Transformador, "Cadastro")
        Me.Btn_Cadastro_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Regiao
        '
        Me.Btn_Reg_Ant_Regiao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Regiao.Location = New System.Drawing.Point(284, 181)
        Me.Btn_Reg_Ant_Regiao.Name = "Btn_Reg_Ant_Regiao"
        Me.Btn_Reg_Ant_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Regiao.TabIndex = 64
        Me.Btn_Reg_Ant_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Regiao, "Registro Anterior")
        Me.Btn_Reg_Ant_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Regiao
        '
        Me.Btn_Reg_Prox_Regiao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Regiao.Location = New System.Drawing.Point(307, 181)
        Me.Btn_Reg_Prox_Regiao.Name = "Btn_Reg_Prox_Regiao"
        Me.Btn_Reg_Prox_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Regiao.TabIndex = 65
        Me.Btn_Reg_Prox_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Regiao, "Próximo Registro")
        Me.Btn_Reg_Prox_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Un_Transformador
        '
        Me.Btn_Reg_Ant_Un_Transformador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Un_Transformador.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Un_Transformador.Name = "Btn_Reg_Ant_Un_Transformador"
        Me.Btn_Reg_Ant_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Un_Transformador.TabIndex = 44
        Me.Btn_Reg_Ant_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Un_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Regiao
        '
        Me.Btn_Reg_Pri_Regiao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Regiao.Location = New System.Drawing.Point(261, 181)
        Me.Btn_Reg_Pri_Regiao.Name = "Btn_Reg_Pri_Regiao"
        Me.Btn_Reg_Pri_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Regiao.TabIndex = 63
        Me.Btn_Reg_Pri_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Regiao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Un_Transformador
        '
        Me.Btn_Reg_Prox_Un_Transformador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Un_Transformador.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Un_Transformador.Name = "Btn_Reg_Prox_Un_Transformador"
        Me.Btn_Reg_Prox_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Un_Transformador.TabIndex = 45
        Me.Btn_Reg_Prox_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Un_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Alimentador
        '
        Me.Btn_Reg_Pri_Alimentador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Alimentador.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Alimentador.Name = "Btn_Reg_Pri_Alimentador"
        Me.Btn_Reg_Pri_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Alimentador.TabIndex = 23
        Me.Btn_Reg_Pri_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Alimentador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Un_Transformador
        '
        Me.Btn_Reg_Pri_Un_Transformador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Un_Transformador.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Un_Transformador.Name = "Btn_Reg_Pri_Un_Transformador"
        Me.Btn_Reg_Pri_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Un_Transformador.TabIndex = 43
        Me.Btn_Reg_Pri_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Un_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Un_Transformador
        '
        Me.Btn_Reg_Ult_Un_Transformador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Un_Transformador.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Un_Transformador.Name = "Btn_Reg_Ult_Un_Transformador"
        Me.Btn_Reg_Ult_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Un_Transformador.TabIndex = 46
        Me.Btn_Reg_Ult_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Un_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Conjunto_Eletrico
        '
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Name = "Btn_Reg_Ult_Conjunto_Eletrico"
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabIndex = 6
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Conjunto_Eletrico, "Último Registro")
        Me.Btn_Reg_Ult_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Subestacao
        '
        Me.Btn_Reg_Ult_Subestacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Subestacao.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Subestacao.Name = "Btn_Reg_Ult_Subestacao"
        Me.Btn_Reg_Ult_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Subestacao.TabIndex = 16
        Me.Btn_Reg_Ult_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Subestacao, "Último Registro")
        Me.Btn_Reg_Ult_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Alimentador
        '
        Me.Btn_Localiza_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Alimentador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Alimentador.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Alimentador.Name = "Btn_Localiza_Alimentador"
        Me.Btn_Localiza_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Alimentador.TabIndex = 22
        Me.Btn_Localiza_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Alimentador, "Localiza")
        Me.Btn_Localiza_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Subestacao
        '
        Me.Btn_Reg_Pri_Subestacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Subestacao.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Subestacao.Name = "Btn_Reg_Pri_Subestacao"
        Me.Btn_Reg_Pri_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Subestacao.TabIndex = 13
        Me.Btn_Reg_Pri_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Subestacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Subestacao
        '
        Me.Btn_Reg_Prox_Subestacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Subestacao.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Subestacao.Name = "Btn_Reg_Prox_Subestacao"
        Me.Btn_Reg_Prox_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Subestacao.TabIndex = 15
        Me.Btn_Reg_Prox_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Subestacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Alimentador
        '
        Me.Btn_Reg_Prox_Alimentador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Alimentador.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Alimentador.Name = "Btn_Reg_Prox_Alimentador"
        Me.Btn_Reg_Prox_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Alimentador.TabIndex = 25
        Me.Btn_Reg_Prox_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Alimentador, "Próximo Registro")
        Me.Btn_Reg_Prox_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Conjunto_Eletrico
        '
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Image = My.Resources.Resources.seta_anterior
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
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Name = "Btn_Reg_Prox_Conjunto_Eletrico"
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabIndex = 5
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Conjunto_Eletrico, "Próximo Registro")
        Me.Btn_Reg_Prox_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Subestacao
        '
        Me.Btn_Reg_Ant_Subestacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Subestacao.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Subestacao.Name = "Btn_Reg_Ant_Subestacao"
        Me.Btn_Reg_Ant_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Subestacao.TabIndex = 14
        Me.Btn_Reg_Ant_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Subestacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Alimentador
        '
        Me.Btn_Cadastro_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Alimentador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Alimentador.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Alimentador.Name = "Btn_Cadastro_Alimentador"
        Me.Btn_Cadastro_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Alimentador.TabIndex = 27
        Me.Btn_Cadastro_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Alimentador, "Cadastro")
        Me.Btn_Cadastro_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Subestacao
        '
        Me.Btn_Localiza_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Subestacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Subestacao.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Subestacao.Name = "Btn_Localiza_Subestacao"
        Me.Btn_Localiza_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Subestacao.TabIndex = 12
        Me.Btn_Localiza_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Subestacao, "Localiza")
        Me.Btn_Localiza_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Conjunto_Eletrico
        '
        Me.Btn_Cadastro_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Conjunto_Eletrico.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Conjunto_Eletrico.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Conjunto_Eletrico.Name = "Btn_Cadastro_Conjunto_Eletrico"
        Me.Btn_Cadastro_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Conjunto_Eletrico.TabIndex = 7
        Me.Btn_Cadastro_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Conjunto_Eletrico, "Cadastro")
        Me.Btn_Cadastro_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Subestacao
        '
        Me.Btn_Cadastro_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Subestacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Subestacao.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Subestacao.Name = "Btn_Cadastro_Subestacao"
        Me.Btn_Cadastro_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Subestacao.TabIndex = 17
        Me.Btn_Cadastro_Subestacao.TabStop = False
    End Sub
End Class
