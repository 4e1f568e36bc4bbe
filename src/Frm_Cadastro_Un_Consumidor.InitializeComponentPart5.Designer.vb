Partial Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    'NOTA: Al procedimiento siguiente lo requiere el Diseñador de Windows Forms
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Txt_Ds_Cep_Distrito
        '
        Me.Txt_Ds_Cep_Distrito.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Distrito.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Ds_Cep_Distrito.MaxLength = 255
        Me.Txt_Ds_Cep_Distrito.Name = "Txt_Ds_Cep_Distrito"
        Me.Txt_Ds_Cep_Distrito.ReadOnly = True
        Me.Txt_Ds_Cep_Distrito.Size = New System.Drawing.Size(558, 23)
        Me.Txt_Ds_Cep_Distrito.TabIndex = 27
        Me.Txt_Ds_Cep_Distrito.TabStop = False
        '
        'Lbl_Cep_Bairro
        '
        Me.Lbl_Cep_Bairro.AutoSize = True
        Me.Lbl_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Bairro.Location = New System.Drawing.Point(8, 97)
        Me.Lbl_Cep_Bairro.Name = "Lbl_Cep_Bairro"
        Me.Lbl_Cep_Bairro.Size = New System.Drawing.Size(41, 15)
        Me.Lbl_Cep_Bairro.TabIndex = 28
        Me.Lbl_Cep_Bairro.Text = "Bairro:"
        Me.Lbl_Cep_Bairro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Bairro
        '
        Me.Txt_Id_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Bairro.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Cep_Bairro.MaxLength = 20
        Me.Txt_Id_Cep_Bairro.Name = "Txt_Id_Cep_Bairro"
        Me.Txt_Id_Cep_Bairro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Bairro.TabIndex = 29
        Me.Txt_Id_Cep_Bairro.Text = "0"
        Me.Txt_Id_Cep_Bairro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Cep_Bairro
        '
        Me.Txt_Ds_Cep_Bairro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Cep_Bairro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Bairro.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Ds_Cep_Bairro.MaxLength = 255
        Me.Txt_Ds_Cep_Bairro.Name = "Txt_Ds_Cep_Bairro"
        Me.Txt_Ds_Cep_Bairro.ReadOnly = True
        Me.Txt_Ds_Cep_Bairro.Size = New System.Drawing.Size(558, 23)
        Me.Txt_Ds_Cep_Bairro.TabIndex = 36
        Me.Txt_Ds_Cep_Bairro.TabStop = False
        '
        'Lbl_Cep_Logradouro
        '
        Me.Lbl_Cep_Logradouro.AutoSize = True
        Me.Lbl_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Logradouro.Location = New System.Drawing.Point(8, 126)
        Me.Lbl_Cep_Logradouro.Name = "Lbl_Cep_Logradouro"
        Me.Lbl_Cep_Logradouro.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Cep_Logradouro.TabIndex = 37
        Me.Lbl_Cep_Logradouro.Text = "Logradouro:"
        Me.Lbl_Cep_Logradouro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Logradouro
        '
        Me.Txt_Id_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Logradouro.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Cep_Logradouro.MaxLength = 20
        Me.Txt_Id_Cep_Logradouro.Name = "Txt_Id_Cep_Logradouro"
        Me.Txt_Id_Cep_Logradouro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Logradouro.TabIndex = 38
        Me.Txt_Id_Cep_Logradouro.Text = "0"
        Me.Txt_Id_Cep_Logradouro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Cep_Logradouro
        '
        Me.Txt_Ds_Cep_Logradouro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Cep_Logradouro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Logradouro.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Ds_Cep_Logradouro.MaxLength = 255
        Me.Txt_Ds_Cep_Logradouro.Name = "Txt_Ds_Cep_Logradouro"
        Me.Txt_Ds_Cep_Logradouro.ReadOnly = True
        Me.Txt_Ds_Cep_Logradouro.Size = New System.Drawing.Size(558, 23)
        Me.Txt_Ds_Cep_Logradouro.TabIndex = 45
        Me.Txt_Ds_Cep_Logradouro.TabStop = False
        '
        'Txt_Nr_Endereco
        '
        Me.Txt_Nr_Endereco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nr_Endereco.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Nr_Endereco.MaxLength = 50
        Me.Txt_Nr_Endereco.Name = "Txt_Nr_Endereco"
        Me.Txt_Nr_Endereco.Size = New System.Drawing.Size(176, 23)
        Me.Txt_Nr_Endereco.TabIndex = 47
        '
        'Lbl_Numero_Logradouro
        '
        Me.Lbl_Numero_Logradouro.AutoSize = True
        Me.Lbl_Numero_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Numero_Logradouro.Location = New System.Drawing.Point(8, 155)
        Me.Lbl_Numero_Logradouro.Name = "Lbl_Numero_Logradouro"
        Me.Lbl_Numero_Logradouro.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Numero_Logradouro.TabIndex = 46
        Me.Lbl_Numero_Logradouro.Text = "Número:"
        Me.Lbl_Numero_Logradouro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Complemento_Endereco
        '
        Me.Txt_Complemento_Endereco.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Complemento_Endereco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Complemento_Endereco.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Complemento_Endereco.MaxLength = 50
        Me.Txt_Complemento_Endereco.Name = "Txt_Complemento_Endereco"
        Me.Txt_Complemento_Endereco.Size = New System.Drawing.Size(558, 23)
        Me.Txt_Complemento_Endereco.TabIndex = 49
        '
        'Lbl_Complemento_Logradouro
        '
        Me.Lbl_Complemento_Logradouro.AutoSize = True
        Me.Lbl_Complemento_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Complemento_Logradouro.Location = New System.Drawing.Point(287, 156)
        Me.Lbl_Complemento_Logradouro.Name = "Lbl_Complemento_Logradouro"
        Me.Lbl_Complemento_Logradouro.Size = New System.Drawing.Size(87, 15)
        Me.Lbl_Complemento_Logradouro.TabIndex = 48
        Me.Lbl_Complemento_Logradouro.Text = "Complemento:"
        Me.Lbl_Complemento_Logradouro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Localiza_Cep_Uf
        '
        Me.Btn_Localiza_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Uf.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Uf.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Cep_Uf.Name = "Btn_Localiza_Cep_Uf"
        Me.Btn_Localiza_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Uf.TabIndex = 2
        Me.Btn_Localiza_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Uf, "Localiza")
        Me.Btn_Localiza_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Uf
        '
        Me.Btn_Reg_Pri_Cep_Uf.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Uf.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Cep_Uf.Name = "Btn_Reg_Pri_Cep_Uf"
        Me.Btn_Reg_Pri_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Uf.TabIndex = 3
        Me.Btn_Reg_Pri_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Uf, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Uf
        '
        Me.Btn_Reg_Ant_Cep_Uf.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Uf.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Cep_Uf.Name = "Btn_Reg_Ant_Cep_Uf"
        Me.Btn_Reg_Ant_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Uf.TabIndex = 4
        Me.Btn_Reg_Ant_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Uf, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Uf
        '
        Me.Btn_Reg_Prox_Cep_Uf.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Uf.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Cep_Uf.Name = "Btn_Reg_Prox_Cep_Uf"
        Me.Btn_Reg_Prox_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Uf.TabIndex = 5
        Me.Btn_Reg_Prox_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Uf, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Uf
        '
        Me.Btn_Reg_Ult_Cep_Uf.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Uf.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Cep_Uf.Name = "Btn_Reg_Ult_Cep_Uf"
        Me.Btn_Reg_Ult_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Uf.TabIndex = 6
        Me.Btn_Reg_Ult_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Uf, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Uf
        '
        Me.Btn_Cadastro_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Uf.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Uf.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Cep_Uf.Name = "Btn_Cadastro_Cep_Uf"
        Me.Btn_Cadastro_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Uf.TabIndex = 7
        Me.Btn_Cadastro_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Uf, "Cadastro")
        Me.Btn_Cadastro_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Cep_Cidade
        '
        Me.Btn_Localiza_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Cidade.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Cidade.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Cep_Cidade.Name = "Btn_Localiza_Cep_Cidade"
        Me.Btn_Localiza_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Cidade.TabIndex = 12
        Me.Btn_Localiza_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Cidade, "Localiza")
        Me.Btn_Localiza_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Cidade
        '
        Me.Btn_Reg_Pri_Cep_Cidade.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Cidade.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Cep_Cidade.Name = "Btn_Reg_Pri_Cep_Cidade"
        Me.Btn_Reg_Pri_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Cidade.TabIndex = 13
        Me.Btn_Reg_Pri_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Cidade, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Cidade
        '
        Me.Btn_Reg_Ant_Cep_Cidade.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Cidade.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Cep_Cidade.Name = "Btn_Reg_Ant_Cep_Cidade"
        Me.Btn_Reg_Ant_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Cidade.TabIndex = 14
        Me.Btn_Reg_Ant_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Cidade, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Cidade
        '
        Me.Btn_Reg_Prox_Cep_Cidade.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Cidade.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Cep_Cidade.Name = "Btn_Reg_Prox_Cep_Cidade"
        Me.Btn_Reg_Prox_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Cidade.TabIndex = 15
        Me.Btn_Reg_Prox_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Cidade, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Cidade
        '
        Me.Btn_Reg_Ult_Cep_Cidade.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Cidade.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Cep_Cidade.Name = "Btn_Reg_Ult_Cep_Cidade"
        Me.Btn_Reg_Ult_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Cidade.TabIndex = 16
        Me.Btn_Reg_Ult_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Cidade, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Cidade
        '
        Me.Btn_Cadastro_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Cidade.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Cidade.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Cep_Cidade.Name = "Btn_Cadastro_Cep_Cidade"
        Me.Btn_Cadastro_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Cidade.TabIndex = 17
        Me.Btn_Cadastro_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Cidade, "Cadastro")
        Me.Btn_Cadastro_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Cep_Distrito
        '
        Me.Btn_Localiza_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Distrito.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Distrito.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Cep_Distrito.Name = "Btn_Localiza_Cep_Distrito"
        Me.Btn_Localiza_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Distrito.TabIndex = 21
        Me.Btn_Localiza_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Distrito, "Localiza")
        Me.Btn_Localiza_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Distrito
        '
        Me.Btn_Reg_Pri_Cep_Distrito.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Distrito.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Cep_Distrito.Name = "Btn_Reg_Pri_Cep_Distrito"
        Me.Btn_Reg_Pri_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Distrito.TabIndex = 22
        Me.Btn_Reg_Pri_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Distrito, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Distrito
        '
        Me.Btn_Reg_Ant_Cep_Distrito.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Distrito.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Cep_Distrito.Name = "Btn_Reg_Ant_Cep_Distrito"
        Me.Btn_Reg_Ant_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Distrito.TabIndex = 23
        Me.Btn_Reg_Ant_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Distrito, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Distrito
        '
        Me.Btn_Reg_Prox_Cep_Distrito.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Distrito.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Cep_Distrito.Name = "Btn_Reg_Prox_Cep_Distrito"
        Me.Btn_Reg_Prox_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Distrito.TabIndex = 24
        Me.Btn_Reg_Prox_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Distrito, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Distrito
        '
        Me.Btn_Reg_Ult_Cep_Distrito.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Distrito.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Cep_Distrito.Name = "Btn_Reg_Ult_Cep_Distrito"
        Me.Btn_Reg_Ult_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Distrito.TabIndex = 25
        Me.Btn_Reg_Ult_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Distrito, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Distrito
        '
        Me.Btn_Cadastro_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Distrito.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Distrito.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Cep_Distrito.Name = "Btn_Cadastro_Cep_Distrito"
        Me.Btn_Cadastro_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Distrito.TabIndex = 26
        Me.Btn_Cadastro_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Distrito, "Cadastro")
        Me.Btn_Cadastro_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Cep_Bairro
        '
        Me.Btn_Localiza_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Bairro.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Bairro.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Cep_Bairro.Name = "Btn_Localiza_Cep_Bairro"
        Me.Btn_Localiza_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Bairro.TabIndex = 30
        Me.Btn_Localiza_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Bairro, "Localiza")
        Me.Btn_Localiza_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Bairro
        '
        Me.Btn_Reg_Pri_Cep_Bairro.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Bairro.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Cep_Bairro.Name = "Btn_Reg_Pri_Cep_Bairro"
        Me.Btn_Reg_Pri_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Bairro.TabIndex = 31
        Me.Btn_Reg_Pri_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Bairro, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Bairro
        '
        Me.Btn_Reg_Ant_Cep_Bairro.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Bairro.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Cep_Bairro.Name = "Btn_Reg_Ant_Cep_Bairro"
        Me.Btn_Reg_Ant_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Bairro.TabIndex = 32
        Me.Btn_Reg_Ant_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Bairro, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Bairro
        '
        Me.Btn_Reg_Prox_Cep_Bairro.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Bairro.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Cep_Bairro.Name = "Btn_Reg_Prox_Cep_Bairro"
        Me.Btn_Reg_Prox_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Bairro.TabIndex = 33
        Me.Btn_Reg_Prox_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Bairro, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Bairro
        '
        Me.Btn_Reg_Ult_Cep_Bairro.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Bairro.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Cep_Bairro.Name = "Btn_Reg_Ult_Cep_Bairro"
        Me.Btn_Reg_Ult_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Bairro.TabIndex = 34
        Me.Btn_Reg_Ult_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Bairro, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Bairro
        '
        Me.Btn_Cadastro_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Bairro.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Bairro.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Cep_Bairro.Name = "Btn_Cadastro_Cep_Bairro"
        Me.Btn_Cadastro_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Bairro.TabIndex = 35
        Me.Btn_Cadastro_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Bairro, "Cadastro")
        Me.Btn_Cadastro_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Cep_Logradouro
        '
        Me.Btn_Localiza_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Logradouro.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Logradouro.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Cep_Logradouro.Name = "Btn_Localiza_Cep_Logradouro"
        Me.Btn_Localiza_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Logradouro.TabIndex = 39
        Me.Btn_Localiza_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Logradouro, "Localiza")
        Me.Btn_Localiza_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Logradouro
        '
        Me.Btn_Reg_Pri_Cep_Logradouro.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Logradouro.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Cep_Logradouro.Name = "Btn_Reg_Pri_Cep_Logradouro"
        Me.Btn_Reg_Pri_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Logradouro.TabIndex = 40
        Me.Btn_Reg_Pri_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Logradouro, "Primeiro")
        Me.Btn_Reg_Pri_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Logradouro
        '
        Me.Btn_Reg_Ant_Cep_Logradouro.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Logradouro.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Cep_Logradouro.Name = "Btn_Reg_Ant_Cep_Logradouro"
        Me.Btn_Reg_Ant_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Logradouro.TabIndex = 41
        Me.Btn_Reg_Ant_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Logradouro, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Logradouro
        '
        Me.Btn_Reg_Prox_Cep_Logradouro.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Logradouro.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Cep_Logradouro.Name = "Btn_Reg_Prox_Cep_Logradouro"
        Me.Btn_Reg_Prox_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Logradouro.TabIndex = 42
        Me.Btn_Reg_Prox_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Logradouro, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Logradouro
        '
        Me.Btn_Reg_Ult_Cep_Logradouro.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Logradouro.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Cep_Logradouro.Name = "Btn_Reg_Ult_Cep_Logradouro"
        Me.Btn_Reg_Ult_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Logradouro.TabIndex = 43
        Me.Btn_Reg_Ult_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Logradouro, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Logradouro
        '
        Me.Btn_Cadastro_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Logradouro.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Logradouro.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Cep_Logradouro.Name = "Btn_Cadastro_Cep_Logradouro"
        Me.Btn_Cadastro_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Logradouro.TabIndex = 44
        Me.Btn_Cadastro_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Logradouro, "Cadastro")
        Me.Btn_Cadastro_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Tcl_Dados_Tpg_Coordenadas
        '
        Me.Tcl_Dados_Tpg_Coordenadas.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Arquivo_Simbologia)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Distancia)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Distancia)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Dtp_Dt_Corte)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Dt_Corte)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Dtp_Dt_Desativacao)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Dt_Desativacao)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Dtp_Dt_Desligamento)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Dt_Desligamento)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Posicao)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Posicao)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Sg_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Ds_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Id_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Fixar)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Fixar)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Angulo)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Angulo)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_T_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_T_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_D_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_D_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_F_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_F_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_F_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_F_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Angulo_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Fixar_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Angulo_Desenho)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Fixar_Desenho)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Fonte)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Desenho)
        Me.Tcl_Dados_Tpg_Coordenadas.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Coordenadas.Name = "Tcl_Dados_Tpg_Coordenadas"
        Me.Tcl_Dados_Tpg_Coordenadas.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Coordenadas.Size = New System.Drawing.Size(946, 269)
        Me.Tcl_Dados_Tpg_Coordenadas.TabIndex = 4
        Me.Tcl_Dados_Tpg_Coordenadas.Text = "Coordenadas"
        '
        'Txt_Arquivo_Simbologia
        '
        Me.Txt_Arquivo_Simbologia.Location = New System.Drawing.Point(6, 183)
        Me.Txt_Arquivo_Simbologia.Name = "Txt_Arquivo_Simbologia"
        Me.Txt_Arquivo_Simbologia.Size = New System.Drawing.Size(245, 23)
        Me.Txt_Arquivo_Simbologia.TabIndex = 4
        '
        'Txt_Distancia
        '
        Me.Txt_Distancia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Distancia.Location = New System.Drawing.Point(457, 7)
        Me.Txt_Distancia.MaxLength = 17
        Me.Txt_Distancia.Name = "Txt_Distancia"
        Me.Txt_Distancia.ReadOnly = True
        Me.Txt_Distancia.Size = New System.Drawing.Size(198, 23)
        Me.Txt_Distancia.TabIndex = 6
        Me.Txt_Distancia.TabStop = False
        Me.Txt_Distancia.Text = "0,00000"
        Me.Txt_Distancia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Distancia
        '
        Me.Lbl_Distancia.AutoSize = True
        Me.Lbl_Distancia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distancia.Location = New System.Drawing.Point(378, 11)
        Me.Lbl_Distancia.Name = "Lbl_Distancia"
        Me.Lbl_Distancia.Size = New System.Drawing.Size(75, 15)
        Me.Lbl_Distancia.TabIndex = 5
        Me.Lbl_Distancia.Text = "Distância XY:"
        Me.Lbl_Distancia.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Corte
        '
        Me.Dtp_Dt_Corte.Checked = False
        Me.Dtp_Dt_Corte.Enabled = False
        Me.Dtp_Dt_Corte.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Corte.Location = New System.Drawing.Point(729, 64)
        Me.Dtp_Dt_Corte.Name = "Dtp_Dt_Corte"
        Me.Dtp_Dt_Corte.ShowCheckBox = True
        Me.Dtp_Dt_Corte.Size = New System.Drawing.Size(101, 23)
        Me.Dtp_Dt_Corte.TabIndex = 36
        Me.Dtp_Dt_Corte.TabStop = False
        '
        'Lbl_Dt_Corte
        '
        Me.Lbl_Dt_Corte.AutoSize = True
        Me.Lbl_Dt_Corte.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Corte.Location = New System.Drawing.Point(666, 68)
        Me.Lbl_Dt_Corte.Name = "Lbl_Dt_Corte"
        Me.Lbl_Dt_Corte.Size = New System.Drawing.Size(58, 15)
        Me.Lbl_Dt_Corte.TabIndex = 35
        Me.Lbl_Dt_Corte.Text = "Suspend.:"
        Me.Lbl_Dt_Corte.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Desativacao
        '
        Me.Dtp_Dt_Desativacao.Checked = False
        Me.Dtp_Dt_Desativacao.Enabled = False
        Me.Dtp_Dt_Desativacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Desativacao.Location = New System.Drawing.Point(729, 35)
        Me.Dtp_Dt_Desativacao.Name = "Dtp_Dt_Desativacao"
        Me.Dtp_Dt_Desativacao.ShowCheckBox = True
        Me.Dtp_Dt_Desativacao.Size = New System.Drawing.Size(101, 23)
        Me.Dtp_Dt_Desativacao.TabIndex = 34
        Me.Dtp_Dt_Desativacao.TabStop = False
        '
        'Lbl_Dt_Desativacao
        '
        Me.Lbl_Dt_Desativacao.AutoSize = True
        Me.Lbl_Dt_Desativacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Desativacao.Location = New System.Drawing.Point(666, 39)
        Me.Lbl_Dt_Desativacao.Name = "Lbl_Dt_Desativacao"
        Me.Lbl_Dt_Desativacao.Size = New System.Drawing.Size(48, 15)
        Me.Lbl_Dt_Desativacao.TabIndex = 33
        Me.Lbl_Dt_Desativacao.Text = "Desatv.:"
        Me.Lbl_Dt_Desativacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Desligamento
        '
        Me.Dtp_Dt_Desligamento.Checked = False
        Me.Dtp_Dt_Desligamento.Enabled = False
        Me.Dtp_Dt_Desligamento.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Desligamento.Location = New System.Drawing.Point(729, 6)
        Me.Dtp_Dt_Desligamento.Name = "Dtp_Dt_Desligamento"
        Me.Dtp_Dt_Desligamento.ShowCheckBox = True
        Me.Dtp_Dt_Desligamento.Size = New System.Drawing.Size(101, 23)
        Me.Dtp_Dt_Desligamento.TabIndex = 32
        Me.Dtp_Dt_Desligamento.TabStop = False
        '
        'Lbl_Dt_Desligamento
        '
        Me.Lbl_Dt_Desligamento.AutoSize = True
        Me.Lbl_Dt_Desligamento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Desligamento.Location = New System.Drawing.Point(666, 10)
        Me.Lbl_Dt_Desligamento.Name = "Lbl_Dt_Desligamento"
        Me.Lbl_Dt_Desligamento.Size = New System.Drawing.Size(45, 15)
        Me.Lbl_Dt_Desligamento.TabIndex = 31
        Me.Lbl_Dt_Desligamento.Text = "Deslig.:"
        Me.Lbl_Dt_Desligamento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Posicao
        '
        Me.Lbl_Posicao.AutoSize = True
        Me.Lbl_Posicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao.Location = New System.Drawing.Point(232, 97)
        Me.Lbl_Posicao.Name = "Lbl_Posicao"
        Me.Lbl_Posicao.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao.TabIndex = 27
        Me.Lbl_Posicao.Text = "Posição:"
        Me.Lbl_Posicao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Posicao
        '
        Me.Txt_Posicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Posicao.Location = New System.Drawing.Point(289, 93)
        Me.Txt_Posicao.MaxLength = 20
        Me.Txt_Posicao.Name = "Txt_Posicao"
        Me.Txt_Posicao.Size = New System.Drawing.Size(77, 23)
        Me.Txt_Posicao.TabIndex = 28
        Me.Txt_Posicao.Text = "0"
        Me.Txt_Posicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Ponto_Notavel
        '
        Me.Txt_Sg_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel.Location = New System.Drawing.Point(372, 93)
        Me.Txt_Sg_Ponto_Notavel.MaxLength = 20
        Me.Txt_Sg_Ponto_Notavel.Name = "Txt_Sg_Ponto_Notavel"
        Me.Txt_Sg_Ponto_Notavel.ReadOnly = True
        Me.Txt_Sg_Ponto_Notavel.Size = New System.Drawing.Size(566, 23)
        Me.Txt_Sg_Ponto_Notavel.TabIndex = 29
        Me.Txt_Sg_Ponto_Notavel.TabStop = False
        Me.Txt_Sg_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ponto_Notavel
        '
        Me.Lbl_Ponto_Notavel.AutoSize = True
        Me.Lbl_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ponto_Notavel.Location = New System.Drawing.Point(6, 97)
        Me.Lbl_Ponto_Notavel.Name = "Lbl_Ponto_Notavel"
        Me.Lbl_Ponto_Notavel.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Ponto_Notavel.TabIndex = 25
        Me.Lbl_Ponto_Notavel.Text = "Ponto Notável:"
        Me.Lbl_Ponto_Notavel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ponto_Notavel
        '
        Me.Txt_Ds_Ponto_Notavel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ds_Ponto_Notavel.Location = New System.Drawing.Point(6, 122)
        Me.Txt_Ds_Ponto_Notavel.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel.Multiline = True
        Me.Txt_Ds_Ponto_Notavel.Name = "Txt_Ds_Ponto_Notavel"
        Me.Txt_Ds_Ponto_Notavel.ReadOnly = True
        Me.Txt_Ds_Ponto_Notavel.Size = New System.Drawing.Size(932, 55)
        Me.Txt_Ds_Ponto_Notavel.TabIndex = 30
        Me.Txt_Ds_Ponto_Notavel.TabStop = False
        '
        'Txt_Id_Ponto_Notavel
        '
        Me.Txt_Id_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel.Location = New System.Drawing.Point(112, 93)
        Me.Txt_Id_Ponto_Notavel.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel.Name = "Txt_Id_Ponto_Notavel"
        Me.Txt_Id_Ponto_Notavel.ReadOnly = True
        Me.Txt_Id_Ponto_Notavel.Size = New System.Drawing.Size(111, 23)
        Me.Txt_Id_Ponto_Notavel.TabIndex = 26
        Me.Txt_Id_Ponto_Notavel.TabStop = False
        Me.Txt_Id_Ponto_Notavel.Text = "0"
        Me.Txt_Id_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Fixar
        '
        Me.Txt_T_Fixar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Fixar.Location = New System.Drawing.Point(544, 64)
        Me.Txt_T_Fixar.MaxLength = 20
        Me.Txt_T_Fixar.Name = "Txt_T_Fixar"
        Me.Txt_T_Fixar.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Fixar.TabIndex = 24
        Me.Txt_T_Fixar.Text = "3"
        Me.Txt_T_Fixar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_D_Fixar
        '
        Me.Txt_D_Fixar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Fixar.Location = New System.Drawing.Point(544, 35)
        Me.Txt_D_Fixar.MaxLength = 20
        Me.Txt_D_Fixar.Name = "Txt_D_Fixar"
        Me.Txt_D_Fixar.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Fixar.TabIndex = 15
        Me.Txt_D_Fixar.Text = "3"
        Me.Txt_D_Fixar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Angulo
        '
        Me.Txt_T_Angulo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Angulo.Location = New System.Drawing.Point(404, 64)
        Me.Txt_T_Angulo.MaxLength = 20
        Me.Txt_T_Angulo.Name = "Txt_T_Angulo"
        Me.Txt_T_Angulo.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Angulo.TabIndex = 22
        Me.Txt_T_Angulo.Text = "0,00"
        Me.Txt_T_Angulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_D_Angulo
        '
        Me.Txt_D_Angulo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Angulo.Location = New System.Drawing.Point(404, 35)
        Me.Txt_D_Angulo.MaxLength = 20
        Me.Txt_D_Angulo.Name = "Txt_D_Angulo"
        Me.Txt_D_Angulo.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Angulo.TabIndex = 13
        Me.Txt_D_Angulo.Text = "0,00"
        Me.Txt_D_Angulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Noy
        '
        Me.Txt_T_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Noy.Location = New System.Drawing.Point(255, 64)
        Me.Txt_T_Noy.MaxLength = 20
        Me.Txt_T_Noy.Name = "Txt_T_Noy"
        Me.Txt_T_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Noy.TabIndex = 20
        Me.Txt_T_Noy.Text = "0,000"
        Me.Txt_T_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_T_Noy
        '
        Me.Lbl_T_Noy.AutoSize = True
        Me.Lbl_T_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_T_Noy.Location = New System.Drawing.Point(232, 68)
        Me.Lbl_T_Noy.Name = "Lbl_T_Noy"
        Me.Lbl_T_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_T_Noy.TabIndex = 19
        Me.Lbl_T_Noy.Text = "Y:"
        Me.Lbl_T_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_T_Nox
        '
        Me.Txt_T_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Nox.Location = New System.Drawing.Point(112, 64)
        Me.Txt_T_Nox.MaxLength = 20
        Me.Txt_T_Nox.Name = "Txt_T_Nox"
        Me.Txt_T_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Nox.TabIndex = 18
        Me.Txt_T_Nox.Text = "0,000"
        Me.Txt_T_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_T_Nox
        '
        Me.Lbl_T_Nox.AutoSize = True
        Me.Lbl_T_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_T_Nox.Location = New System.Drawing.Point(89, 68)
        Me.Lbl_T_Nox.Name = "Lbl_T_Nox"
        Me.Lbl_T_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_T_Nox.TabIndex = 17
        Me.Lbl_T_Nox.Text = "X:"
        Me.Lbl_T_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_D_Noy
        '
        Me.Txt_D_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Noy.Location = New System.Drawing.Point(255, 35)
        Me.Txt_D_Noy.MaxLength = 20
        Me.Txt_D_Noy.Name = "Txt_D_Noy"
        Me.Txt_D_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Noy.TabIndex = 11
        Me.Txt_D_Noy.Text = "0,000"
        Me.Txt_D_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_D_Noy
        '
        Me.Lbl_D_Noy.AutoSize = True
        Me.Lbl_D_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_D_Noy.Location = New System.Drawing.Point(232, 39)
        Me.Lbl_D_Noy.Name = "Lbl_D_Noy"
        Me.Lbl_D_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_D_Noy.TabIndex = 10
        Me.Lbl_D_Noy.Text = "Y:"
        Me.Lbl_D_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_D_Nox
        '
        Me.Txt_D_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Nox.Location = New System.Drawing.Point(112, 35)
        Me.Txt_D_Nox.MaxLength = 20
        Me.Txt_D_Nox.Name = "Txt_D_Nox"
        Me.Txt_D_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Nox.TabIndex = 9
        Me.Txt_D_Nox.Text = "0,000"
        Me.Txt_D_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_D_Nox
        '
        Me.Lbl_D_Nox.AutoSize = True
        Me.Lbl_D_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_D_Nox.Location = New System.Drawing.Point(89, 39)
        Me.Lbl_D_Nox.Name = "Lbl_D_Nox"
        Me.Lbl_D_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_D_Nox.TabIndex = 8
        Me.Lbl_D_Nox.Text = "X:"
        Me.Lbl_D_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Txt_F_Noy.Text = "0,000"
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
        'Txt_F_Nox
        '
        Me.Txt_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Nox.Location = New System.Drawing.Point(112, 6)
        Me.Txt_F_Nox.MaxLength = 20
        Me.Txt_F_Nox.Name = "Txt_F_Nox"
        Me.Txt_F_Nox.ReadOnly = True
        Me.Txt_F_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_F_Nox.TabIndex = 2
        Me.Txt_F_Nox.Text = "0,000"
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
        'Btn_Angulo_Texto
        '
        Me.Btn_Angulo_Texto.Image = My.Resources.Resources.Angulo16x16
        Me.Btn_Angulo_Texto.Location = New System.Drawing.Point(381, 64)
        Me.Btn_Angulo_Texto.Name = "Btn_Angulo_Texto"
        Me.Btn_Angulo_Texto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Angulo_Texto.TabIndex = 21
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Angulo_Texto, "Aponta o Ângulo")
        Me.Btn_Angulo_Texto.UseVisualStyleBackColor = True
        '
        'Btn_Fixar_Texto
        '
        Me.Btn_Fixar_Texto.Image = My.Resources.Resources.Ancora16x16
        Me.Btn_Fixar_Texto.Location = New System.Drawing.Point(521, 64)
        Me.Btn_Fixar_Texto.Name = "Btn_Fixar_Texto"
        Me.Btn_Fixar_Texto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Fixar_Texto.TabIndex = 23
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Fixar_Texto, "Fixar Distância das Coordenadas a Partir do Ponto")
        Me.Btn_Fixar_Texto.UseVisualStyleBackColor = True
        '
        'Btn_Angulo_Desenho
        '
        Me.Btn_Angulo_Desenho.Image = My.Resources.Resources.Angulo16x16
        Me.Btn_Angulo_Desenho.Location = New System.Drawing.Point(381, 35)
        Me.Btn_Angulo_Desenho.Name = "Btn_Angulo_Desenho"
        Me.Btn_Angulo_Desenho.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Angulo_Desenho.TabIndex = 12
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Angulo_Desenho, "Aponta o Ângulo")
        Me.Btn_Angulo_Desenho.UseVisualStyleBackColor = True
        '
        'Btn_Fixar_Desenho
        '
        Me.Btn_Fixar_Desenho.Image = My.Resources.Resources.Ancora16x16
        Me.Btn_Fixar_Desenho.Location = New System.Drawing.Point(521, 35)
        Me.Btn_Fixar_Desenho.Name = "Btn_Fixar_Desenho"
        Me.Btn_Fixar_Desenho.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Fixar_Desenho.TabIndex = 14
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Fixar_Desenho, "Fixar Distância das Coordenadas a Partir do Ponto")
        Me.Btn_Fixar_Desenho.UseVisualStyleBackColor = True
        '
        'Btn_No_Fonte
        '
        Me.Btn_No_Fonte.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Fonte.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Fonte.Location = New System.Drawing.Point(6, 6)
        Me.Btn_No_Fonte.Name = "Btn_No_Fonte"
        Me.Btn_No_Fonte.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Fonte.TabIndex = 0
        Me.Btn_No_Fonte.Text = "P.Notável"
        Me.Btn_No_Fonte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

    End Sub

End Class
