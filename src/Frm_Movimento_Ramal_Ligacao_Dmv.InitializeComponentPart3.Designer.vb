Partial Class Frm_Movimento_Ramal_Ligacao_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabIndex = 19
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt_Vl_Total_Kg_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Neutro_Old.Location = New System.Drawing.Point(611, 112)
        Me.Txt_Vl_Total_Kg_Neutro_Old.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Neutro_Old.Name = "Txt_Vl_Total_Kg_Neutro_Old"
        Me.Txt_Vl_Total_Kg_Neutro_Old.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Neutro_Old.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Neutro_Old.TabIndex = 29
        Me.Txt_Vl_Total_Kg_Neutro_Old.TabStop = False
        Me.Txt_Vl_Total_Kg_Neutro_Old.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Neutro_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Comprimento_Old
        '
        Me.Lbl_Vl_Comprimento_Old.AutoSize = True
        Me.Lbl_Vl_Comprimento_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Comprimento_Old.Location = New System.Drawing.Point(6, 116)
        Me.Lbl_Vl_Comprimento_Old.Name = "Lbl_Vl_Comprimento_Old"
        Me.Lbl_Vl_Comprimento_Old.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Vl_Comprimento_Old.TabIndex = 22
        Me.Lbl_Vl_Comprimento_Old.Text = "Comp.:"
        Me.Lbl_Vl_Comprimento_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(238, 88)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabIndex = 20
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Lbl_Regiao_Old
        '
        Me.Lbl_Regiao_Old.AutoSize = True
        Me.Lbl_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao_Old.Location = New System.Drawing.Point(6, 68)
        Me.Lbl_Regiao_Old.Name = "Lbl_Regiao_Old"
        Me.Lbl_Regiao_Old.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao_Old.TabIndex = 9
        Me.Lbl_Regiao_Old.Text = "Região:"
        Me.Lbl_Regiao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Comprimento_Old
        '
        Me.Txt_Vl_Comprimento_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Comprimento_Old.Location = New System.Drawing.Point(73, 112)
        Me.Txt_Vl_Comprimento_Old.MaxLength = 17
        Me.Txt_Vl_Comprimento_Old.Name = "Txt_Vl_Comprimento_Old"
        Me.Txt_Vl_Comprimento_Old.ReadOnly = True
        Me.Txt_Vl_Comprimento_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Comprimento_Old.TabIndex = 23
        Me.Txt_Vl_Comprimento_Old.TabStop = False
        Me.Txt_Vl_Comprimento_Old.Text = "0,00"
        Me.Txt_Vl_Comprimento_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Total_Kg_Fase_Old
        '
        Me.Txt_Vl_Total_Kg_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Fase_Old.Location = New System.Drawing.Point(427, 112)
        Me.Txt_Vl_Total_Kg_Fase_Old.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Fase_Old.Name = "Txt_Vl_Total_Kg_Fase_Old"
        Me.Txt_Vl_Total_Kg_Fase_Old.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Fase_Old.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Fase_Old.TabIndex = 27
        Me.Txt_Vl_Total_Kg_Fase_Old.TabStop = False
        Me.Txt_Vl_Total_Kg_Fase_Old.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Fase_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Segmento_Condutor_Old
        '
        Me.Txt_Ds_Segmento_Condutor_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Condutor_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Condutor_Old.Location = New System.Drawing.Point(427, 136)
        Me.Txt_Ds_Segmento_Condutor_Old.MaxLength = 255
        Me.Txt_Ds_Segmento_Condutor_Old.Name = "Txt_Ds_Segmento_Condutor_Old"
        Me.Txt_Ds_Segmento_Condutor_Old.ReadOnly = True
        Me.Txt_Ds_Segmento_Condutor_Old.Size = New System.Drawing.Size(478, 23)
        Me.Txt_Ds_Segmento_Condutor_Old.TabIndex = 37
        Me.Txt_Ds_Segmento_Condutor_Old.TabStop = False
        '
        'Txt_Id_Regiao_Old
        '
        Me.Txt_Id_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao_Old.Location = New System.Drawing.Point(73, 64)
        Me.Txt_Id_Regiao_Old.MaxLength = 20
        Me.Txt_Id_Regiao_Old.Name = "Txt_Id_Regiao_Old"
        Me.Txt_Id_Regiao_Old.ReadOnly = True
        Me.Txt_Id_Regiao_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao_Old.TabIndex = 10
        Me.Txt_Id_Regiao_Old.TabStop = False
        Me.Txt_Id_Regiao_Old.Text = "0"
        Me.Txt_Id_Regiao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Regiao_Old
        '
        Me.Txt_Sg_Regiao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao_Old.Location = New System.Drawing.Point(204, 64)
        Me.Txt_Sg_Regiao_Old.MaxLength = 2
        Me.Txt_Sg_Regiao_Old.Name = "Txt_Sg_Regiao_Old"
        Me.Txt_Sg_Regiao_Old.ReadOnly = True
        Me.Txt_Sg_Regiao_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao_Old.TabIndex = 11
        Me.Txt_Sg_Regiao_Old.TabStop = False
        Me.Txt_Sg_Regiao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Segmento_Condutor_Old
        '
        Me.Txt_Sg_Segmento_Condutor_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Condutor_Old.Location = New System.Drawing.Point(204, 136)
        Me.Txt_Sg_Segmento_Condutor_Old.MaxLength = 100
        Me.Txt_Sg_Segmento_Condutor_Old.Name = "Txt_Sg_Segmento_Condutor_Old"
        Me.Txt_Sg_Segmento_Condutor_Old.ReadOnly = True
        Me.Txt_Sg_Segmento_Condutor_Old.Size = New System.Drawing.Size(222, 23)
        Me.Txt_Sg_Segmento_Condutor_Old.TabIndex = 36
        Me.Txt_Sg_Segmento_Condutor_Old.TabStop = False
        Me.Txt_Sg_Segmento_Condutor_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Vl_Total_Comprimento_Old
        '
        Me.Txt_Vl_Total_Comprimento_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Total_Comprimento_Old.Location = New System.Drawing.Point(238, 112)
        Me.Txt_Vl_Total_Comprimento_Old.MaxLength = 17
        Me.Txt_Vl_Total_Comprimento_Old.Name = "Txt_Vl_Total_Comprimento_Old"
        Me.Txt_Vl_Total_Comprimento_Old.ReadOnly = True
        Me.Txt_Vl_Total_Comprimento_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Total_Comprimento_Old.TabIndex = 25
        Me.Txt_Vl_Total_Comprimento_Old.TabStop = False
        Me.Txt_Vl_Total_Comprimento_Old.Text = "0,00"
        Me.Txt_Vl_Total_Comprimento_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Material_Almox_Fase_Old
        '
        Me.Txt_Ds_Material_Almox_Fase_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Fase_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Fase_Old.Location = New System.Drawing.Point(204, 160)
        Me.Txt_Ds_Material_Almox_Fase_Old.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Fase_Old.Name = "Txt_Ds_Material_Almox_Fase_Old"
        Me.Txt_Ds_Material_Almox_Fase_Old.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Fase_Old.Size = New System.Drawing.Size(701, 23)
        Me.Txt_Ds_Material_Almox_Fase_Old.TabIndex = 40
        Me.Txt_Ds_Material_Almox_Fase_Old.TabStop = False
        '
        'Txt_Ds_Regiao_Old
        '
        Me.Txt_Ds_Regiao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao_Old.Location = New System.Drawing.Point(238, 64)
        Me.Txt_Ds_Regiao_Old.MaxLength = 255
        Me.Txt_Ds_Regiao_Old.Name = "Txt_Ds_Regiao_Old"
        Me.Txt_Ds_Regiao_Old.ReadOnly = True
        Me.Txt_Ds_Regiao_Old.Size = New System.Drawing.Size(333, 23)
        Me.Txt_Ds_Regiao_Old.TabIndex = 12
        Me.Txt_Ds_Regiao_Old.TabStop = False
        '
        'Txt_Sg_Ramal_Ligacao_Old
        '
        Me.Txt_Sg_Ramal_Ligacao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Ramal_Ligacao_Old.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sg_Ramal_Ligacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ramal_Ligacao_Old.Location = New System.Drawing.Point(204, 16)
        Me.Txt_Sg_Ramal_Ligacao_Old.MaxLength = 50
        Me.Txt_Sg_Ramal_Ligacao_Old.Name = "Txt_Sg_Ramal_Ligacao_Old"
        Me.Txt_Sg_Ramal_Ligacao_Old.ReadOnly = True
        Me.Txt_Sg_Ramal_Ligacao_Old.Size = New System.Drawing.Size(525, 23)
        Me.Txt_Sg_Ramal_Ligacao_Old.TabIndex = 2
        Me.Txt_Sg_Ramal_Ligacao_Old.TabStop = False
        '
        'Txt_Ds_Material_Almox_Neutro_Old
        '
        Me.Txt_Ds_Material_Almox_Neutro_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Neutro_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Neutro_Old.Location = New System.Drawing.Point(204, 184)
        Me.Txt_Ds_Material_Almox_Neutro_Old.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Neutro_Old.Name = "Txt_Ds_Material_Almox_Neutro_Old"
        Me.Txt_Ds_Material_Almox_Neutro_Old.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Neutro_Old.Size = New System.Drawing.Size(701, 23)
        Me.Txt_Ds_Material_Almox_Neutro_Old.TabIndex = 43
        Me.Txt_Ds_Material_Almox_Neutro_Old.TabStop = False
        '
        'Lbl_Dt_Retirada
        '
        Me.Lbl_Dt_Retirada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirada.AutoSize = True
        Me.Lbl_Dt_Retirada.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirada.Location = New System.Drawing.Point(730, 20)
        Me.Lbl_Dt_Retirada.Name = "Lbl_Dt_Retirada"
        Me.Lbl_Dt_Retirada.Size = New System.Drawing.Size(74, 15)
        Me.Lbl_Dt_Retirada.TabIndex = 3
        Me.Lbl_Dt_Retirada.Text = "Retirado em:"
        Me.Lbl_Dt_Retirada.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Segmento_Condutor_Old
        '
        Me.Txt_Id_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Condutor_Old.Location = New System.Drawing.Point(73, 136)
        Me.Txt_Id_Segmento_Condutor_Old.MaxLength = 20
        Me.Txt_Id_Segmento_Condutor_Old.Name = "Txt_Id_Segmento_Condutor_Old"
        Me.Txt_Id_Segmento_Condutor_Old.ReadOnly = True
        Me.Txt_Id_Segmento_Condutor_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Condutor_Old.TabIndex = 35
        Me.Txt_Id_Segmento_Condutor_Old.TabStop = False
        Me.Txt_Id_Segmento_Condutor_Old.Text = "0"
        Me.Txt_Id_Segmento_Condutor_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Dtp_Dt_Retirada
        '
        Me.Dtp_Dt_Retirada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Retirada.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirada.Location = New System.Drawing.Point(810, 16)
        Me.Dtp_Dt_Retirada.Name = "Dtp_Dt_Retirada"
        Me.Dtp_Dt_Retirada.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Retirada.TabIndex = 4
        '
        'Txt_Ds_Ramal_Ligacao_Old
        '
        Me.Txt_Ds_Ramal_Ligacao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Ramal_Ligacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Ramal_Ligacao_Old.Location = New System.Drawing.Point(73, 40)
        Me.Txt_Ds_Ramal_Ligacao_Old.MaxLength = 255
        Me.Txt_Ds_Ramal_Ligacao_Old.Name = "Txt_Ds_Ramal_Ligacao_Old"
        Me.Txt_Ds_Ramal_Ligacao_Old.ReadOnly = True
        Me.Txt_Ds_Ramal_Ligacao_Old.Size = New System.Drawing.Size(735, 23)
        Me.Txt_Ds_Ramal_Ligacao_Old.TabIndex = 6
        Me.Txt_Ds_Ramal_Ligacao_Old.TabStop = False
        '
        'Txt_Id_Material_Almox_Neutro_Old
        '
        Me.Txt_Id_Material_Almox_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Neutro_Old.Location = New System.Drawing.Point(73, 184)
        Me.Txt_Id_Material_Almox_Neutro_Old.MaxLength = 20
        Me.Txt_Id_Material_Almox_Neutro_Old.Name = "Txt_Id_Material_Almox_Neutro_Old"
        Me.Txt_Id_Material_Almox_Neutro_Old.ReadOnly = True
        Me.Txt_Id_Material_Almox_Neutro_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Neutro_Old.TabIndex = 42
        Me.Txt_Id_Material_Almox_Neutro_Old.TabStop = False
        Me.Txt_Id_Material_Almox_Neutro_Old.Text = "0"
        Me.Txt_Id_Material_Almox_Neutro_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Ds_Ramal_Ligacao_Old
        '
        Me.Lbl_Ds_Ramal_Ligacao_Old.AutoSize = True
        Me.Lbl_Ds_Ramal_Ligacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Ramal_Ligacao_Old.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Ds_Ramal_Ligacao_Old.Name = "Lbl_Ds_Ramal_Ligacao_Old"
        Me.Lbl_Ds_Ramal_Ligacao_Old.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Ramal_Ligacao_Old.TabIndex = 5
        Me.Lbl_Ds_Ramal_Ligacao_Old.Text = "Descrição:"
        Me.Lbl_Ds_Ramal_Ligacao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Segmento_Condutor_Old
        '
        Me.Lbl_Segmento_Condutor_Old.AutoSize = True
        Me.Lbl_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Segmento_Condutor_Old.Location = New System.Drawing.Point(6, 140)
        Me.Lbl_Segmento_Condutor_Old.Name = "Lbl_Segmento_Condutor_Old"
        Me.Lbl_Segmento_Condutor_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Segmento_Condutor_Old.TabIndex = 34
        Me.Lbl_Segmento_Condutor_Old.Text = "Tipo:"
        Me.Lbl_Segmento_Condutor_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Ramal_Ligacao_Old
        '
        Me.Txt_Id_Ramal_Ligacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ramal_Ligacao_Old.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Ramal_Ligacao_Old.MaxLength = 20
        Me.Txt_Id_Ramal_Ligacao_Old.Name = "Txt_Id_Ramal_Ligacao_Old"
        Me.Txt_Id_Ramal_Ligacao_Old.ReadOnly = True
        Me.Txt_Id_Ramal_Ligacao_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Ramal_Ligacao_Old.TabIndex = 1
        Me.Txt_Id_Ramal_Ligacao_Old.TabStop = False
        Me.Txt_Id_Ramal_Ligacao_Old.Text = "0"
        Me.Txt_Id_Ramal_Ligacao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox_Neutro_Old
        '
        Me.Lbl_Material_Almox_Neutro_Old.AutoSize = True
        Me.Lbl_Material_Almox_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Neutro_Old.Location = New System.Drawing.Point(6, 188)
        Me.Lbl_Material_Almox_Neutro_Old.Name = "Lbl_Material_Almox_Neutro_Old"
        Me.Lbl_Material_Almox_Neutro_Old.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Material_Almox_Neutro_Old.TabIndex = 41
        Me.Lbl_Material_Almox_Neutro_Old.Text = "Neutro:"
        Me.Lbl_Material_Almox_Neutro_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Id_Ramal_Ligacao_Old
        '
        Me.Lbl_Id_Ramal_Ligacao_Old.AutoSize = True
        Me.Lbl_Id_Ramal_Ligacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Ramal_Ligacao_Old.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Ramal_Ligacao_Old.Name = "Lbl_Id_Ramal_Ligacao_Old"
        Me.Lbl_Id_Ramal_Ligacao_Old.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Ramal_Ligacao_Old.TabIndex = 0
        Me.Lbl_Id_Ramal_Ligacao_Old.Text = "Código:"
        Me.Lbl_Id_Ramal_Ligacao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Material_Almox_Fase_Old
        '
        Me.Txt_Id_Material_Almox_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Fase_Old.Location = New System.Drawing.Point(73, 160)
        Me.Txt_Id_Material_Almox_Fase_Old.MaxLength = 20
        Me.Txt_Id_Material_Almox_Fase_Old.Name = "Txt_Id_Material_Almox_Fase_Old"
        Me.Txt_Id_Material_Almox_Fase_Old.ReadOnly = True
        Me.Txt_Id_Material_Almox_Fase_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Fase_Old.TabIndex = 39
        Me.Txt_Id_Material_Almox_Fase_Old.TabStop = False
        Me.Txt_Id_Material_Almox_Fase_Old.Text = "0"
        Me.Txt_Id_Material_Almox_Fase_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox_Fase_Old
        '
        Me.Lbl_Material_Almox_Fase_Old.AutoSize = True
        Me.Lbl_Material_Almox_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Fase_Old.Location = New System.Drawing.Point(6, 164)
        Me.Lbl_Material_Almox_Fase_Old.Name = "Lbl_Material_Almox_Fase_Old"
        Me.Lbl_Material_Almox_Fase_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Material_Almox_Fase_Old.TabIndex = 38
        Me.Lbl_Material_Almox_Fase_Old.Text = "Fase:"
        Me.Lbl_Material_Almox_Fase_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Total_Kg_Neutro_Old
        '
        Me.Lbl_Vl_Total_Kg_Neutro_Old.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Location = New System.Drawing.Point(542, 116)
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Name = "Lbl_Vl_Total_Kg_Neutro_Old"
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Vl_Total_Kg_Neutro_Old.TabIndex = 28
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Text = "Neutro(Kg):"
        Me.Lbl_Vl_Total_Kg_Neutro_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Total_Kg_Fase_Old
        '
        Me.Lbl_Vl_Total_Kg_Fase_Old.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Fase_Old.Location = New System.Drawing.Point(371, 116)
        Me.Lbl_Vl_Total_Kg_Fase_Old.Name = "Lbl_Vl_Total_Kg_Fase_Old"
        Me.Lbl_Vl_Total_Kg_Fase_Old.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Vl_Total_Kg_Fase_Old.TabIndex = 26
        Me.Lbl_Vl_Total_Kg_Fase_Old.Text = "Fase(Kg):"
        Me.Lbl_Vl_Total_Kg_Fase_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Total_Comprimento_Old
        '
        Me.Lbl_Vl_Total_Comprimento_Old.AutoSize = True
        Me.Lbl_Vl_Total_Comprimento_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Comprimento_Old.Location = New System.Drawing.Point(203, 116)
        Me.Lbl_Vl_Total_Comprimento_Old.Name = "Lbl_Vl_Total_Comprimento_Old"
        Me.Lbl_Vl_Total_Comprimento_Old.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Vl_Total_Comprimento_Old.TabIndex = 24
        Me.Lbl_Vl_Total_Comprimento_Old.Text = "Total:"
        Me.Lbl_Vl_Total_Comprimento_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Qtd_Uc_Old
        '
        Me.Lbl_Qtd_Uc_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qtd_Uc_Old.AutoSize = True
        Me.Lbl_Qtd_Uc_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qtd_Uc_Old.Location = New System.Drawing.Point(818, 44)
        Me.Lbl_Qtd_Uc_Old.Name = "Lbl_Qtd_Uc_Old"
        Me.Lbl_Qtd_Uc_Old.Size = New System.Drawing.Size(58, 15)
        Me.Lbl_Qtd_Uc_Old.TabIndex = 7
        Me.Lbl_Qtd_Uc_Old.Text = "Qtd. U.C.:"
        Me.Lbl_Qtd_Uc_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Laudo_Almox
        '
        Me.Txt_Ds_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Laudo_Almox.Location = New System.Drawing.Point(234, 3)
        Me.Txt_Ds_Laudo_Almox.MaxLength = 255
        Me.Txt_Ds_Laudo_Almox.Name = "Txt_Ds_Laudo_Almox"
        Me.Txt_Ds_Laudo_Almox.ReadOnly = True
        Me.Txt_Ds_Laudo_Almox.Size = New System.Drawing.Size(698, 23)
        Me.Txt_Ds_Laudo_Almox.TabIndex = 4
        Me.Txt_Ds_Laudo_Almox.TabStop = False
        '
        'Txt_Id_Laudo_Almox
        '
        Me.Txt_Id_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Laudo_Almox.Location = New System.Drawing.Point(54, 3)
        Me.Txt_Id_Laudo_Almox.MaxLength = 20
        Me.Txt_Id_Laudo_Almox.Name = "Txt_Id_Laudo_Almox"
        Me.Txt_Id_Laudo_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Laudo_Almox.TabIndex = 1
        Me.Txt_Id_Laudo_Almox.Text = "0"
        Me.Txt_Id_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Pat
        '
        Me.Gbx_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Inicio)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Cadastro_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Localiza_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Ds_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Inicio)
        Me.Gbx_Pat.Location = New System.Drawing.Point(6, 119)
        Me.Gbx_Pat.MinimumSize = New System.Drawing.Size(911, 44)
        Me.Gbx_Pat.Name = "Gbx_Pat"
        Me.Gbx_Pat.Size = New System.Drawing.Size(911, 44)
        Me.Gbx_Pat.TabIndex = 2
        Me.Gbx_Pat.TabStop = False
        Me.Gbx_Pat.Text = "Patrimônio"
        '
        'Txt_Dt_Termino
        '
        Me.Txt_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Termino.Location = New System.Drawing.Point(833, 16)
        Me.Txt_Dt_Termino.MaxLength = 255
        Me.Txt_Dt_Termino.Name = "Txt_Dt_Termino"
        Me.Txt_Dt_Termino.ReadOnly = True
        Me.Txt_Dt_Termino.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Termino.TabIndex = 8
        Me.Txt_Dt_Termino.TabStop = False
        Me.Txt_Dt_Termino.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Dt_Inicio
        '
        Me.Txt_Dt_Inicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Inicio.Location = New System.Drawing.Point(736, 16)
        Me.Txt_Dt_Inicio.MaxLength = 255
        Me.Txt_Dt_Inicio.Name = "Txt_Dt_Inicio"
        Me.Txt_Dt_Inicio.ReadOnly = True
        Me.Txt_Dt_Inicio.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Inicio.TabIndex = 6
        Me.Txt_Dt_Inicio.TabStop = False
        Me.Txt_Dt_Inicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Id_Pat
        '
        Me.Lbl_Id_Pat.AutoSize = True
        Me.Lbl_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Pat.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Pat.Name = "Lbl_Id_Pat"
        Me.Lbl_Id_Pat.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Pat.TabIndex = 0
        Me.Lbl_Id_Pat.Text = "Código:"
        Me.Lbl_Id_Pat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat
        '
        Me.Txt_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Pat.MaxLength = 20
        Me.Txt_Id_Pat.Name = "Txt_Id_Pat"
        Me.Txt_Id_Pat.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat.TabIndex = 1
        Me.Txt_Id_Pat.Text = "0"
        Me.Txt_Id_Pat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Pat
        '
        Me.Txt_Ds_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Pat.Location = New System.Drawing.Point(250, 16)
        Me.Txt_Ds_Pat.MaxLength = 255
        Me.Txt_Ds_Pat.Name = "Txt_Ds_Pat"
        Me.Txt_Ds_Pat.ReadOnly = True
        Me.Txt_Ds_Pat.Size = New System.Drawing.Size(452, 23)
        Me.Txt_Ds_Pat.TabIndex = 4
        Me.Txt_Ds_Pat.TabStop = False
        '
        'Lbl_Dt_Termino
        '
        Me.Lbl_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Termino.AutoSize = True
        Me.Lbl_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Termino.Location = New System.Drawing.Point(808, 20)
        Me.Lbl_Dt_Termino.Name = "Lbl_Dt_Termino"
        Me.Lbl_Dt_Termino.Size = New System.Drawing.Size(25, 15)
        Me.Lbl_Dt_Termino.TabIndex = 7
        Me.Lbl_Dt_Termino.Text = "Até"
        Me.Lbl_Dt_Termino.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Inicio
        '
        Me.Lbl_Dt_Inicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Inicio.AutoSize = True
        Me.Lbl_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Inicio.Location = New System.Drawing.Point(715, 20)
        Me.Lbl_Dt_Inicio.Name = "Lbl_Dt_Inicio"
        Me.Lbl_Dt_Inicio.Size = New System.Drawing.Size(21, 15)
        Me.Lbl_Dt_Inicio.TabIndex = 5
        Me.Lbl_Dt_Inicio.Text = "De"
        Me.Lbl_Dt_Inicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Almoxarifado)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Validacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Laudo)
        Me.Tcl_Dados.Location = New System.Drawing.Point(4, 57)
        Me.Tcl_Dados.MinimumSize = New System.Drawing.Size(948, 589)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(948, 589)
        Me.Tcl_Dados.TabIndex = 1
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.AutoScroll = True
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Ramal_Ligacao_Instalar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Os_Comercial)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Pat)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Motivo_Movimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Ramal_Ligacao_Retirar)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3, 3, 3, 6)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Tcl_Dados_Tpg_Almoxarifado
        '
        Me.Tcl_Dados_Tpg_Almoxarifado.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Tlp_Almoxarifado)
        Me.Tcl_Dados_Tpg_Almoxarifado.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Almoxarifado.Name = "Tcl_Dados_Tpg_Almoxarifado"
        Me.Tcl_Dados_Tpg_Almoxarifado.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Almoxarifado.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Almoxarifado.TabIndex = 1
        Me.Tcl_Dados_Tpg_Almoxarifado.Text = "Almoxarifado"
        '
        'Tlp_Almoxarifado
        '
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
        Me.Tlp_Almoxarifado.Size = New System.Drawing.Size(934, 557)
        Me.Tlp_Almoxarifado.TabIndex = 0
        '
        'Pnl_Saida_Almox
        '
        Me.Pnl_Saida_Almox.Controls.Add(Me.Tlp_Ramal_Ligacao_Saida_Dmv)
        Me.Pnl_Saida_Almox.Controls.Add(Me.Pnl_Saida_Almox_Total)
        Me.Pnl_Saida_Almox.Controls.Add(Me.Pnl_Saida_Almox_Dados)
        Me.Pnl_Saida_Almox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Saida_Almox.Location = New System.Drawing.Point(0, 278)
        Me.Pnl_Saida_Almox.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Saida_Almox.Name = "Pnl_Saida_Almox"
        Me.Pnl_Saida_Almox.Size = New System.Drawing.Size(934, 279)
        Me.Pnl_Saida_Almox.TabIndex = 1
        '
        'Tlp_Ramal_Ligacao_Saida_Dmv
        '
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.ColumnCount = 2
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.Controls.Add(Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action, 0, 0)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.Controls.Add(Me.Dwg_Ramal_Ligacao_Saida_Dmv, 1, 0)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.Location = New System.Drawing.Point(0, 60)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.Name = "Tlp_Ramal_Ligacao_Saida_Dmv"
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.RowCount = 1
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.Size = New System.Drawing.Size(934, 191)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.TabIndex = 1
        '
        'Tlp_Ramal_Ligacao_Saida_Dmv_Action
        '
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.ColumnCount = 1
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.Controls.Add(Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv, 0, 0)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.Controls.Add(Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv, 0, 1)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.Name = "Tlp_Ramal_Ligacao_Saida_Dmv_Action"
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.RowCount = 2
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.Size = New System.Drawing.Size(41, 99)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.TabIndex = 0
        '
        'Dwg_Ramal_Ligacao_Saida_Dmv
        '
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.Location = New System.Drawing.Point(47, 0)
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.Name = "Dwg_Ramal_Ligacao_Saida_Dmv"
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.ReadOnly = True
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.RowHeadersVisible = False
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.ShowCellToolTips = False
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.Size = New System.Drawing.Size(887, 191)
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.TabIndex = 1
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.TabStop = False
        '
        'Pnl_Saida_Almox_Total
        '
        Me.Pnl_Saida_Almox_Total.Controls.Add(Me.TextBox3)
        Me.Pnl_Saida_Almox_Total.Controls.Add(Me.TextBox4)
        Me.Pnl_Saida_Almox_Total.Controls.Add(Me.Label3)
        Me.Pnl_Saida_Almox_Total.Controls.Add(Me.Label4)
        Me.Pnl_Saida_Almox_Total.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Pnl_Saida_Almox_Total.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Pnl_Saida_Almox_Total.Location = New System.Drawing.Point(0, 251)
        Me.Pnl_Saida_Almox_Total.Name = "Pnl_Saida_Almox_Total"
        Me.Pnl_Saida_Almox_Total.Size = New System.Drawing.Size(934, 28)
        Me.Pnl_Saida_Almox_Total.TabIndex = 2
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox3.Location = New System.Drawing.Point(785, 3)
        Me.TextBox3.MaxLength = 17
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(130, 23)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "0,00000"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox4.Location = New System.Drawing.Point(577, 3)
        Me.TextBox4.MaxLength = 17
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(130, 23)
        Me.TextBox4.TabIndex = 1
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "0,00"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(496, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Total Metros:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(707, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Total Quilos:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Pnl_Saida_Almox_Dados
        '
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Btn_Localiza_Outra_Saida)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Id_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Ds_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Saida)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Data_Requisicao_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Data_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Tipo_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Tipo_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Sub_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Id_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Sub_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Data_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Data_Requisicao_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Saida_Almox_Dados.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Saida_Almox_Dados.Margin = New System.Windows.Forms.Padding(1)
        Me.Pnl_Saida_Almox_Dados.Name = "Pnl_Saida_Almox_Dados"
        Me.Pnl_Saida_Almox_Dados.Size = New System.Drawing.Size(934, 60)
        Me.Pnl_Saida_Almox_Dados.TabIndex = 0
        '
        'Txt_Id_Ordem_Saida_Almox
        '
        Me.Txt_Id_Ordem_Saida_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Id_Ordem_Saida_Almox.Location = New System.Drawing.Point(905, 32)
        Me.Txt_Id_Ordem_Saida_Almox.MaxLength = 20
        Me.Txt_Id_Ordem_Saida_Almox.Name = "Txt_Id_Ordem_Saida_Almox"
        Me.Txt_Id_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Id_Ordem_Saida_Almox.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Id_Ordem_Saida_Almox.TabIndex = 14
        Me.Txt_Id_Ordem_Saida_Almox.TabStop = False
        Me.Txt_Id_Ordem_Saida_Almox.Text = "0"
        Me.Txt_Id_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Ordem_Saida_Almox.Visible = False
        '
        'Lbl_Saida
        '
        Me.Lbl_Saida.AutoSize = True
        Me.Lbl_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Saida.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lbl_Saida.Location = New System.Drawing.Point(6, 7)
        Me.Lbl_Saida.Name = "Lbl_Saida"
        Me.Lbl_Saida.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Saida.TabIndex = 0
        Me.Lbl_Saida.Text = "Req.:"
        Me.Lbl_Saida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Data_Requisicao_Almox
        '
        Me.Lbl_Data_Requisicao_Almox.AutoSize = True
        Me.Lbl_Data_Requisicao_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Requisicao_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Requisicao_Almox.Location = New System.Drawing.Point(6, 36)
        Me.Lbl_Data_Requisicao_Almox.Name = "Lbl_Data_Requisicao_Almox"
        Me.Lbl_Data_Requisicao_Almox.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Data_Requisicao_Almox.TabIndex = 4
        Me.Lbl_Data_Requisicao_Almox.Text = "Lancto:"
        Me.Lbl_Data_Requisicao_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Data_Saida_Almox
        '
        Me.Lbl_Data_Saida_Almox.AutoSize = True
        Me.Lbl_Data_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Saida_Almox.Location = New System.Drawing.Point(132, 36)
        Me.Lbl_Data_Saida_Almox.Name = "Lbl_Data_Saida_Almox"
        Me.Lbl_Data_Saida_Almox.Size = New System.Drawing.Size(38, 15)
        Me.Lbl_Data_Saida_Almox.TabIndex = 6
        Me.Lbl_Data_Saida_Almox.Text = "Saída:"
        Me.Lbl_Data_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Tipo_Ordem_Saida_Almox
        '
        Me.Lbl_Tipo_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Tipo_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Tipo_Ordem_Saida_Almox.Location = New System.Drawing.Point(677, 36)
        Me.Lbl_Tipo_Ordem_Saida_Almox.Name = "Lbl_Tipo_Ordem_Saida_Almox"
        Me.Lbl_Tipo_Ordem_Saida_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Ordem_Saida_Almox.TabIndex = 12
        Me.Lbl_Tipo_Ordem_Saida_Almox.Text = "Tipo:"
        Me.Lbl_Tipo_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Tipo_Ordem_Saida_Almox
        '
        Me.Txt_Tipo_Ordem_Saida_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Tipo_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Tipo_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tipo_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Tipo_Ordem_Saida_Almox.Location = New System.Drawing.Point(716, 32)
        Me.Txt_Tipo_Ordem_Saida_Almox.MaxLength = 10
        Me.Txt_Tipo_Ordem_Saida_Almox.Name = "Txt_Tipo_Ordem_Saida_Almox"
        Me.Txt_Tipo_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Tipo_Ordem_Saida_Almox.Size = New System.Drawing.Size(216, 23)
        Me.Txt_Tipo_Ordem_Saida_Almox.TabIndex = 13
        Me.Txt_Tipo_Ordem_Saida_Almox.TabStop = False
        Me.Txt_Tipo_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sub_Ordem_Saida_Almox
        '
        Me.Txt_Sub_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sub_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sub_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Sub_Ordem_Saida_Almox.Location = New System.Drawing.Point(535, 32)
        Me.Txt_Sub_Ordem_Saida_Almox.MaxLength = 255
        Me.Txt_Sub_Ordem_Saida_Almox.Name = "Txt_Sub_Ordem_Saida_Almox"
        Me.Txt_Sub_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Sub_Ordem_Saida_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Sub_Ordem_Saida_Almox.TabIndex = 11
        Me.Txt_Sub_Ordem_Saida_Almox.TabStop = False
        '
        'Lbl_Sub_Ordem_Saida_Almox
        '
        Me.Lbl_Sub_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Sub_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sub_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Sub_Ordem_Saida_Almox.Location = New System.Drawing.Point(457, 36)
        Me.Lbl_Sub_Ordem_Saida_Almox.Name = "Lbl_Sub_Ordem_Saida_Almox"
        Me.Lbl_Sub_Ordem_Saida_Almox.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Sub_Ordem_Saida_Almox.TabIndex = 10
        Me.Lbl_Sub_Ordem_Saida_Almox.Text = "Sub-Ordem:"
        Me.Lbl_Sub_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ordem_Saida_Almox
        '
        Me.Txt_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

End Class
