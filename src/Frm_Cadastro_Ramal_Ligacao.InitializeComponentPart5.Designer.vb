Partial Class Frm_Cadastro_Ramal_Ligacao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Txt_Id_Tipo_Condutor.Location = New System.Drawing.Point(781, 36)
        Me.Txt_Id_Tipo_Condutor.MaxLength = 20
        Me.Txt_Id_Tipo_Condutor.Name = "Txt_Id_Tipo_Condutor"
        Me.Txt_Id_Tipo_Condutor.Size = New System.Drawing.Size(49, 23)
        Me.Txt_Id_Tipo_Condutor.TabIndex = 7
        Me.Txt_Id_Tipo_Condutor.TabStop = False
        Me.Txt_Id_Tipo_Condutor.Text = "1"
        Me.Txt_Id_Tipo_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Tipo_Condutor.Visible = False
        '
        'Txt_Id_Segmento_Condutor
        '
        Me.Txt_Id_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Condutor.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Segmento_Condutor.MaxLength = 20
        Me.Txt_Id_Segmento_Condutor.Name = "Txt_Id_Segmento_Condutor"
        Me.Txt_Id_Segmento_Condutor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Condutor.TabIndex = 1
        Me.Txt_Id_Segmento_Condutor.Text = "0"
        Me.Txt_Id_Segmento_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Segmento_Condutor
        '
        Me.Txt_Ds_Segmento_Condutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Condutor.Location = New System.Drawing.Point(10, 36)
        Me.Txt_Ds_Segmento_Condutor.MaxLength = 255
        Me.Txt_Ds_Segmento_Condutor.Name = "Txt_Ds_Segmento_Condutor"
        Me.Txt_Ds_Segmento_Condutor.ReadOnly = True
        Me.Txt_Ds_Segmento_Condutor.Size = New System.Drawing.Size(942, 23)
        Me.Txt_Ds_Segmento_Condutor.TabIndex = 9
        Me.Txt_Ds_Segmento_Condutor.TabStop = False
        '
        'Lbl_Segmento_Condutor
        '
        Me.Lbl_Segmento_Condutor.AutoSize = True
        Me.Lbl_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Segmento_Condutor.Location = New System.Drawing.Point(7, 10)
        Me.Lbl_Segmento_Condutor.Name = "Lbl_Segmento_Condutor"
        Me.Lbl_Segmento_Condutor.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Segmento_Condutor.TabIndex = 0
        Me.Lbl_Segmento_Condutor.Text = "Seg. Condutor:"
        Me.Lbl_Segmento_Condutor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Segmento_Condutor
        '
        Me.Txt_Sg_Segmento_Condutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Segmento_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Condutor.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Segmento_Condutor.MaxLength = 100
        Me.Txt_Sg_Segmento_Condutor.Name = "Txt_Sg_Segmento_Condutor"
        Me.Txt_Sg_Segmento_Condutor.ReadOnly = True
        Me.Txt_Sg_Segmento_Condutor.Size = New System.Drawing.Size(572, 23)
        Me.Txt_Sg_Segmento_Condutor.TabIndex = 8
        Me.Txt_Sg_Segmento_Condutor.TabStop = False
        Me.Txt_Sg_Segmento_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tcl_Dados_Tpg_Localizacao
        '
        Me.Tcl_Dados_Tpg_Localizacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Situacao_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Situacao_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Situacao_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Situacao_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Situacao_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Situacao_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Situacao_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Situacao_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Situacao_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Situacao_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_In_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Me.Tcl_Dados_Tpg_Localizacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(957, 234)
        Me.Tcl_Dados_Tpg_Localizacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Localizacao.Text = "Localização"
        '
        'Txt_Id_Situacao_Ramal_Ligacao
        '
        Me.Txt_Id_Situacao_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Id_Situacao_Ramal_Ligacao.MaxLength = 20
        Me.Txt_Id_Situacao_Ramal_Ligacao.Name = "Txt_Id_Situacao_Ramal_Ligacao"
        Me.Txt_Id_Situacao_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Id_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Ramal_Ligacao.TabIndex = 61
        Me.Txt_Id_Situacao_Ramal_Ligacao.TabStop = False
        Me.Txt_Id_Situacao_Ramal_Ligacao.Text = "0"
        Me.Txt_Id_Situacao_Ramal_Ligacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Ramal_Ligacao
        '
        Me.Txt_Sg_Situacao_Ramal_Ligacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(380, 181)
        Me.Txt_Sg_Situacao_Ramal_Ligacao.MaxLength = 2
        Me.Txt_Sg_Situacao_Ramal_Ligacao.Name = "Txt_Sg_Situacao_Ramal_Ligacao"
        Me.Txt_Sg_Situacao_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Sg_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Ramal_Ligacao.TabIndex = 68
        Me.Txt_Sg_Situacao_Ramal_Ligacao.TabStop = False
        Me.Txt_Sg_Situacao_Ramal_Ligacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Situacao_Ramal_Ligacao
        '
        Me.Lbl_Situacao_Ramal_Ligacao.AutoSize = True
        Me.Lbl_Situacao_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(7, 185)
        Me.Lbl_Situacao_Ramal_Ligacao.Name = "Lbl_Situacao_Ramal_Ligacao"
        Me.Lbl_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Ramal_Ligacao.TabIndex = 60
        Me.Lbl_Situacao_Ramal_Ligacao.Text = "Situação:"
        Me.Lbl_Situacao_Ramal_Ligacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Ramal_Ligacao
        '
        Me.Txt_Ds_Situacao_Ramal_Ligacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Ramal_Ligacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(419, 181)
        Me.Txt_Ds_Situacao_Ramal_Ligacao.MaxLength = 255
        Me.Txt_Ds_Situacao_Ramal_Ligacao.Name = "Txt_Ds_Situacao_Ramal_Ligacao"
        Me.Txt_Ds_Situacao_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Ds_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(533, 23)
        Me.Txt_Ds_Situacao_Ramal_Ligacao.TabIndex = 69
        Me.Txt_Ds_Situacao_Ramal_Ligacao.TabStop = False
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
        Me.Txt_Ds_Subestacao.Size = New System.Drawing.Size(465, 23)
        Me.Txt_Ds_Subestacao.TabIndex = 19
        Me.Txt_Ds_Subestacao.TabStop = False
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
        'Lbl_Alimentador
        '
        Me.Lbl_Alimentador.AutoSize = True
        Me.Lbl_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Alimentador.Location = New System.Drawing.Point(8, 68)
        Me.Lbl_Alimentador.Name = "Lbl_Alimentador"
        Me.Lbl_Alimentador.Size = New System.Drawing.Size(76, 15)
        Me.Lbl_Alimentador.TabIndex = 20
        Me.Lbl_Alimentador.Text = "Alimentador:"
        Me.Lbl_Alimentador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_In_Un_Transformador
        '
        Me.Txt_In_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_In_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Transformador.Location = New System.Drawing.Point(381, 94)
        Me.Txt_In_Un_Transformador.MaxLength = 10
        Me.Txt_In_Un_Transformador.Name = "Txt_In_Un_Transformador"
        Me.Txt_In_Un_Transformador.ReadOnly = True
        Me.Txt_In_Un_Transformador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_In_Un_Transformador.TabIndex = 38
        Me.Txt_In_Un_Transformador.TabStop = False
        Me.Txt_In_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Subestacao
        '
        Me.Txt_Sg_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Subestacao.Location = New System.Drawing.Point(381, 36)
        Me.Txt_Sg_Subestacao.MaxLength = 20
        Me.Txt_Sg_Subestacao.Name = "Txt_Sg_Subestacao"
        Me.Txt_Sg_Subestacao.ReadOnly = True
        Me.Txt_Sg_Subestacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Subestacao.TabIndex = 18
        Me.Txt_Sg_Subestacao.TabStop = False
        Me.Txt_Sg_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Txt_Ds_Un_Transformador.Size = New System.Drawing.Size(465, 23)
        Me.Txt_Ds_Un_Transformador.TabIndex = 39
        Me.Txt_Ds_Un_Transformador.TabStop = False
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
        Me.Txt_Ds_Conjunto_Eletrico.Size = New System.Drawing.Size(465, 23)
        Me.Txt_Ds_Conjunto_Eletrico.TabIndex = 9
        Me.Txt_Ds_Conjunto_Eletrico.TabStop = False
        '
        'Txt_Sg_Alimentador
        '
        Me.Txt_Sg_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Alimentador.Location = New System.Drawing.Point(381, 65)
        Me.Txt_Sg_Alimentador.MaxLength = 20
        Me.Txt_Sg_Alimentador.Name = "Txt_Sg_Alimentador"
        Me.Txt_Sg_Alimentador.ReadOnly = True
        Me.Txt_Sg_Alimentador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Alimentador.TabIndex = 28
        Me.Txt_Sg_Alimentador.TabStop = False
        Me.Txt_Sg_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(419, 123)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.ReadOnly = True
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(533, 23)
        Me.Txt_Ds_Proprietario.TabIndex = 49
        Me.Txt_Ds_Proprietario.TabStop = False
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
        Me.Txt_Ds_Alimentador.Size = New System.Drawing.Size(465, 23)
        Me.Txt_Ds_Alimentador.TabIndex = 29
        Me.Txt_Ds_Alimentador.TabStop = False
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
        'Lbl_Subestacao
        '
        Me.Lbl_Subestacao.AutoSize = True
        Me.Lbl_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Subestacao.Location = New System.Drawing.Point(8, 39)
        Me.Lbl_Subestacao.Name = "Lbl_Subestacao"
        Me.Lbl_Subestacao.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_Subestacao.TabIndex = 10
        Me.Lbl_Subestacao.Text = "Subestação:"
        Me.Lbl_Subestacao.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(533, 23)
        Me.Txt_Ds_Regiao.TabIndex = 59
        Me.Txt_Ds_Regiao.TabStop = False
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(7, 156)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 50
        Me.Lbl_Regiao.Text = "Região:"
        Me.Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados_Tpg_Coordenadas
        '
        Me.Tcl_Dados_Tpg_Coordenadas.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Posicao_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Posicao_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Sg_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_S_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_S_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Ds_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_S_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Id_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_S_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Posicao_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Carga)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Posicao_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Sg_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Ds_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Id_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Fonte)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_F_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_F_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_F_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_F_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Coordenadas.Name = "Tcl_Dados_Tpg_Coordenadas"
        Me.Tcl_Dados_Tpg_Coordenadas.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Coordenadas.Size = New System.Drawing.Size(957, 234)
        Me.Tcl_Dados_Tpg_Coordenadas.TabIndex = 3
        Me.Tcl_Dados_Tpg_Coordenadas.Text = "Coordenadas"
        '
        'Lbl_Posicao_2
        '
        Me.Lbl_Posicao_2.AutoSize = True
        Me.Lbl_Posicao_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_2.Location = New System.Drawing.Point(232, 157)
        Me.Lbl_Posicao_2.Name = "Lbl_Posicao_2"
        Me.Lbl_Posicao_2.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_2.TabIndex = 18
        Me.Lbl_Posicao_2.Text = "Posição:"
        Me.Lbl_Posicao_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Posicao_2
        '
        Me.Txt_Posicao_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Posicao_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Posicao_2.Location = New System.Drawing.Point(289, 153)
        Me.Txt_Posicao_2.MaxLength = 20
        Me.Txt_Posicao_2.Name = "Txt_Posicao_2"
        Me.Txt_Posicao_2.ReadOnly = True
        Me.Txt_Posicao_2.Size = New System.Drawing.Size(77, 23)
        Me.Txt_Posicao_2.TabIndex = 19
        Me.Txt_Posicao_2.TabStop = False
        Me.Txt_Posicao_2.Text = "0"
        Me.Txt_Posicao_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Ponto_Notavel_2
        '
        Me.Txt_Sg_Ponto_Notavel_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Ponto_Notavel_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel_2.Location = New System.Drawing.Point(372, 153)
        Me.Txt_Sg_Ponto_Notavel_2.MaxLength = 20
        Me.Txt_Sg_Ponto_Notavel_2.Name = "Txt_Sg_Ponto_Notavel_2"
        Me.Txt_Sg_Ponto_Notavel_2.ReadOnly = True
        Me.Txt_Sg_Ponto_Notavel_2.Size = New System.Drawing.Size(580, 23)
        Me.Txt_Sg_Ponto_Notavel_2.TabIndex = 20
        Me.Txt_Sg_Ponto_Notavel_2.TabStop = False
        Me.Txt_Sg_Ponto_Notavel_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ponto_Notavel_2
        '
        Me.Lbl_Ponto_Notavel_2.AutoSize = True
        Me.Lbl_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ponto_Notavel_2.Location = New System.Drawing.Point(6, 157)
        Me.Lbl_Ponto_Notavel_2.Name = "Lbl_Ponto_Notavel_2"
        Me.Lbl_Ponto_Notavel_2.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Ponto_Notavel_2.TabIndex = 16
        Me.Lbl_Ponto_Notavel_2.Text = "Ponto Notável:"
        Me.Lbl_Ponto_Notavel_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_S_Nox
        '
        Me.Txt_S_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_S_Nox.Location = New System.Drawing.Point(112, 124)
        Me.Txt_S_Nox.MaxLength = 20
        Me.Txt_S_Nox.Name = "Txt_S_Nox"
        Me.Txt_S_Nox.ReadOnly = True
        Me.Txt_S_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_S_Nox.TabIndex = 13
        Me.Txt_S_Nox.TabStop = False
        Me.Txt_S_Nox.Text = "0.000"
        Me.Txt_S_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_S_Nox
        '
        Me.Lbl_S_Nox.AutoSize = True
        Me.Lbl_S_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_S_Nox.Location = New System.Drawing.Point(89, 128)
        Me.Lbl_S_Nox.Name = "Lbl_S_Nox"
        Me.Lbl_S_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_S_Nox.TabIndex = 12
        Me.Lbl_S_Nox.Text = "X:"
        Me.Lbl_S_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ponto_Notavel_2
        '
        Me.Txt_Ds_Ponto_Notavel_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Ponto_Notavel_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ds_Ponto_Notavel_2.Location = New System.Drawing.Point(6, 182)
        Me.Txt_Ds_Ponto_Notavel_2.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel_2.Multiline = True
        Me.Txt_Ds_Ponto_Notavel_2.Name = "Txt_Ds_Ponto_Notavel_2"
        Me.Txt_Ds_Ponto_Notavel_2.ReadOnly = True
        Me.Txt_Ds_Ponto_Notavel_2.Size = New System.Drawing.Size(946, 45)
        Me.Txt_Ds_Ponto_Notavel_2.TabIndex = 21
        Me.Txt_Ds_Ponto_Notavel_2.TabStop = False
        '
        'Txt_S_Noy
        '
        Me.Txt_S_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_S_Noy.Location = New System.Drawing.Point(255, 124)
        Me.Txt_S_Noy.MaxLength = 20
        Me.Txt_S_Noy.Name = "Txt_S_Noy"
        Me.Txt_S_Noy.ReadOnly = True
        Me.Txt_S_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_S_Noy.TabIndex = 15
        Me.Txt_S_Noy.TabStop = False
        Me.Txt_S_Noy.Text = "0.000"
        Me.Txt_S_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Ponto_Notavel_2
        '
        Me.Txt_Id_Ponto_Notavel_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel_2.Location = New System.Drawing.Point(112, 153)
        Me.Txt_Id_Ponto_Notavel_2.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel_2.Name = "Txt_Id_Ponto_Notavel_2"
        Me.Txt_Id_Ponto_Notavel_2.ReadOnly = True
        Me.Txt_Id_Ponto_Notavel_2.Size = New System.Drawing.Size(111, 23)
        Me.Txt_Id_Ponto_Notavel_2.TabIndex = 17
        Me.Txt_Id_Ponto_Notavel_2.TabStop = False
        Me.Txt_Id_Ponto_Notavel_2.Text = "0"
        Me.Txt_Id_Ponto_Notavel_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_S_Noy
        '
        Me.Lbl_S_Noy.AutoSize = True
        Me.Lbl_S_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_S_Noy.Location = New System.Drawing.Point(232, 128)
        Me.Lbl_S_Noy.Name = "Lbl_S_Noy"
        Me.Lbl_S_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_S_Noy.TabIndex = 14
        Me.Lbl_S_Noy.Text = "Y:"
        Me.Lbl_S_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Txt_Posicao_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Posicao_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Posicao_1.Location = New System.Drawing.Point(289, 35)
        Me.Txt_Posicao_1.MaxLength = 20
        Me.Txt_Posicao_1.Name = "Txt_Posicao_1"
        Me.Txt_Posicao_1.ReadOnly = True
        Me.Txt_Posicao_1.Size = New System.Drawing.Size(77, 23)
        Me.Txt_Posicao_1.TabIndex = 8
        Me.Txt_Posicao_1.TabStop = False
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
        Me.Txt_Sg_Ponto_Notavel_1.Size = New System.Drawing.Size(580, 23)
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
        Me.Txt_Ds_Ponto_Notavel_1.Size = New System.Drawing.Size(946, 45)
        Me.Txt_Ds_Ponto_Notavel_1.TabIndex = 10
        Me.Txt_Ds_Ponto_Notavel_1.TabStop = False
        '
        'Txt_Id_Ponto_Notavel_1
        '
        Me.Txt_Id_Ponto_Notavel_1.BackColor = System.Drawing.SystemColors.Control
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
        'Txt_F_Nox
        '
        Me.Txt_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Nox.Location = New System.Drawing.Point(112, 6)
        Me.Txt_F_Nox.MaxLength = 20
        Me.Txt_F_Nox.Name = "Txt_F_Nox"
        Me.Txt_F_Nox.ReadOnly = True
        Me.Txt_F_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_F_Nox.TabIndex = 2
        Me.Txt_F_Nox.TabStop = False
        Me.Txt_F_Nox.Text = "0.000"
        Me.Txt_F_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'Txt_F_Noy
        '
        Me.Txt_F_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Noy.Location = New System.Drawing.Point(255, 6)
        Me.Txt_F_Noy.MaxLength = 20
        Me.Txt_F_Noy.Name = "Txt_F_Noy"
        Me.Txt_F_Noy.ReadOnly = True
        Me.Txt_F_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_F_Noy.TabIndex = 4
        Me.Txt_F_Noy.TabStop = False
        Me.Txt_F_Noy.Text = "0.000"
        Me.Txt_F_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'Tcl_Dados_Tpg_Un_Consumidor
        '
        Me.Tcl_Dados_Tpg_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Un_Consumidor.Controls.Add(Me.Dwg_Vw_UnC_Rl)
        Me.Tcl_Dados_Tpg_Un_Consumidor.Controls.Add(Me.Tsp_Vw_UnC_Rl)
        Me.Tcl_Dados_Tpg_Un_Consumidor.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Un_Consumidor.Name = "Tcl_Dados_Tpg_Un_Consumidor"
        Me.Tcl_Dados_Tpg_Un_Consumidor.Size = New System.Drawing.Size(957, 234)
        Me.Tcl_Dados_Tpg_Un_Consumidor.TabIndex = 4
        Me.Tcl_Dados_Tpg_Un_Consumidor.Text = "UC"
        '
        'Dwg_Vw_UnC_Rl
        '
        Me.Dwg_Vw_UnC_Rl.AllowUserToAddRows = False
        Me.Dwg_Vw_UnC_Rl.AllowUserToDeleteRows = False
        Me.Dwg_Vw_UnC_Rl.AllowUserToOrderColumns = True
        Me.Dwg_Vw_UnC_Rl.AllowUserToResizeRows = False
        Me.Dwg_Vw_UnC_Rl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Vw_UnC_Rl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Vw_UnC_Rl.EnableHeadersVisualStyles = False
        Me.Dwg_Vw_UnC_Rl.Location = New System.Drawing.Point(0, 28)
        Me.Dwg_Vw_UnC_Rl.MultiSelect = False
        Me.Dwg_Vw_UnC_Rl.Name = "Dwg_Vw_UnC_Rl"
        Me.Dwg_Vw_UnC_Rl.ReadOnly = True
        Me.Dwg_Vw_UnC_Rl.RowHeadersVisible = False
        Me.Dwg_Vw_UnC_Rl.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Vw_UnC_Rl.ShowCellErrors = False
        Me.Dwg_Vw_UnC_Rl.ShowCellToolTips = False
        Me.Dwg_Vw_UnC_Rl.ShowEditingIcon = False
        Me.Dwg_Vw_UnC_Rl.ShowRowErrors = False
        Me.Dwg_Vw_UnC_Rl.Size = New System.Drawing.Size(957, 206)
        Me.Dwg_Vw_UnC_Rl.TabIndex = 1
        '
        'Tsp_Vw_UnC_Rl
        '
        Me.Tsp_Vw_UnC_Rl.AutoSize = False
        Me.Tsp_Vw_UnC_Rl.BackColor = System.Drawing.SystemColors.Control
        Me.Tsp_Vw_UnC_Rl.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Vw_UnC_Rl.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Vw_UnC_Rl_Tsl_Qtd_Total, Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total, Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao})
        Me.Tsp_Vw_UnC_Rl.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Vw_UnC_Rl.Name = "Tsp_Vw_UnC_Rl"
        Me.Tsp_Vw_UnC_Rl.Size = New System.Drawing.Size(957, 28)
        Me.Tsp_Vw_UnC_Rl.TabIndex = 0
        Me.Tsp_Vw_UnC_Rl.Text = "Barra de Opções Unidade Consumidora"
        '
        'Tsp_Vw_UnC_Rl_Tsl_Qtd_Total
        '
        Me.Tsp_Vw_UnC_Rl_Tsl_Qtd_Total.Name = "Tsp_Vw_UnC_Rl_Tsl_Qtd_Total"
        Me.Tsp_Vw_UnC_Rl_Tsl_Qtd_Total.Size = New System.Drawing.Size(58, 25)
        Me.Tsp_Vw_UnC_Rl_Tsl_Qtd_Total.Text = "Qtd.Total:"
        '
        'Tsp_Vw_UnC_Rl_Tst_Qtd_Total
        '
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.Enabled = False
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.Name = "Tsp_Vw_UnC_Rl_Tst_Qtd_Total"
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.ReadOnly = True
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Vw_UnC_Rl_Tsddb_Opcao
        '
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar, Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir, Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar})
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.Image = My.Resources.Resources.Opcao16x16
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.Name = "Tsp_Vw_UnC_Rl_Tsddb_Opcao"
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.Size = New System.Drawing.Size(29, 25)
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.Text = "ToolStripDropDownButton1"
        '
        'Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar
        '
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar.Image = My.Resources.Resources.Excel16x16
    End Sub

End Class
