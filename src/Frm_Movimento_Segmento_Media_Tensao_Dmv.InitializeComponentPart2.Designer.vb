Partial Class Frm_Movimento_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Segmento_Media_Tensao_New, "Localiza")
        Me.Btn_Localiza_Segmento_Media_Tensao_New.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Name = "Btn_Reg_Ult_Tipo_Pnt_Causas"
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pnt_Causas, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Name = "Btn_Reg_Pri_Tipo_Pnt_Causas"
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pnt_Causas, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Location = New System.Drawing.Point(274, 16)
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Name = "Btn_Reg_Prox_Tipo_Pnt_Causas"
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pnt_Causas, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Location = New System.Drawing.Point(251, 16)
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Name = "Btn_Reg_Ant_Tipo_Pnt_Causas"
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pnt_Causas, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Name = "Btn_Cadastro_Tipo_Pnt_Causas"
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Causas.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pnt_Causas, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Causas.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Causas.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Pnt_Causas.Name = "Btn_Localiza_Tipo_Pnt_Causas"
        Me.Btn_Localiza_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Causas.TabIndex = 2
        Me.Btn_Localiza_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pnt_Causas, "Localiza")
        Me.Btn_Localiza_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar.AutoSize = True
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar.Name = "Btn_Adiciona_Segmento_Media_Tensao_Retirar"
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar.TabIndex = 0
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar, "Adicionar")
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar.UseVisualStyleBackColor = True
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar.AutoSize = True
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar.Name = "Btn_Remove_Segmento_Media_Tensao_Retirar"
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar.TabIndex = 1
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Segmento_Media_Tensao_Retirar, "Adicionar")
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar.UseVisualStyleBackColor = True
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar.AutoSize = True
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar.Name = "Btn_Adiciona_Segmento_Media_Tensao_Instalar"
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar.TabIndex = 0
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar, "Adicionar")
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar.UseVisualStyleBackColor = True
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar.AutoSize = True
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar.Name = "Btn_Remove_Segmento_Media_Tensao_Instalar"
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar.TabIndex = 1
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Segmento_Media_Tensao_Instalar, "Adicionar")
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar.UseVisualStyleBackColor = True
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.AutoSize = True
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.Name = "Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv"
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.TabIndex = 0
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv, "Adicionar")
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.UseVisualStyleBackColor = True
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.AutoSize = True
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.Name = "Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv"
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.TabIndex = 1
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv, "Adicionar")
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.UseVisualStyleBackColor = True
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.AutoSize = True
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.Name = "Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv"
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.TabIndex = 0
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv, "Adicionar")
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.UseVisualStyleBackColor = True
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.AutoSize = True
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.Name = "Btn_Remove_Segmento_Media_Tensao_Saida_Dmv"
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.TabIndex = 1
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv, "Adicionar")
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Segmento_Media_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Segmento_Media_Tensao_Old.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Segmento_Media_Tensao_Old.Location = New System.Drawing.Point(205, 15)
        Me.Btn_Localiza_Segmento_Media_Tensao_Old.Name = "Btn_Localiza_Segmento_Media_Tensao_Old"
        Me.Btn_Localiza_Segmento_Media_Tensao_Old.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Segmento_Media_Tensao_Old.TabIndex = 2
        Me.Btn_Localiza_Segmento_Media_Tensao_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Segmento_Media_Tensao_Old, "Localiza")
        Me.Btn_Localiza_Segmento_Media_Tensao_Old.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Laudo_Almox.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Laudo_Almox.Location = New System.Drawing.Point(209, 3)
        Me.Btn_Localiza_Laudo_Almox.Name = "Btn_Localiza_Laudo_Almox"
        Me.Btn_Localiza_Laudo_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Laudo_Almox.TabIndex = 3
        Me.Btn_Localiza_Laudo_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Laudo_Almox, "Localiza")
        Me.Btn_Localiza_Laudo_Almox.UseVisualStyleBackColor = True
        Me.Lbl_Vl_Total_Kg_Neutro_New.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Neutro_New.Location = New System.Drawing.Point(550, 116)
        Me.Lbl_Vl_Total_Kg_Neutro_New.Name = "Lbl_Vl_Total_Kg_Neutro_New"
        Me.Lbl_Vl_Total_Kg_Neutro_New.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Vl_Total_Kg_Neutro_New.TabIndex = 29
        Me.Lbl_Vl_Total_Kg_Neutro_New.Text = "Neutro(Kg):"
        Me.Lbl_Vl_Total_Kg_Neutro_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Vl_Total_Kg_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Neutro_New.Location = New System.Drawing.Point(621, 112)
        Me.Txt_Vl_Total_Kg_Neutro_New.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Neutro_New.Name = "Txt_Vl_Total_Kg_Neutro_New"
        Me.Txt_Vl_Total_Kg_Neutro_New.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Neutro_New.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Neutro_New.TabIndex = 30
        Me.Txt_Vl_Total_Kg_Neutro_New.TabStop = False
        Me.Txt_Vl_Total_Kg_Neutro_New.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Neutro_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Lbl_Vl_Total_Kg_Fase_New.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Fase_New.Location = New System.Drawing.Point(376, 116)
        Me.Lbl_Vl_Total_Kg_Fase_New.Name = "Lbl_Vl_Total_Kg_Fase_New"
        Me.Lbl_Vl_Total_Kg_Fase_New.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Vl_Total_Kg_Fase_New.TabIndex = 27
        Me.Lbl_Vl_Total_Kg_Fase_New.Text = "Fase(Kg):"
        Me.Lbl_Vl_Total_Kg_Fase_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Vl_Total_Kg_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Fase_New.Location = New System.Drawing.Point(433, 112)
        Me.Txt_Vl_Total_Kg_Fase_New.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Fase_New.Name = "Txt_Vl_Total_Kg_Fase_New"
        Me.Txt_Vl_Total_Kg_Fase_New.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Fase_New.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Fase_New.TabIndex = 28
        Me.Txt_Vl_Total_Kg_Fase_New.TabStop = False
        Me.Txt_Vl_Total_Kg_Fase_New.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Fase_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Lbl_Vl_Total_Comprimento_New.AutoSize = True
        Me.Lbl_Vl_Total_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Comprimento_New.Location = New System.Drawing.Point(207, 116)
        Me.Lbl_Vl_Total_Comprimento_New.Name = "Lbl_Vl_Total_Comprimento_New"
        Me.Lbl_Vl_Total_Comprimento_New.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Vl_Total_Comprimento_New.TabIndex = 25
        Me.Lbl_Vl_Total_Comprimento_New.Text = "Total:"
        Me.Lbl_Vl_Total_Comprimento_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Vl_Total_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Total_Comprimento_New.Location = New System.Drawing.Point(244, 112)
        Me.Txt_Vl_Total_Comprimento_New.MaxLength = 17
        Me.Txt_Vl_Total_Comprimento_New.Name = "Txt_Vl_Total_Comprimento_New"
        Me.Txt_Vl_Total_Comprimento_New.ReadOnly = True
        Me.Txt_Vl_Total_Comprimento_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Total_Comprimento_New.TabIndex = 26
        Me.Txt_Vl_Total_Comprimento_New.TabStop = False
        Me.Txt_Vl_Total_Comprimento_New.Text = "0,00"
        Me.Txt_Vl_Total_Comprimento_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Lbl_Vl_Comprimento_New.AutoSize = True
        Me.Lbl_Vl_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Comprimento_New.Location = New System.Drawing.Point(6, 116)
        Me.Lbl_Vl_Comprimento_New.Name = "Lbl_Vl_Comprimento_New"
        Me.Lbl_Vl_Comprimento_New.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Vl_Comprimento_New.TabIndex = 23
        Me.Lbl_Vl_Comprimento_New.Text = "Comp.:"
        Me.Lbl_Vl_Comprimento_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Vl_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Comprimento_New.Location = New System.Drawing.Point(73, 112)
        Me.Txt_Vl_Comprimento_New.MaxLength = 17
        Me.Txt_Vl_Comprimento_New.Name = "Txt_Vl_Comprimento_New"
        Me.Txt_Vl_Comprimento_New.ReadOnly = True
        Me.Txt_Vl_Comprimento_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Comprimento_New.TabIndex = 24
        Me.Txt_Vl_Comprimento_New.TabStop = False
        Me.Txt_Vl_Comprimento_New.Text = "0,00"
        Me.Txt_Vl_Comprimento_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Qt_Fases_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fases_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fases_New.Location = New System.Drawing.Point(881, 112)
        Me.Txt_Qt_Fases_New.MaxLength = 1
        Me.Txt_Qt_Fases_New.Name = "Txt_Qt_Fases_New"
        Me.Txt_Qt_Fases_New.ReadOnly = True
        Me.Txt_Qt_Fases_New.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fases_New.TabIndex = 34
        Me.Txt_Qt_Fases_New.TabStop = False
        Me.Txt_Qt_Fases_New.Text = "0"
        Me.Txt_Qt_Fases_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Qt_Fases_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases_New.AutoSize = True
        Me.Lbl_Qt_Fases_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases_New.Location = New System.Drawing.Point(820, 116)
        Me.Lbl_Qt_Fases_New.Name = "Lbl_Qt_Fases_New"
        Me.Lbl_Qt_Fases_New.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases_New.TabIndex = 33
        Me.Lbl_Qt_Fases_New.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Qt_Fios_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fios_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fios_New.Location = New System.Drawing.Point(795, 112)
        Me.Txt_Qt_Fios_New.MaxLength = 1
        Me.Txt_Qt_Fios_New.Name = "Txt_Qt_Fios_New"
        Me.Txt_Qt_Fios_New.ReadOnly = True
        Me.Txt_Qt_Fios_New.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fios_New.TabIndex = 32
        Me.Txt_Qt_Fios_New.TabStop = False
        Me.Txt_Qt_Fios_New.Text = "0"
        Me.Txt_Qt_Fios_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Qt_Fios_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fios_New.AutoSize = True
        Me.Lbl_Qt_Fios_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios_New.Location = New System.Drawing.Point(738, 116)
        Me.Lbl_Qt_Fios_New.Name = "Lbl_Qt_Fios_New"
        Me.Lbl_Qt_Fios_New.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Qt_Fios_New.TabIndex = 31
        Me.Lbl_Qt_Fios_New.Text = "Qtd. Fios:"
        Me.Lbl_Qt_Fios_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Id_Segmento_Condutor_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Condutor_New.Location = New System.Drawing.Point(73, 136)
        Me.Txt_Id_Segmento_Condutor_New.MaxLength = 20
        Me.Txt_Id_Segmento_Condutor_New.Name = "Txt_Id_Segmento_Condutor_New"
        Me.Txt_Id_Segmento_Condutor_New.ReadOnly = True
        Me.Txt_Id_Segmento_Condutor_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Condutor_New.TabIndex = 36
        Me.Txt_Id_Segmento_Condutor_New.TabStop = False
        Me.Txt_Id_Segmento_Condutor_New.Text = "0"
        Me.Txt_Id_Segmento_Condutor_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Ds_Segmento_Condutor_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Condutor_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Segmento_Condutor_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Condutor_New.Location = New System.Drawing.Point(429, 136)
        Me.Txt_Ds_Segmento_Condutor_New.MaxLength = 255
        Me.Txt_Ds_Segmento_Condutor_New.Name = "Txt_Ds_Segmento_Condutor_New"
        Me.Txt_Ds_Segmento_Condutor_New.ReadOnly = True
        Me.Txt_Ds_Segmento_Condutor_New.Size = New System.Drawing.Size(477, 23)
        Me.Txt_Ds_Segmento_Condutor_New.TabIndex = 38
        Me.Txt_Ds_Segmento_Condutor_New.TabStop = False
        Me.Lbl_Segmento_Condutor_New.AutoSize = True
        Me.Lbl_Segmento_Condutor_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Segmento_Condutor_New.Location = New System.Drawing.Point(6, 140)
        Me.Lbl_Segmento_Condutor_New.Name = "Lbl_Segmento_Condutor_New"
        Me.Lbl_Segmento_Condutor_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Segmento_Condutor_New.TabIndex = 35
        Me.Lbl_Segmento_Condutor_New.Text = "Tipo:"
        Me.Lbl_Segmento_Condutor_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Sg_Segmento_Condutor_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Segmento_Condutor_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Condutor_New.Location = New System.Drawing.Point(204, 136)
        Me.Txt_Sg_Segmento_Condutor_New.MaxLength = 100
        Me.Txt_Sg_Segmento_Condutor_New.Name = "Txt_Sg_Segmento_Condutor_New"
        Me.Txt_Sg_Segmento_Condutor_New.ReadOnly = True
        Me.Txt_Sg_Segmento_Condutor_New.Size = New System.Drawing.Size(224, 23)
        Me.Txt_Sg_Segmento_Condutor_New.TabIndex = 37
        Me.Txt_Sg_Segmento_Condutor_New.TabStop = False
        Me.Txt_Sg_Segmento_Condutor_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Material_Almox_Fase_New.AutoSize = True
        Me.Lbl_Material_Almox_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Fase_New.Location = New System.Drawing.Point(6, 164)
        Me.Lbl_Material_Almox_Fase_New.Name = "Lbl_Material_Almox_Fase_New"
        Me.Lbl_Material_Almox_Fase_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Material_Almox_Fase_New.TabIndex = 39
        Me.Lbl_Material_Almox_Fase_New.Text = "Fase:"
        Me.Lbl_Material_Almox_Fase_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Material_Almox_Fase_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Fase_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Fase_New.Location = New System.Drawing.Point(204, 160)
        Me.Txt_Ds_Material_Almox_Fase_New.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Fase_New.Name = "Txt_Ds_Material_Almox_Fase_New"
        Me.Txt_Ds_Material_Almox_Fase_New.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Fase_New.Size = New System.Drawing.Size(606, 23)
        Me.Txt_Ds_Material_Almox_Fase_New.TabIndex = 41
        Me.Txt_Ds_Material_Almox_Fase_New.TabStop = False
        Me.Txt_Id_Material_Almox_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Fase_New.Location = New System.Drawing.Point(73, 160)
        Me.Txt_Id_Material_Almox_Fase_New.MaxLength = 20
        Me.Txt_Id_Material_Almox_Fase_New.Name = "Txt_Id_Material_Almox_Fase_New"
        Me.Txt_Id_Material_Almox_Fase_New.ReadOnly = True
        Me.Txt_Id_Material_Almox_Fase_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Fase_New.TabIndex = 40
        Me.Txt_Id_Material_Almox_Fase_New.TabStop = False
        Me.Txt_Id_Material_Almox_Fase_New.Text = "0"
        Me.Txt_Id_Material_Almox_Fase_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Lbl_Material_Almox_Neutro_New.AutoSize = True
        Me.Lbl_Material_Almox_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Neutro_New.Location = New System.Drawing.Point(6, 189)
        Me.Lbl_Material_Almox_Neutro_New.Name = "Lbl_Material_Almox_Neutro_New"
        Me.Lbl_Material_Almox_Neutro_New.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Material_Almox_Neutro_New.TabIndex = 44
        Me.Lbl_Material_Almox_Neutro_New.Text = "Neutro:"
        Me.Lbl_Material_Almox_Neutro_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Material_Almox_Neutro_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Neutro_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Neutro_New.Location = New System.Drawing.Point(204, 184)
        Me.Txt_Ds_Material_Almox_Neutro_New.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Neutro_New.Name = "Txt_Ds_Material_Almox_Neutro_New"
        Me.Txt_Ds_Material_Almox_Neutro_New.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Neutro_New.Size = New System.Drawing.Size(606, 23)
        Me.Txt_Ds_Material_Almox_Neutro_New.TabIndex = 46
        Me.Txt_Ds_Material_Almox_Neutro_New.TabStop = False
        Me.Txt_Id_Material_Almox_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Neutro_New.Location = New System.Drawing.Point(73, 184)
        Me.Txt_Id_Material_Almox_Neutro_New.MaxLength = 20
        Me.Txt_Id_Material_Almox_Neutro_New.Name = "Txt_Id_Material_Almox_Neutro_New"
        Me.Txt_Id_Material_Almox_Neutro_New.ReadOnly = True
        Me.Txt_Id_Material_Almox_Neutro_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Neutro_New.TabIndex = 45
        Me.Txt_Id_Material_Almox_Neutro_New.TabStop = False
        Me.Txt_Id_Material_Almox_Neutro_New.Text = "0"
        Me.Txt_Id_Material_Almox_Neutro_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Tcl_Dados_Tpg_Validacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Validacao.Controls.Add(Me.Tlp_Validacao)
        Me.Tcl_Dados_Tpg_Validacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Validacao.Name = "Tcl_Dados_Tpg_Validacao"
        Me.Tcl_Dados_Tpg_Validacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Validacao.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Validacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Validacao.Text = "Validação"
        Me.Tlp_Validacao.ColumnCount = 1
        Me.Tlp_Validacao.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Validacao.Controls.Add(Me.Tlp_Validacao_Requisicao, 0, 1)
        Me.Tlp_Validacao.Controls.Add(Me.Tlp_Validacao_Laudo, 0, 0)
        Me.Tlp_Validacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Validacao.Margin = New System.Windows.Forms.Padding(0)
        Me.Tlp_Validacao.Name = "Tlp_Validacao"
        Me.Tlp_Validacao.RowCount = 2
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao.Size = New System.Drawing.Size(934, 555)
        Me.Tlp_Validacao.TabIndex = 0
        Me.Tlp_Validacao_Requisicao.ColumnCount = 1
        Me.Tlp_Validacao_Requisicao.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Validacao_Requisicao.Controls.Add(Me.Dwg_Valida_Total_Instalar, 0, 0)
        Me.Tlp_Validacao_Requisicao.Controls.Add(Me.Txt_Analise_Requisicao, 0, 1)
        Me.Tlp_Validacao_Requisicao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao_Requisicao.Location = New System.Drawing.Point(0, 277)
        Me.Tlp_Validacao_Requisicao.Margin = New System.Windows.Forms.Padding(0)
        Me.Tlp_Validacao_Requisicao.Name = "Tlp_Validacao_Requisicao"
        Me.Tlp_Validacao_Requisicao.RowCount = 2
        Me.Tlp_Validacao_Requisicao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Requisicao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Requisicao.Size = New System.Drawing.Size(934, 278)
        Me.Tlp_Validacao_Requisicao.TabIndex = 1
        Me.Dwg_Valida_Total_Instalar.AllowUserToOrderColumns = True
        Me.Dwg_Valida_Total_Instalar.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Valida_Total_Instalar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dwg_Valida_Total_Instalar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Instalar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Valida_Total_Instalar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Valida_Total_Instalar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Dwg_Valida_Total_Instalar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Valida_Total_Instalar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Valida_Total_Instalar.EnableHeadersVisualStyles = False
        Me.Dwg_Valida_Total_Instalar.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Instalar.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Valida_Total_Instalar.Name = "Dwg_Valida_Total_Instalar"
        Me.Dwg_Valida_Total_Instalar.ReadOnly = True
        Me.Dwg_Valida_Total_Instalar.RowHeadersVisible = False
        Me.Dwg_Valida_Total_Instalar.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Valida_Total_Instalar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Valida_Total_Instalar.ShowCellToolTips = False
        Me.Dwg_Valida_Total_Instalar.Size = New System.Drawing.Size(928, 133)
        Me.Dwg_Valida_Total_Instalar.TabIndex = 0
        Me.Dwg_Valida_Total_Instalar.TabStop = False
        Me.Txt_Analise_Requisicao.AcceptsReturn = True
        Me.Txt_Analise_Requisicao.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Requisicao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Requisicao.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Analise_Requisicao.Location = New System.Drawing.Point(3, 142)
        Me.Txt_Analise_Requisicao.Multiline = True
        Me.Txt_Analise_Requisicao.Name = "Txt_Analise_Requisicao"
        Me.Txt_Analise_Requisicao.ReadOnly = True
        Me.Txt_Analise_Requisicao.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Requisicao.Size = New System.Drawing.Size(928, 133)
        Me.Txt_Analise_Requisicao.TabIndex = 1
        Me.Txt_Analise_Requisicao.TabStop = False
        Me.Tlp_Validacao_Laudo.AutoScroll = True
        Me.Tlp_Validacao_Laudo.ColumnCount = 1
        Me.Tlp_Validacao_Laudo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Validacao_Laudo.Controls.Add(Me.Txt_Analise_Laudo, 0, 1)
        Me.Tlp_Validacao_Laudo.Controls.Add(Me.Dwg_Valida_Total_Retirar, 0, 0)
        Me.Tlp_Validacao_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao_Laudo.Location = New System.Drawing.Point(0, 0)
        Me.Tlp_Validacao_Laudo.Margin = New System.Windows.Forms.Padding(0)
        Me.Tlp_Validacao_Laudo.Name = "Tlp_Validacao_Laudo"
        Me.Tlp_Validacao_Laudo.RowCount = 2
        Me.Tlp_Validacao_Laudo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Laudo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Laudo.Size = New System.Drawing.Size(934, 277)
        Me.Tlp_Validacao_Laudo.TabIndex = 0
        Me.Txt_Analise_Laudo.AcceptsReturn = True
        Me.Txt_Analise_Laudo.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Laudo.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Analise_Laudo.Location = New System.Drawing.Point(3, 141)
        Me.Txt_Analise_Laudo.Multiline = True
        Me.Txt_Analise_Laudo.Name = "Txt_Analise_Laudo"
        Me.Txt_Analise_Laudo.ReadOnly = True
        Me.Txt_Analise_Laudo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Laudo.Size = New System.Drawing.Size(928, 133)
        Me.Txt_Analise_Laudo.TabIndex = 1
        Me.Txt_Analise_Laudo.TabStop = False
        Me.Dwg_Valida_Total_Retirar.AllowUserToOrderColumns = True
        Me.Dwg_Valida_Total_Retirar.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Valida_Total_Retirar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dwg_Valida_Total_Retirar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Retirar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Valida_Total_Retirar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Valida_Total_Retirar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Dwg_Valida_Total_Retirar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Valida_Total_Retirar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Valida_Total_Retirar.EnableHeadersVisualStyles = False
        Me.Dwg_Valida_Total_Retirar.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Retirar.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Valida_Total_Retirar.Name = "Dwg_Valida_Total_Retirar"
        Me.Dwg_Valida_Total_Retirar.ReadOnly = True
        Me.Dwg_Valida_Total_Retirar.RowHeadersVisible = False
        Me.Dwg_Valida_Total_Retirar.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Valida_Total_Retirar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Valida_Total_Retirar.ShowCellToolTips = False
        Me.Dwg_Valida_Total_Retirar.Size = New System.Drawing.Size(928, 132)
        Me.Dwg_Valida_Total_Retirar.TabIndex = 0
        Me.Dwg_Valida_Total_Retirar.TabStop = False
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Name = "Sts_Barra_Situacao_Tssl_Ultima_Movimentacao"
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Size = New System.Drawing.Size(128, 17)
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Text = "Última Movimentação:"
        Me.Tcl_Dados_Tpg_Almoxarifado.AutoScroll = True
        Me.Tcl_Dados_Tpg_Almoxarifado.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Tlp_Almoxarifado)
        Me.Tcl_Dados_Tpg_Almoxarifado.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Almoxarifado.Name = "Tcl_Dados_Tpg_Almoxarifado"
        Me.Tcl_Dados_Tpg_Almoxarifado.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Almoxarifado.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Almoxarifado.TabIndex = 1
        Me.Tcl_Dados_Tpg_Almoxarifado.Text = "Almoxarifado"
        Me.Tlp_Almoxarifado.ColumnCount = 1
        Me.Tlp_Almoxarifado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Almoxarifado.Controls.Add(Me.Pnl_Saida_Almox, 0, 1)
        Me.Tlp_Almoxarifado.Controls.Add(Me.Pnl_Laudo_Almox, 0, 0)
        Me.Tlp_Almoxarifado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Almoxarifado.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Almoxarifado.Name = "Tlp_Almoxarifado"
        Me.Tlp_Almoxarifado.RowCount = 2
        Me.Tlp_Almoxarifado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Almoxarifado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Almoxarifado.Size = New System.Drawing.Size(934, 555)
        Me.Tlp_Almoxarifado.TabIndex = 0
        Me.Pnl_Saida_Almox.Controls.Add(Me.Tlp_Segmento_Media_Tensao_Saida_Dmv)
        Me.Pnl_Saida_Almox.Controls.Add(Me.Pnl_Saida_Almox_Total)
        Me.Pnl_Saida_Almox.Controls.Add(Me.Pnl_Saida_Almox_Dados)
        Me.Pnl_Saida_Almox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Saida_Almox.Location = New System.Drawing.Point(0, 277)
        Me.Pnl_Saida_Almox.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Saida_Almox.Name = "Pnl_Saida_Almox"
        Me.Pnl_Saida_Almox.Size = New System.Drawing.Size(934, 278)
        Me.Pnl_Saida_Almox.TabIndex = 1
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.ColumnCount = 2
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.Controls.Add(Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action, 0, 0)
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.Controls.Add(Me.Dwg_Segmento_Media_Tensao_Saida_Dmv, 1, 0)
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.Location = New System.Drawing.Point(0, 60)
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.Name = "Tlp_Segmento_Media_Tensao_Saida_Dmv"
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.RowCount = 1
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.Size = New System.Drawing.Size(934, 190)
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.TabIndex = 1
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.ColumnCount = 1
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.Controls.Add(Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv, 0, 0)
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.Controls.Add(Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv, 0, 1)
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.Name = "Tlp_Segmento_Media_Tensao_Saida_Dmv_Action"
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.RowCount = 2
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.Size = New System.Drawing.Size(41, 99)
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.TabIndex = 0
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText

    End Sub

End Class
