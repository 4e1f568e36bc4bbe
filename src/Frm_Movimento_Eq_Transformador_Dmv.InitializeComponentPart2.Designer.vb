Partial Class Frm_Movimento_Eq_Transformador_Dmv
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Txt_Id_Material_Almox_Old
        '
        Me.Txt_Id_Material_Almox_Old.Name = "Txt_Id_Material_Almox_Old"
        Me.Txt_Id_Material_Almox_Old.ReadOnly = True
        Me.Txt_Id_Material_Almox_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Old.TabIndex = 13
        Me.Txt_Id_Material_Almox_Old.TabStop = False
        Me.Txt_Id_Material_Almox_Old.Text = "0"
        Me.Txt_Id_Material_Almox_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Material_Almox_Old, "Código do material no almoxarifado")
        '
        'Txt_Vl_Tipo_Potencia_Aparente_Old
        '
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.Enabled = False
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.Location = New System.Drawing.Point(183, 16)
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.MaxLength = 18
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.Name = "Txt_Vl_Tipo_Potencia_Aparente_Old"
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.TabIndex = 2
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.TabStop = False
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.Text = "0,00"
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Tipo_Potencia_Aparente_Old, "Valor do tipo de potência nominal")
        '
        'Lbl_Tipo_Potencia_Aparente_Old
        '
        Me.Lbl_Tipo_Potencia_Aparente_Old.AutoSize = True
        Me.Lbl_Tipo_Potencia_Aparente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Potencia_Aparente_Old.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Potencia_Aparente_Old.Name = "Lbl_Tipo_Potencia_Aparente_Old"
        Me.Lbl_Tipo_Potencia_Aparente_Old.Size = New System.Drawing.Size(31, 15)
        Me.Lbl_Tipo_Potencia_Aparente_Old.TabIndex = 0
        Me.Lbl_Tipo_Potencia_Aparente_Old.Text = "Pot.:"
        Me.Lbl_Tipo_Potencia_Aparente_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Potencia_Aparente_Old, "Tipo de potência nominal")
        '
        'Txt_Ds_Tipo_Potencia_Aparente_Old
        '
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.Enabled = False
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.Location = New System.Drawing.Point(283, 16)
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.MaxLength = 255
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.Name = "Txt_Ds_Tipo_Potencia_Aparente_Old"
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.Size = New System.Drawing.Size(638, 23)
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.TabIndex = 3
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Potencia_Aparente_Old, "Descrição do tipo de potência nominal")
        '
        'Txt_Id_Tipo_Potencia_Aparente_Old
        '
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.MaxLength = 20
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.Name = "Txt_Id_Tipo_Potencia_Aparente_Old"
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.ReadOnly = True
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.TabIndex = 1
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.TabStop = False
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.Text = "0"
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Potencia_Aparente_Old, "Código do tipo de potência nominal")
        '
        'Btn_Reg_Ult_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Name = "Btn_Reg_Ult_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pnt_Movimento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Name = "Btn_Reg_Pri_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pnt_Movimento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(274, 16)
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Name = "Btn_Reg_Prox_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pnt_Movimento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(251, 16)
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Name = "Btn_Reg_Ant_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pnt_Movimento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Movimento
        '
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Name = "Btn_Cadastro_Tipo_Pnt_Movimento"
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pnt_Movimento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Pnt_Movimento
        '
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Name = "Btn_Localiza_Tipo_Pnt_Movimento"
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Movimento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pnt_Movimento, "Localiza")
        Me.Btn_Localiza_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Name = "Btn_Reg_Ult_Tipo_Pnt_Causas"
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pnt_Causas, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Name = "Btn_Reg_Pri_Tipo_Pnt_Causas"
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pnt_Causas, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Location = New System.Drawing.Point(274, 16)
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Name = "Btn_Reg_Prox_Tipo_Pnt_Causas"
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pnt_Causas, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Location = New System.Drawing.Point(251, 16)
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Name = "Btn_Reg_Ant_Tipo_Pnt_Causas"
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pnt_Causas, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Causas
        '
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Name = "Btn_Cadastro_Tipo_Pnt_Causas"
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Causas.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pnt_Causas, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Pnt_Causas
        '
        Me.Btn_Localiza_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Causas.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Causas.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Pnt_Causas.Name = "Btn_Localiza_Tipo_Pnt_Causas"
        Me.Btn_Localiza_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Causas.TabIndex = 2
        Me.Btn_Localiza_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pnt_Causas, "Localiza")
        Me.Btn_Localiza_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(297, 38)
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Ult_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(228, 38)
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Pri_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(274, 38)
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Prox_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(251, 38)
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Ant_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(320, 38)
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Name = "Btn_Cadastro_Tipo_Pnt_Mov_Clas"
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(205, 38)
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Name = "Btn_Localiza_Tipo_Pnt_Mov_Clas"
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.TabIndex = 12
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pnt_Mov_Clas, "Localiza")
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Outra_Saida
        '
        Me.Btn_Localiza_Outra_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outra_Saida.Image = My.Resources.Resources._22
        Me.Btn_Localiza_Outra_Saida.Location = New System.Drawing.Point(205, 104)
        Me.Btn_Localiza_Outra_Saida.Name = "Btn_Localiza_Outra_Saida"
        Me.Btn_Localiza_Outra_Saida.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outra_Saida.TabIndex = 38
        Me.Btn_Localiza_Outra_Saida.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Outra_Saida, "Localiza Outro Laudo")
        Me.Btn_Localiza_Outra_Saida.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Eq_Transformador_Old
        '
        Me.Btn_Localiza_Eq_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Eq_Transformador_Old.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Eq_Transformador_Old.Location = New System.Drawing.Point(205, 15)
        Me.Btn_Localiza_Eq_Transformador_Old.Name = "Btn_Localiza_Eq_Transformador_Old"
        Me.Btn_Localiza_Eq_Transformador_Old.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Eq_Transformador_Old.TabIndex = 37
        Me.Btn_Localiza_Eq_Transformador_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Eq_Transformador_Old, "Localiza")
        Me.Btn_Localiza_Eq_Transformador_Old.UseVisualStyleBackColor = True
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(954, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
        '
        'Tsp_Barra_Opcoes_Tsb_Novo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Image = My.Resources.Resources.add
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Name = "Tsp_Barra_Opcoes_Tsb_Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Size = New System.Drawing.Size(40, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Text = "&Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Salvar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Image = My.Resources.Resources.accept
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Name = "Tsp_Barra_Opcoes_Tsb_Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Size = New System.Drawing.Size(42, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text = "&Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Excluir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = False
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Image = My.Resources.Resources.remove
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Name = "Tsp_Barra_Opcoes_Tsb_Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text = "&Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Localizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Image = My.Resources.Resources.search
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Name = "Tsp_Barra_Opcoes_Tsb_Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text = "&Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Imprimir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Image = My.Resources.Resources.Impressora32x32
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Name = "Tsp_Barra_Opcoes_Tsb_Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Text = "&Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Primeiro
        '
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Image = My.Resources.Resources.seta_primeiro32x32
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Name = "Tsp_Barra_Opcoes_Tsb_Primeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Text = "P&rimeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Anterior
        '
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Image = My.Resources.Resources.seta_anterior32x32
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Name = "Tsp_Barra_Opcoes_Tsb_Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Text = "&Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Proximo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Image = My.Resources.Resources.seta_proximo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Name = "Tsp_Barra_Opcoes_Tsb_Proximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Text = "Pró&ximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Ultimo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Image = My.Resources.Resources.seta_ultimo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Name = "Tsp_Barra_Opcoes_Tsb_Ultimo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Text = "Úl&timo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Fechar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Image = My.Resources.Resources.home
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Name = "Tsp_Barra_Opcoes_Tsb_Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Text = "&Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator4
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Name = "Tsp_Barra_Opcoes_Tss_Separator4"
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Padrao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Image = My.Resources.Resources.start32x32
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Name = "Tsp_Barra_Opcoes_Tsb_Padrao"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Size = New System.Drawing.Size(48, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Text = "Padrão"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = False
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 649)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(954, 22)
        Me.Sts_Barra_Situacao.TabIndex = 2
        Me.Sts_Barra_Situacao.Text = "StatusStrip1"
        '
        'Sts_Barra_Situacao_Tssl_Data_Cadastro
        '
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Name = "Sts_Barra_Situacao_Tssl_Data_Cadastro"
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Size = New System.Drawing.Size(140, 17)
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Text = "Cadastrado em:__/__/____"
        '
        'Sts_Barra_Situacao_Tssl_Ultima_Movimentacao
        '
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Name = "Sts_Barra_Situacao_Tssl_Ultima_Movimentacao"
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Size = New System.Drawing.Size(128, 17)
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Text = "Última Movimentação:"
        '
        'Sts_Barra_Situacao_Tssl_Usuario_Data
        '
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Name = "Sts_Barra_Situacao_Tssl_Usuario_Data"
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Size = New System.Drawing.Size(0, 17)
        '
        'Gbx_Eq_Transformador_Retirar
        '
        Me.Gbx_Eq_Transformador_Retirar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Btn_Localiza_Eq_Transformador_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Sg_Proprietario_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Ds_Proprietario_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Id_Proprietario_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Lbl_Proprietario_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Id_Posicao_Eq_Transformador_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Sg_Posicao_Eq_Transformador_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Lbl_Posicao_Eq_Transformador_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Ds_Posicao_Eq_Transformador_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Id_Situacao_Eq_Transformador_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Sg_Situacao_Eq_Transformador_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Lbl_Situacao_Eq_Transformador_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Ds_Situacao_Eq_Transformador_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Dt_Instalacao_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Lbl_Dt_Instalacao_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Dt_Retirado_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Lbl_Dt_Retirado_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Nr_Serie_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Lbl_Nr_Serie_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Lbl_Laudo)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Ds_Laudo_Almox)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Id_Laudo_Almox)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Lbl_Pat_Det_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Id_Pat_Det_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Lbl_Regiao_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Id_Regiao_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Sg_Regiao_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Ds_Regiao_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Lbl_Dt_Retirada)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Dtp_Dt_Retirada)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Ds_Eq_Transformador_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Lbl_Ds_Eq_Transformador_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Txt_Id_Eq_Transformador_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Lbl_Id_Eq_Transformador_Old)
        Me.Gbx_Eq_Transformador_Retirar.Controls.Add(Me.Btn_Localiza_Outro_Laudo)
        Me.Gbx_Eq_Transformador_Retirar.Location = New System.Drawing.Point(6, 181)
        Me.Gbx_Eq_Transformador_Retirar.MinimumSize = New System.Drawing.Size(912, 198)
        Me.Gbx_Eq_Transformador_Retirar.Name = "Gbx_Eq_Transformador_Retirar"
        Me.Gbx_Eq_Transformador_Retirar.Size = New System.Drawing.Size(912, 198)
        Me.Gbx_Eq_Transformador_Retirar.TabIndex = 4
        Me.Gbx_Eq_Transformador_Retirar.TabStop = False
        Me.Gbx_Eq_Transformador_Retirar.Text = "Equipamento Transformador - Retirar"
        '
        'Txt_Sg_Proprietario_Old
        '
        Me.Txt_Sg_Proprietario_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario_Old.Enabled = False
        Me.Txt_Sg_Proprietario_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario_Old.Location = New System.Drawing.Point(202, 170)
        Me.Txt_Sg_Proprietario_Old.MaxLength = 2
        Me.Txt_Sg_Proprietario_Old.Name = "Txt_Sg_Proprietario_Old"
        Me.Txt_Sg_Proprietario_Old.ReadOnly = True
        Me.Txt_Sg_Proprietario_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario_Old.TabIndex = 35
        Me.Txt_Sg_Proprietario_Old.TabStop = False
        Me.Txt_Sg_Proprietario_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Proprietario_Old
        '
        Me.Txt_Ds_Proprietario_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario_Old.Enabled = False
        Me.Txt_Ds_Proprietario_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario_Old.Location = New System.Drawing.Point(234, 170)
        Me.Txt_Ds_Proprietario_Old.MaxLength = 255
        Me.Txt_Ds_Proprietario_Old.Name = "Txt_Ds_Proprietario_Old"
        Me.Txt_Ds_Proprietario_Old.ReadOnly = True
        Me.Txt_Ds_Proprietario_Old.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Proprietario_Old.TabIndex = 36
        Me.Txt_Ds_Proprietario_Old.TabStop = False
        '
        'Txt_Id_Proprietario_Old
        '
        Me.Txt_Id_Proprietario_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Proprietario_Old.Location = New System.Drawing.Point(73, 170)
        Me.Txt_Id_Proprietario_Old.MaxLength = 20
        Me.Txt_Id_Proprietario_Old.Name = "Txt_Id_Proprietario_Old"
        Me.Txt_Id_Proprietario_Old.ReadOnly = True
        Me.Txt_Id_Proprietario_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Proprietario_Old.TabIndex = 34
        Me.Txt_Id_Proprietario_Old.TabStop = False
        Me.Txt_Id_Proprietario_Old.Text = "0"
        Me.Txt_Id_Proprietario_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Proprietario_Old
        '
        Me.Lbl_Proprietario_Old.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Proprietario_Old.AutoSize = True
        Me.Lbl_Proprietario_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario_Old.Location = New System.Drawing.Point(6, 173)
        Me.Lbl_Proprietario_Old.Name = "Lbl_Proprietario_Old"
        Me.Lbl_Proprietario_Old.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Proprietario_Old.TabIndex = 33
        Me.Lbl_Proprietario_Old.Text = "Propriet.:"
        Me.Lbl_Proprietario_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Posicao_Eq_Transformador_Old
        '
        Me.Txt_Id_Posicao_Eq_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Posicao_Eq_Transformador_Old.Location = New System.Drawing.Point(73, 148)
        Me.Txt_Id_Posicao_Eq_Transformador_Old.MaxLength = 20
        Me.Txt_Id_Posicao_Eq_Transformador_Old.Name = "Txt_Id_Posicao_Eq_Transformador_Old"
        Me.Txt_Id_Posicao_Eq_Transformador_Old.ReadOnly = True
        Me.Txt_Id_Posicao_Eq_Transformador_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Posicao_Eq_Transformador_Old.TabIndex = 30
        Me.Txt_Id_Posicao_Eq_Transformador_Old.TabStop = False
        Me.Txt_Id_Posicao_Eq_Transformador_Old.Text = "0"
        Me.Txt_Id_Posicao_Eq_Transformador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Posicao_Eq_Transformador_Old
        '
        Me.Txt_Sg_Posicao_Eq_Transformador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Posicao_Eq_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Posicao_Eq_Transformador_Old.Location = New System.Drawing.Point(202, 148)
        Me.Txt_Sg_Posicao_Eq_Transformador_Old.MaxLength = 2
        Me.Txt_Sg_Posicao_Eq_Transformador_Old.Name = "Txt_Sg_Posicao_Eq_Transformador_Old"
        Me.Txt_Sg_Posicao_Eq_Transformador_Old.ReadOnly = True
        Me.Txt_Sg_Posicao_Eq_Transformador_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Posicao_Eq_Transformador_Old.TabIndex = 31
        Me.Txt_Sg_Posicao_Eq_Transformador_Old.TabStop = False
        Me.Txt_Sg_Posicao_Eq_Transformador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Posicao_Eq_Transformador_Old
        '
        Me.Lbl_Posicao_Eq_Transformador_Old.AutoSize = True
        Me.Lbl_Posicao_Eq_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_Eq_Transformador_Old.Location = New System.Drawing.Point(6, 152)
        Me.Lbl_Posicao_Eq_Transformador_Old.Name = "Lbl_Posicao_Eq_Transformador_Old"
        Me.Lbl_Posicao_Eq_Transformador_Old.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_Eq_Transformador_Old.TabIndex = 29
        Me.Lbl_Posicao_Eq_Transformador_Old.Text = "Posição:"
        Me.Lbl_Posicao_Eq_Transformador_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Posicao_Eq_Transformador_Old
        '
        Me.Txt_Ds_Posicao_Eq_Transformador_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Posicao_Eq_Transformador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Posicao_Eq_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Posicao_Eq_Transformador_Old.Location = New System.Drawing.Point(234, 148)
        Me.Txt_Ds_Posicao_Eq_Transformador_Old.MaxLength = 255
        Me.Txt_Ds_Posicao_Eq_Transformador_Old.Name = "Txt_Ds_Posicao_Eq_Transformador_Old"
        Me.Txt_Ds_Posicao_Eq_Transformador_Old.ReadOnly = True
        Me.Txt_Ds_Posicao_Eq_Transformador_Old.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Posicao_Eq_Transformador_Old.TabIndex = 32
        Me.Txt_Ds_Posicao_Eq_Transformador_Old.TabStop = False
        '
        'Txt_Id_Situacao_Eq_Transformador_Old
        '
        Me.Txt_Id_Situacao_Eq_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Eq_Transformador_Old.Location = New System.Drawing.Point(73, 126)
        Me.Txt_Id_Situacao_Eq_Transformador_Old.MaxLength = 20
        Me.Txt_Id_Situacao_Eq_Transformador_Old.Name = "Txt_Id_Situacao_Eq_Transformador_Old"
        Me.Txt_Id_Situacao_Eq_Transformador_Old.ReadOnly = True
        Me.Txt_Id_Situacao_Eq_Transformador_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Eq_Transformador_Old.TabIndex = 26
        Me.Txt_Id_Situacao_Eq_Transformador_Old.TabStop = False
        Me.Txt_Id_Situacao_Eq_Transformador_Old.Text = "0"
        Me.Txt_Id_Situacao_Eq_Transformador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Eq_Transformador_Old
        '
        Me.Txt_Sg_Situacao_Eq_Transformador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Eq_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Eq_Transformador_Old.Location = New System.Drawing.Point(202, 126)
        Me.Txt_Sg_Situacao_Eq_Transformador_Old.MaxLength = 2
        Me.Txt_Sg_Situacao_Eq_Transformador_Old.Name = "Txt_Sg_Situacao_Eq_Transformador_Old"
        Me.Txt_Sg_Situacao_Eq_Transformador_Old.ReadOnly = True
        Me.Txt_Sg_Situacao_Eq_Transformador_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Eq_Transformador_Old.TabIndex = 27
        Me.Txt_Sg_Situacao_Eq_Transformador_Old.TabStop = False
        Me.Txt_Sg_Situacao_Eq_Transformador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Situacao_Eq_Transformador_Old
        '
        Me.Lbl_Situacao_Eq_Transformador_Old.AutoSize = True
        Me.Lbl_Situacao_Eq_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Eq_Transformador_Old.Location = New System.Drawing.Point(6, 130)
        Me.Lbl_Situacao_Eq_Transformador_Old.Name = "Lbl_Situacao_Eq_Transformador_Old"
        Me.Lbl_Situacao_Eq_Transformador_Old.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Eq_Transformador_Old.TabIndex = 25
        Me.Lbl_Situacao_Eq_Transformador_Old.Text = "Situação:"
        Me.Lbl_Situacao_Eq_Transformador_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Eq_Transformador_Old
        '
        Me.Txt_Ds_Situacao_Eq_Transformador_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Eq_Transformador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Eq_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Eq_Transformador_Old.Location = New System.Drawing.Point(234, 126)
        Me.Txt_Ds_Situacao_Eq_Transformador_Old.MaxLength = 255
        Me.Txt_Ds_Situacao_Eq_Transformador_Old.Name = "Txt_Ds_Situacao_Eq_Transformador_Old"
        Me.Txt_Ds_Situacao_Eq_Transformador_Old.ReadOnly = True
        Me.Txt_Ds_Situacao_Eq_Transformador_Old.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Situacao_Eq_Transformador_Old.TabIndex = 28
        Me.Txt_Ds_Situacao_Eq_Transformador_Old.TabStop = False
        '
        'Txt_Dt_Instalacao_Old
        '
        Me.Txt_Dt_Instalacao_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Instalacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Instalacao_Old.Location = New System.Drawing.Point(834, 60)
        Me.Txt_Dt_Instalacao_Old.MaxLength = 255
        Me.Txt_Dt_Instalacao_Old.Name = "Txt_Dt_Instalacao_Old"
        Me.Txt_Dt_Instalacao_Old.ReadOnly = True
        Me.Txt_Dt_Instalacao_Old.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Instalacao_Old.TabIndex = 15
        Me.Txt_Dt_Instalacao_Old.TabStop = False
        Me.Txt_Dt_Instalacao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Instalacao_Old
        '
        Me.Lbl_Dt_Instalacao_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao_Old.AutoSize = True
        Me.Lbl_Dt_Instalacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao_Old.Location = New System.Drawing.Point(747, 64)
        Me.Lbl_Dt_Instalacao_Old.Name = "Lbl_Dt_Instalacao_Old"
        Me.Lbl_Dt_Instalacao_Old.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Dt_Instalacao_Old.TabIndex = 14
        Me.Lbl_Dt_Instalacao_Old.Text = "Últ.Instalação:"
        Me.Lbl_Dt_Instalacao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Dt_Retirado_Old
        '
        Me.Txt_Dt_Retirado_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Retirado_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Retirado_Old.Location = New System.Drawing.Point(655, 60)
        Me.Txt_Dt_Retirado_Old.MaxLength = 255
        Me.Txt_Dt_Retirado_Old.Name = "Txt_Dt_Retirado_Old"
        Me.Txt_Dt_Retirado_Old.ReadOnly = True
        Me.Txt_Dt_Retirado_Old.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Retirado_Old.TabIndex = 13
        Me.Txt_Dt_Retirado_Old.TabStop = False
        Me.Txt_Dt_Retirado_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Retirado_Old
        '
        Me.Lbl_Dt_Retirado_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado_Old.AutoSize = True
        Me.Lbl_Dt_Retirado_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado_Old.Location = New System.Drawing.Point(578, 64)
        Me.Lbl_Dt_Retirado_Old.Name = "Lbl_Dt_Retirado_Old"
        Me.Lbl_Dt_Retirado_Old.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Dt_Retirado_Old.TabIndex = 12
        Me.Lbl_Dt_Retirado_Old.Text = "Últ.Retirada:"
        Me.Lbl_Dt_Retirado_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Nr_Serie_Old
        '
        Me.Txt_Nr_Serie_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Nr_Serie_Old.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Nr_Serie_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nr_Serie_Old.Location = New System.Drawing.Point(317, 16)
        Me.Txt_Nr_Serie_Old.MaxLength = 50
        Me.Txt_Nr_Serie_Old.Name = "Txt_Nr_Serie_Old"
        Me.Txt_Nr_Serie_Old.ReadOnly = True
        Me.Txt_Nr_Serie_Old.Size = New System.Drawing.Size(396, 23)
        Me.Txt_Nr_Serie_Old.TabIndex = 3
        Me.Txt_Nr_Serie_Old.TabStop = False
        '
        'Lbl_Nr_Serie_Old
        '
        Me.Lbl_Nr_Serie_Old.AutoSize = True
        Me.Lbl_Nr_Serie_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nr_Serie_Old.Location = New System.Drawing.Point(257, 20)
        Me.Lbl_Nr_Serie_Old.Name = "Lbl_Nr_Serie_Old"
        Me.Lbl_Nr_Serie_Old.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Nr_Serie_Old.TabIndex = 2
        Me.Lbl_Nr_Serie_Old.Text = "Número:"
        Me.Lbl_Nr_Serie_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Laudo
        '
        Me.Lbl_Laudo.AutoSize = True
        Me.Lbl_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Laudo.Location = New System.Drawing.Point(6, 108)
        Me.Lbl_Laudo.Name = "Lbl_Laudo"
        Me.Lbl_Laudo.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Laudo.TabIndex = 21
        Me.Lbl_Laudo.Text = "Laudo:"
        Me.Lbl_Laudo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Laudo_Almox
        '
        Me.Txt_Ds_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    End Sub

End Class
