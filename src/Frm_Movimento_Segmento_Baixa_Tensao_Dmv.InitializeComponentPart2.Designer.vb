Partial Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado utilizando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Txt_Vl_Total_Kg_Neutro_Old.Name = "Txt_Vl_Total_Kg_Neutro_Old"
        Me.Txt_Vl_Total_Kg_Neutro_Old.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Neutro_Old.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Neutro_Old.TabIndex = 29
        Me.Txt_Vl_Total_Kg_Neutro_Old.TabStop = False
        Me.Txt_Vl_Total_Kg_Neutro_Old.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Neutro_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Pat_Det_Old
        '
        Me.Lbl_Pat_Det_Old.AutoSize = True
        Me.Lbl_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Det_Old.Location = New System.Drawing.Point(6, 92)
        Me.Lbl_Pat_Det_Old.Name = "Lbl_Pat_Det_Old"
        Me.Lbl_Pat_Det_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Pat_Det_Old.TabIndex = 17
        Me.Lbl_Pat_Det_Old.Text = "Vida:"
        Me.Lbl_Pat_Det_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat_Det_Old
        '
        Me.Txt_Id_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat_Det_Old.Location = New System.Drawing.Point(73, 88)
        Me.Txt_Id_Pat_Det_Old.MaxLength = 20
        Me.Txt_Id_Pat_Det_Old.Name = "Txt_Id_Pat_Det_Old"
        Me.Txt_Id_Pat_Det_Old.ReadOnly = True
        Me.Txt_Id_Pat_Det_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat_Det_Old.TabIndex = 18
        Me.Txt_Id_Pat_Det_Old.TabStop = False
        Me.Txt_Id_Pat_Det_Old.Text = "0"
        Me.Txt_Id_Pat_Det_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Total_Kg_Fase_Old
        '
        Me.Txt_Vl_Total_Kg_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Fase_Old.Location = New System.Drawing.Point(433, 112)
        Me.Txt_Vl_Total_Kg_Fase_Old.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Fase_Old.Name = "Txt_Vl_Total_Kg_Fase_Old"
        Me.Txt_Vl_Total_Kg_Fase_Old.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Fase_Old.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Fase_Old.TabIndex = 27
        Me.Txt_Vl_Total_Kg_Fase_Old.TabStop = False
        Me.Txt_Vl_Total_Kg_Fase_Old.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Fase_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(204, 88)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.MaxLength = 10
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(39, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabIndex = 19
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(244, 88)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabIndex = 20
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Txt_Vl_Total_Comprimento_Old
        '
        Me.Txt_Vl_Total_Comprimento_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Total_Comprimento_Old.Location = New System.Drawing.Point(244, 112)
        Me.Txt_Vl_Total_Comprimento_Old.MaxLength = 17
        Me.Txt_Vl_Total_Comprimento_Old.Name = "Txt_Vl_Total_Comprimento_Old"
        Me.Txt_Vl_Total_Comprimento_Old.ReadOnly = True
        Me.Txt_Vl_Total_Comprimento_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Total_Comprimento_Old.TabIndex = 25
        Me.Txt_Vl_Total_Comprimento_Old.TabStop = False
        Me.Txt_Vl_Total_Comprimento_Old.Text = "0,00"
        Me.Txt_Vl_Total_Comprimento_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'Txt_Qt_Fases_Old
        '
        Me.Txt_Qt_Fases_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fases_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fases_Old.Location = New System.Drawing.Point(881, 112)
        Me.Txt_Qt_Fases_Old.MaxLength = 1
        Me.Txt_Qt_Fases_Old.Name = "Txt_Qt_Fases_Old"
        Me.Txt_Qt_Fases_Old.ReadOnly = True
        Me.Txt_Qt_Fases_Old.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fases_Old.TabIndex = 33
        Me.Txt_Qt_Fases_Old.TabStop = False
        Me.Txt_Qt_Fases_Old.Text = "0"
        Me.Txt_Qt_Fases_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Regiao_Old
        '
        Me.Txt_Sg_Regiao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao_Old.Location = New System.Drawing.Point(204, 64)
        Me.Txt_Sg_Regiao_Old.MaxLength = 2
        Me.Txt_Sg_Regiao_Old.Name = "Txt_Sg_Regiao_Old"
        Me.Txt_Sg_Regiao_Old.ReadOnly = True
        Me.Txt_Sg_Regiao_Old.Size = New System.Drawing.Size(39, 23)
        Me.Txt_Sg_Regiao_Old.TabIndex = 11
        Me.Txt_Sg_Regiao_Old.TabStop = False
        Me.Txt_Sg_Regiao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Regiao_Old
        '
        Me.Txt_Ds_Regiao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao_Old.Location = New System.Drawing.Point(244, 64)
        Me.Txt_Ds_Regiao_Old.MaxLength = 255
        Me.Txt_Ds_Regiao_Old.Name = "Txt_Ds_Regiao_Old"
        Me.Txt_Ds_Regiao_Old.ReadOnly = True
        Me.Txt_Ds_Regiao_Old.Size = New System.Drawing.Size(332, 23)
        Me.Txt_Ds_Regiao_Old.TabIndex = 12
        Me.Txt_Ds_Regiao_Old.TabStop = False
        '
        'Txt_Qt_Fios_Old
        '
        Me.Txt_Qt_Fios_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fios_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fios_Old.Location = New System.Drawing.Point(795, 112)
        Me.Txt_Qt_Fios_Old.MaxLength = 1
        Me.Txt_Qt_Fios_Old.Name = "Txt_Qt_Fios_Old"
        Me.Txt_Qt_Fios_Old.ReadOnly = True
        Me.Txt_Qt_Fios_Old.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fios_Old.TabIndex = 31
        Me.Txt_Qt_Fios_Old.TabStop = False
        Me.Txt_Qt_Fios_Old.Text = "0"
        Me.Txt_Qt_Fios_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Sg_Segmento_Baixa_Tensao_Old
        '
        Me.Lbl_Sg_Segmento_Baixa_Tensao_Old.AutoSize = True
        Me.Lbl_Sg_Segmento_Baixa_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sg_Segmento_Baixa_Tensao_Old.Location = New System.Drawing.Point(252, 20)
        Me.Lbl_Sg_Segmento_Baixa_Tensao_Old.Name = "Lbl_Sg_Segmento_Baixa_Tensao_Old"
        Me.Lbl_Sg_Segmento_Baixa_Tensao_Old.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Sg_Segmento_Baixa_Tensao_Old.TabIndex = 3
        Me.Lbl_Sg_Segmento_Baixa_Tensao_Old.Text = "Sigla:"
        Me.Lbl_Sg_Segmento_Baixa_Tensao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Retirada
        '
        Me.Lbl_Dt_Retirada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirada.AutoSize = True
        Me.Lbl_Dt_Retirada.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirada.Location = New System.Drawing.Point(731, 20)
        Me.Lbl_Dt_Retirada.Name = "Lbl_Dt_Retirada"
        Me.Lbl_Dt_Retirada.Size = New System.Drawing.Size(74, 15)
        Me.Lbl_Dt_Retirada.TabIndex = 5
        Me.Lbl_Dt_Retirada.Text = "Retirado em:"
        Me.Lbl_Dt_Retirada.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Segmento_Baixa_Tensao_Old
        '
        Me.Txt_Ds_Segmento_Baixa_Tensao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Baixa_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Baixa_Tensao_Old.Location = New System.Drawing.Point(73, 40)
        Me.Txt_Ds_Segmento_Baixa_Tensao_Old.MaxLength = 255
        Me.Txt_Ds_Segmento_Baixa_Tensao_Old.Name = "Txt_Ds_Segmento_Baixa_Tensao_Old"
        Me.Txt_Ds_Segmento_Baixa_Tensao_Old.ReadOnly = True
        Me.Txt_Ds_Segmento_Baixa_Tensao_Old.Size = New System.Drawing.Size(833, 23)
        Me.Txt_Ds_Segmento_Baixa_Tensao_Old.TabIndex = 8
        Me.Txt_Ds_Segmento_Baixa_Tensao_Old.TabStop = False
        '
        'Lbl_Ds_Segmento_Baixa_Tensao_Old
        '
        Me.Lbl_Ds_Segmento_Baixa_Tensao_Old.AutoSize = True
        Me.Lbl_Ds_Segmento_Baixa_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Segmento_Baixa_Tensao_Old.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Ds_Segmento_Baixa_Tensao_Old.Name = "Lbl_Ds_Segmento_Baixa_Tensao_Old"
        Me.Lbl_Ds_Segmento_Baixa_Tensao_Old.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Segmento_Baixa_Tensao_Old.TabIndex = 7
        Me.Lbl_Ds_Segmento_Baixa_Tensao_Old.Text = "Descrição:"
        Me.Lbl_Ds_Segmento_Baixa_Tensao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Id_Segmento_Baixa_Tensao_Old
        '
        Me.Lbl_Id_Segmento_Baixa_Tensao_Old.AutoSize = True
        Me.Lbl_Id_Segmento_Baixa_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Segmento_Baixa_Tensao_Old.Location = New System.Drawing.Point(6, 19)
        Me.Lbl_Id_Segmento_Baixa_Tensao_Old.Name = "Lbl_Id_Segmento_Baixa_Tensao_Old"
        Me.Lbl_Id_Segmento_Baixa_Tensao_Old.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Segmento_Baixa_Tensao_Old.TabIndex = 0
        Me.Lbl_Id_Segmento_Baixa_Tensao_Old.Text = "Código:"
        Me.Lbl_Id_Segmento_Baixa_Tensao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Localiza_Segmento_Baixa_Tensao_Old
        '
        Me.Btn_Localiza_Segmento_Baixa_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Segmento_Baixa_Tensao_Old.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Segmento_Baixa_Tensao_Old.Location = New System.Drawing.Point(205, 15)
        Me.Btn_Localiza_Segmento_Baixa_Tensao_Old.Name = "Btn_Localiza_Segmento_Baixa_Tensao_Old"
        Me.Btn_Localiza_Segmento_Baixa_Tensao_Old.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Segmento_Baixa_Tensao_Old.TabIndex = 2
        Me.Btn_Localiza_Segmento_Baixa_Tensao_Old.TabStop = False
        Me.Btn_Localiza_Segmento_Baixa_Tensao_Old.UseVisualStyleBackColor = True
        '
        'Lbl_Vl_Fator_Conversao_Fase_Old
        '
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.AutoSize = True
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.Location = New System.Drawing.Point(815, 164)
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.Name = "Lbl_Vl_Fator_Conversao_Fase_Old"
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.Size = New System.Drawing.Size(30, 15)
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.TabIndex = 41
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.Text = "FCF:"
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Fator_Conversao_Neutro_Old
        '
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.AutoSize = True
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.Location = New System.Drawing.Point(812, 188)
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.Name = "Lbl_Vl_Fator_Conversao_Neutro_Old"
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.TabIndex = 46
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.Text = "FCN:"
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Total_Kg_Neutro_Old
        '
        Me.Lbl_Vl_Total_Kg_Neutro_Old.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Location = New System.Drawing.Point(550, 116)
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
        Me.Lbl_Vl_Total_Kg_Fase_Old.Location = New System.Drawing.Point(376, 116)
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
        Me.Lbl_Vl_Total_Comprimento_Old.Location = New System.Drawing.Point(207, 116)
        Me.Lbl_Vl_Total_Comprimento_Old.Name = "Lbl_Vl_Total_Comprimento_Old"
        Me.Lbl_Vl_Total_Comprimento_Old.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Vl_Total_Comprimento_Old.TabIndex = 24
        Me.Lbl_Vl_Total_Comprimento_Old.Text = "Total:"
        Me.Lbl_Vl_Total_Comprimento_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Qt_Fases_Old
        '
        Me.Lbl_Qt_Fases_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases_Old.AutoSize = True
        Me.Lbl_Qt_Fases_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases_Old.Location = New System.Drawing.Point(820, 116)
        Me.Lbl_Qt_Fases_Old.Name = "Lbl_Qt_Fases_Old"
        Me.Lbl_Qt_Fases_Old.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases_Old.TabIndex = 32
        Me.Lbl_Qt_Fases_Old.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Qt_Fios_Old
        '
        Me.Lbl_Qt_Fios_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fios_Old.AutoSize = True
        Me.Lbl_Qt_Fios_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios_Old.Location = New System.Drawing.Point(738, 116)
        Me.Lbl_Qt_Fios_Old.Name = "Lbl_Qt_Fios_Old"
        Me.Lbl_Qt_Fios_Old.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Qt_Fios_Old.TabIndex = 30
        Me.Lbl_Qt_Fios_Old.Text = "Qtd. Fios:"
        Me.Lbl_Qt_Fios_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Pnt_Movimento
        '
        Me.Txt_Sg_Tipo_Pnt_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(344, 16)
        Me.Txt_Sg_Tipo_Pnt_Movimento.MaxLength = 2
        Me.Txt_Sg_Tipo_Pnt_Movimento.Name = "Txt_Sg_Tipo_Pnt_Movimento"
        Me.Txt_Sg_Tipo_Pnt_Movimento.ReadOnly = True
        Me.Txt_Sg_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Pnt_Movimento.TabIndex = 8
        Me.Txt_Sg_Tipo_Pnt_Movimento.TabStop = False
        Me.Txt_Sg_Tipo_Pnt_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Os_Comercial
        '
        Me.Txt_Id_Os_Comercial.Location = New System.Drawing.Point(205, 16)
        Me.Txt_Id_Os_Comercial.MaxLength = 20
        Me.Txt_Id_Os_Comercial.Name = "Txt_Id_Os_Comercial"
        Me.Txt_Id_Os_Comercial.ReadOnly = True
        Me.Txt_Id_Os_Comercial.Size = New System.Drawing.Size(95, 23)
        Me.Txt_Id_Os_Comercial.TabIndex = 2
        Me.Txt_Id_Os_Comercial.TabStop = False
        Me.Txt_Id_Os_Comercial.Text = "0"
        Me.Txt_Id_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Pat
        '
        Me.Txt_Ds_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Pat.Location = New System.Drawing.Point(251, 16)
        Me.Txt_Ds_Pat.MaxLength = 255
        Me.Txt_Ds_Pat.Name = "Txt_Ds_Pat"
        Me.Txt_Ds_Pat.ReadOnly = True
        Me.Txt_Ds_Pat.Size = New System.Drawing.Size(459, 23)
        Me.Txt_Ds_Pat.TabIndex = 4
        Me.Txt_Ds_Pat.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox1.Location = New System.Drawing.Point(785, 3)
        Me.TextBox1.MaxLength = 17
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(130, 23)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "0,00000"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Pnt_Movimento
        '
        Me.Lbl_Tipo_Pnt_Movimento.AutoSize = True
        Me.Lbl_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Pnt_Movimento.Name = "Lbl_Tipo_Pnt_Movimento"
        Me.Lbl_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Pnt_Movimento.TabIndex = 0
        Me.Lbl_Tipo_Pnt_Movimento.Text = "Tipo:"
        Me.Lbl_Tipo_Pnt_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Sub_Os_Comercial
        '
        Me.Txt_Id_Sub_Os_Comercial.Location = New System.Drawing.Point(301, 16)
        Me.Txt_Id_Sub_Os_Comercial.MaxLength = 20
        Me.Txt_Id_Sub_Os_Comercial.Name = "Txt_Id_Sub_Os_Comercial"
        Me.Txt_Id_Sub_Os_Comercial.ReadOnly = True
        Me.Txt_Id_Sub_Os_Comercial.Size = New System.Drawing.Size(26, 23)
        Me.Txt_Id_Sub_Os_Comercial.TabIndex = 3
        Me.Txt_Id_Sub_Os_Comercial.TabStop = False
        Me.Txt_Id_Sub_Os_Comercial.Text = "0"
        Me.Txt_Id_Sub_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Sts_Barra_Situacao_Tssl_Data_Cadastro
        '
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Name = "Sts_Barra_Situacao_Tssl_Data_Cadastro"
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Size = New System.Drawing.Size(140, 17)
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Text = "Cadastrado em:__/__/____"
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(3, 646)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(948, 22)
        Me.Sts_Barra_Situacao.TabIndex = 2
        Me.Sts_Barra_Situacao.Text = "StatusStrip1"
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
        'Txt_Parecer
        '
        Me.Txt_Parecer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Parecer.Location = New System.Drawing.Point(6, 3)
        Me.Txt_Parecer.MaxLength = 255
        Me.Txt_Parecer.Multiline = True
        Me.Txt_Parecer.Name = "Txt_Parecer"
        Me.Txt_Parecer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Parecer.Size = New System.Drawing.Size(928, 555)
        Me.Txt_Parecer.TabIndex = 0
        Me.Txt_Parecer.TabStop = False
        '
        'Tcl_Dados_Tpg_Laudo
        '
        Me.Tcl_Dados_Tpg_Laudo.AutoScroll = True
        Me.Tcl_Dados_Tpg_Laudo.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Laudo.Controls.Add(Me.Txt_Parecer)
        Me.Tcl_Dados_Tpg_Laudo.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Laudo.Name = "Tcl_Dados_Tpg_Laudo"
        Me.Tcl_Dados_Tpg_Laudo.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Tcl_Dados_Tpg_Laudo.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Laudo.TabIndex = 3
        Me.Tcl_Dados_Tpg_Laudo.Text = "Laudo Técnico"
        '
        'Lbl_Sequencia_Os
        '
        Me.Lbl_Sequencia_Os.AutoSize = True
        Me.Lbl_Sequencia_Os.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sequencia_Os.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Sequencia_Os.Name = "Lbl_Sequencia_Os"
        Me.Lbl_Sequencia_Os.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Sequencia_Os.TabIndex = 0
        Me.Lbl_Sequencia_Os.Text = "Código:"
        Me.Lbl_Sequencia_Os.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Class_Comercial
        '
        Me.Txt_Class_Comercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Class_Comercial.Location = New System.Drawing.Point(328, 16)
        Me.Txt_Class_Comercial.MaxLength = 255
        Me.Txt_Class_Comercial.Name = "Txt_Class_Comercial"
        Me.Txt_Class_Comercial.ReadOnly = True
        Me.Txt_Class_Comercial.Size = New System.Drawing.Size(382, 23)
        Me.Txt_Class_Comercial.TabIndex = 4
        Me.Txt_Class_Comercial.TabStop = False
        '
        'Txt_Sequencia_Os
        '
        Me.Txt_Sequencia_Os.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Sequencia_Os.MaxLength = 20
        Me.Txt_Sequencia_Os.Name = "Txt_Sequencia_Os"
        Me.Txt_Sequencia_Os.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Sequencia_Os.TabIndex = 1
        Me.Txt_Sequencia_Os.Text = "0"
        Me.Txt_Sequencia_Os.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Pnt_Movimento
        '
        Me.Txt_Ds_Tipo_Pnt_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Pnt_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(381, 16)
        Me.Txt_Ds_Tipo_Pnt_Movimento.MaxLength = 255
        Me.Txt_Ds_Tipo_Pnt_Movimento.Name = "Txt_Ds_Tipo_Pnt_Movimento"
        Me.Txt_Ds_Tipo_Pnt_Movimento.ReadOnly = True
        Me.Txt_Ds_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(525, 23)
        Me.Txt_Ds_Tipo_Pnt_Movimento.TabIndex = 9
        Me.Txt_Ds_Tipo_Pnt_Movimento.TabStop = False
        '
        'Txt_Sg_Tipo_Motivo_Movimento
        '
        Me.Txt_Sg_Tipo_Motivo_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(344, 16)
        Me.Txt_Sg_Tipo_Motivo_Movimento.MaxLength = 2
        Me.Txt_Sg_Tipo_Motivo_Movimento.Name = "Txt_Sg_Tipo_Motivo_Movimento"
        Me.Txt_Sg_Tipo_Motivo_Movimento.ReadOnly = True
        Me.Txt_Sg_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Motivo_Movimento.TabIndex = 8
        Me.Txt_Sg_Tipo_Motivo_Movimento.TabStop = False
        Me.Txt_Sg_Tipo_Motivo_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Tipo_Motivo_Movimento
        '
        Me.Txt_Ds_Tipo_Motivo_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Motivo_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(381, 16)
        Me.Txt_Ds_Tipo_Motivo_Movimento.MaxLength = 255
        Me.Txt_Ds_Tipo_Motivo_Movimento.Name = "Txt_Ds_Tipo_Motivo_Movimento"
        Me.Txt_Ds_Tipo_Motivo_Movimento.ReadOnly = True
        Me.Txt_Ds_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(525, 23)
        Me.Txt_Ds_Tipo_Motivo_Movimento.TabIndex = 9
        Me.Txt_Ds_Tipo_Motivo_Movimento.TabStop = False
        '
        'Txt_Id_Tipo_Motivo_Movimento
        '
        Me.Txt_Id_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Tipo_Motivo_Movimento.MaxLength = 20
        Me.Txt_Id_Tipo_Motivo_Movimento.Name = "Txt_Id_Tipo_Motivo_Movimento"
        Me.Txt_Id_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Motivo_Movimento.TabIndex = 1
        Me.Txt_Id_Tipo_Motivo_Movimento.Text = "0"
        Me.Txt_Id_Tipo_Motivo_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Observacao
        '
        Me.Lbl_Observacao.AutoSize = True
        Me.Lbl_Observacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Observacao.Location = New System.Drawing.Point(6, 68)
        Me.Lbl_Observacao.Name = "Lbl_Observacao"
        Me.Lbl_Observacao.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Observacao.TabIndex = 20
        Me.Lbl_Observacao.Text = "Obs.:"
        Me.Lbl_Observacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Observacao
        '
        Me.Txt_Observacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Observacao.Location = New System.Drawing.Point(73, 64)
        Me.Txt_Observacao.MaxLength = 255
        Me.Txt_Observacao.Multiline = True
        Me.Txt_Observacao.Name = "Txt_Observacao"
        Me.Txt_Observacao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Observacao.Size = New System.Drawing.Size(833, 39)
        Me.Txt_Observacao.TabIndex = 21
        '
        'Gbx_Segmento_Baixa_Tensao_Instalar
        '
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Vl_Fator_Conversao_Neutro_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Vl_Fator_Conversao_Neutro_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Vl_Fator_Conversao_Fase_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Situacao_Segmento_Baixa_Tensao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Vl_Fator_Conversao_Fase_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Dt_Instalacao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Dt_Instalacao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Dt_Retirado_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Dt_Retirado_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Vl_Total_Kg_Neutro_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Pat_Det_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Id_Pat_Det_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Vl_Total_Kg_Fase_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Vl_Total_Comprimento_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Regiao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Vl_Comprimento_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Id_Regiao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Vl_Comprimento_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Qt_Fases_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Sg_Regiao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Ds_Regiao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Qt_Fios_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Sg_Segmento_Baixa_Tensao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Sg_Segmento_Baixa_Tensao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Id_Segmento_Condutor_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Ds_Segmento_Condutor_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Segmento_Condutor_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Sg_Segmento_Condutor_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Material_Almox_Fase_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Ds_Segmento_Baixa_Tensao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Ds_Material_Almox_Fase_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Ds_Segmento_Baixa_Tensao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Id_Material_Almox_Fase_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Id_Segmento_Baixa_Tensao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Material_Almox_Neutro_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Id_Segmento_Baixa_Tensao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Ds_Material_Almox_Neutro_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Txt_Id_Material_Almox_Neutro_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Btn_Cadastro_Segmento_Baixa_Tensao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Btn_Localiza_Segmento_Baixa_Tensao_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Vl_Total_Kg_Neutro_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Vl_Total_Kg_Fase_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Vl_Total_Comprimento_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Qt_Fases_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Lbl_Qt_Fios_New)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Location = New System.Drawing.Point(6, 638)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.MinimumSize = New System.Drawing.Size(912, 236)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Name = "Gbx_Segmento_Baixa_Tensao_Instalar"
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Size = New System.Drawing.Size(912, 236)
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.TabIndex = 7
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.TabStop = False
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.Text = "Segmento de Baixa Tensão - Instalar"
        '
        'Txt_Vl_Fator_Conversao_Neutro_New
        '
        Me.Txt_Vl_Fator_Conversao_Neutro_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vl_Fator_Conversao_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Fator_Conversao_Neutro_New.Location = New System.Drawing.Point(845, 184)
        Me.Txt_Vl_Fator_Conversao_Neutro_New.MaxLength = 17
        Me.Txt_Vl_Fator_Conversao_Neutro_New.Name = "Txt_Vl_Fator_Conversao_Neutro_New"
        Me.Txt_Vl_Fator_Conversao_Neutro_New.ReadOnly = True
        Me.Txt_Vl_Fator_Conversao_Neutro_New.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Vl_Fator_Conversao_Neutro_New.TabIndex = 48
        Me.Txt_Vl_Fator_Conversao_Neutro_New.TabStop = False
        Me.Txt_Vl_Fator_Conversao_Neutro_New.Text = "0,00"
        Me.Txt_Vl_Fator_Conversao_Neutro_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Fator_Conversao_Neutro_New
        '
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.AutoSize = True
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.Location = New System.Drawing.Point(812, 188)
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.Name = "Lbl_Vl_Fator_Conversao_Neutro_New"
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.TabIndex = 47
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.Text = "FCN:"
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Situacao_Segmento_Baixa_Tensao_New
        '
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_New.Location = New System.Drawing.Point(73, 208)
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_New.MaxLength = 20
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_New.Name = "Txt_Id_Situacao_Segmento_Baixa_Tensao_New"
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_New.ReadOnly = True
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_New.TabIndex = 50
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_New.TabStop = False
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_New.Text = "0"
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Segmento_Baixa_Tensao_New
        '
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_New.Location = New System.Drawing.Point(204, 208)
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_New.MaxLength = 2
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_New.Name = "Txt_Sg_Situacao_Segmento_Baixa_Tensao_New"
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_New.ReadOnly = True
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_New.Size = New System.Drawing.Size(39, 23)
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_New.TabIndex = 51
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_New.TabStop = False
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Vl_Fator_Conversao_Fase_New
        '
        Me.Lbl_Vl_Fator_Conversao_Fase_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Fator_Conversao_Fase_New.AutoSize = True
        Me.Lbl_Vl_Fator_Conversao_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Fator_Conversao_Fase_New.Location = New System.Drawing.Point(815, 164)
        Me.Lbl_Vl_Fator_Conversao_Fase_New.Name = "Lbl_Vl_Fator_Conversao_Fase_New"
        Me.Lbl_Vl_Fator_Conversao_Fase_New.Size = New System.Drawing.Size(30, 15)
        Me.Lbl_Vl_Fator_Conversao_Fase_New.TabIndex = 42
        Me.Lbl_Vl_Fator_Conversao_Fase_New.Text = "FCF:"
        Me.Lbl_Vl_Fator_Conversao_Fase_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Situacao_Segmento_Baixa_Tensao_New
        '
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_New.AutoSize = True
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_New.Location = New System.Drawing.Point(6, 212)
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_New.Name = "Lbl_Situacao_Segmento_Baixa_Tensao_New"
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_New.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_New.TabIndex = 49
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_New.Text = "Situação:"
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Fator_Conversao_Fase_New
        '
        Me.Txt_Vl_Fator_Conversao_Fase_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vl_Fator_Conversao_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Fator_Conversao_Fase_New.Location = New System.Drawing.Point(845, 160)
        Me.Txt_Vl_Fator_Conversao_Fase_New.MaxLength = 17
        Me.Txt_Vl_Fator_Conversao_Fase_New.Name = "Txt_Vl_Fator_Conversao_Fase_New"
        Me.Txt_Vl_Fator_Conversao_Fase_New.ReadOnly = True
        Me.Txt_Vl_Fator_Conversao_Fase_New.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Vl_Fator_Conversao_Fase_New.TabIndex = 43
        Me.Txt_Vl_Fator_Conversao_Fase_New.TabStop = False
        Me.Txt_Vl_Fator_Conversao_Fase_New.Text = "0,00"
        Me.Txt_Vl_Fator_Conversao_Fase_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Situacao_Segmento_Baixa_Tensao_New
        '
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_New.Location = New System.Drawing.Point(244, 208)
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_New.MaxLength = 255
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_New.Name = "Txt_Ds_Situacao_Segmento_Baixa_Tensao_New"
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_New.ReadOnly = True
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_New.Size = New System.Drawing.Size(662, 23)
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_New.TabIndex = 52
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_New.TabStop = False
        '
        'Txt_Dt_Instalacao_New
        '
        Me.Txt_Dt_Instalacao_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Instalacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Instalacao_New.Location = New System.Drawing.Point(834, 64)
        Me.Txt_Dt_Instalacao_New.MaxLength = 255
        Me.Txt_Dt_Instalacao_New.Name = "Txt_Dt_Instalacao_New"
        Me.Txt_Dt_Instalacao_New.ReadOnly = True
        Me.Txt_Dt_Instalacao_New.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Instalacao_New.TabIndex = 17
        Me.Txt_Dt_Instalacao_New.TabStop = False
        Me.Txt_Dt_Instalacao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Instalacao_New
        '
        Me.Lbl_Dt_Instalacao_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao_New.AutoSize = True
        Me.Lbl_Dt_Instalacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao_New.Location = New System.Drawing.Point(744, 68)
        Me.Lbl_Dt_Instalacao_New.Name = "Lbl_Dt_Instalacao_New"
        Me.Lbl_Dt_Instalacao_New.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Dt_Instalacao_New.TabIndex = 16
        Me.Lbl_Dt_Instalacao_New.Text = "Últ.Instalação:"
        Me.Lbl_Dt_Instalacao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Dt_Retirado_New
        '
        Me.Txt_Dt_Retirado_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Retirado_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Retirado_New.Location = New System.Drawing.Point(655, 64)
        Me.Txt_Dt_Retirado_New.MaxLength = 255
        Me.Txt_Dt_Retirado_New.Name = "Txt_Dt_Retirado_New"
        Me.Txt_Dt_Retirado_New.ReadOnly = True
        Me.Txt_Dt_Retirado_New.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Retirado_New.TabIndex = 15
        Me.Txt_Dt_Retirado_New.TabStop = False
        Me.Txt_Dt_Retirado_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Retirado_New
        '
        Me.Lbl_Dt_Retirado_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado_New.AutoSize = True
        Me.Lbl_Dt_Retirado_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado_New.Location = New System.Drawing.Point(578, 68)
        Me.Lbl_Dt_Retirado_New.Name = "Lbl_Dt_Retirado_New"
        Me.Lbl_Dt_Retirado_New.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Dt_Retirado_New.TabIndex = 14
        Me.Lbl_Dt_Retirado_New.Text = "Últ.Retirada:"
        Me.Lbl_Dt_Retirado_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_New
        '
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(375, 88)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.MaxLength = 255
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_New"
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.ReadOnly = True
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(531, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.TabIndex = 22
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.TabStop = False
        '
        'Txt_Vl_Total_Kg_Neutro_New
        '
        Me.Txt_Vl_Total_Kg_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Neutro_New.Location = New System.Drawing.Point(621, 112)
        Me.Txt_Vl_Total_Kg_Neutro_New.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Neutro_New.Name = "Txt_Vl_Total_Kg_Neutro_New"
        Me.Txt_Vl_Total_Kg_Neutro_New.ReadOnly = True
    End Sub
End Class
