Partial Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Txt_Vl_Total_Kg_Neutro_New.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Neutro_New.TabIndex = 30
        Me.Txt_Vl_Total_Kg_Neutro_New.TabStop = False
        Me.Txt_Vl_Total_Kg_Neutro_New.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Neutro_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Pat_Det_New
        '
        Me.Lbl_Pat_Det_New.AutoSize = True
        Me.Lbl_Pat_Det_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Det_New.Location = New System.Drawing.Point(6, 92)
        Me.Lbl_Pat_Det_New.Name = "Lbl_Pat_Det_New"
        Me.Lbl_Pat_Det_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Pat_Det_New.TabIndex = 18
        Me.Lbl_Pat_Det_New.Text = "Vida:"
        Me.Lbl_Pat_Det_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat_Det_New
        '
        Me.Txt_Id_Pat_Det_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat_Det_New.Location = New System.Drawing.Point(73, 88)
        Me.Txt_Id_Pat_Det_New.MaxLength = 20
        Me.Txt_Id_Pat_Det_New.Name = "Txt_Id_Pat_Det_New"
        Me.Txt_Id_Pat_Det_New.ReadOnly = True
        Me.Txt_Id_Pat_Det_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat_Det_New.TabIndex = 19
        Me.Txt_Id_Pat_Det_New.TabStop = False
        Me.Txt_Id_Pat_Det_New.Text = "0"
        Me.Txt_Id_Pat_Det_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Total_Kg_Fase_New
        '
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
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New
        '
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(204, 88)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.MaxLength = 10
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New"
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.ReadOnly = True
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(39, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TabIndex = 20
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_New
        '
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(244, 88)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_New"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabIndex = 21
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabStop = False
        '
        'Txt_Vl_Total_Comprimento_New
        '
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
        '
        'Lbl_Regiao_New
        '
        Me.Lbl_Regiao_New.AutoSize = True
        Me.Lbl_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao_New.Location = New System.Drawing.Point(6, 68)
        Me.Lbl_Regiao_New.Name = "Lbl_Regiao_New"
        Me.Lbl_Regiao_New.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao_New.TabIndex = 10
        Me.Lbl_Regiao_New.Text = "Região:"
        Me.Lbl_Regiao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Comprimento_New
        '
        Me.Lbl_Vl_Comprimento_New.AutoSize = True
        Me.Lbl_Vl_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Comprimento_New.Location = New System.Drawing.Point(6, 116)
        Me.Lbl_Vl_Comprimento_New.Name = "Lbl_Vl_Comprimento_New"
        Me.Lbl_Vl_Comprimento_New.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Vl_Comprimento_New.TabIndex = 23
        Me.Lbl_Vl_Comprimento_New.Text = "Comp.:"
        Me.Lbl_Vl_Comprimento_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Regiao_New
        '
        Me.Txt_Id_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao_New.Location = New System.Drawing.Point(73, 64)
        Me.Txt_Id_Regiao_New.MaxLength = 20
        Me.Txt_Id_Regiao_New.Name = "Txt_Id_Regiao_New"
        Me.Txt_Id_Regiao_New.ReadOnly = True
        Me.Txt_Id_Regiao_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao_New.TabIndex = 11
        Me.Txt_Id_Regiao_New.TabStop = False
        Me.Txt_Id_Regiao_New.Text = "0"
        Me.Txt_Id_Regiao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Comprimento_New
        '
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
        '
        'Txt_Qt_Fases_New
        '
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
        '
        'Txt_Sg_Regiao_New
        '
        Me.Txt_Sg_Regiao_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao_New.Location = New System.Drawing.Point(204, 64)
        Me.Txt_Sg_Regiao_New.MaxLength = 2
        Me.Txt_Sg_Regiao_New.Name = "Txt_Sg_Regiao_New"
        Me.Txt_Sg_Regiao_New.ReadOnly = True
        Me.Txt_Sg_Regiao_New.Size = New System.Drawing.Size(39, 23)
        Me.Txt_Sg_Regiao_New.TabIndex = 12
        Me.Txt_Sg_Regiao_New.TabStop = False
        Me.Txt_Sg_Regiao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Regiao_New
        '
        Me.Txt_Ds_Regiao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao_New.Location = New System.Drawing.Point(244, 64)
        Me.Txt_Ds_Regiao_New.MaxLength = 255
        Me.Txt_Ds_Regiao_New.Name = "Txt_Ds_Regiao_New"
        Me.Txt_Ds_Regiao_New.ReadOnly = True
        Me.Txt_Ds_Regiao_New.Size = New System.Drawing.Size(332, 23)
        Me.Txt_Ds_Regiao_New.TabIndex = 13
        Me.Txt_Ds_Regiao_New.TabStop = False
        '
        'Txt_Qt_Fios_New
        '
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
        '
        'Txt_Sg_Segmento_Baixa_Tensao_New
        '
        Me.Txt_Sg_Segmento_Baixa_Tensao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Segmento_Baixa_Tensao_New.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sg_Segmento_Baixa_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Baixa_Tensao_New.Location = New System.Drawing.Point(288, 16)
        Me.Txt_Sg_Segmento_Baixa_Tensao_New.MaxLength = 30
        Me.Txt_Sg_Segmento_Baixa_Tensao_New.Name = "Txt_Sg_Segmento_Baixa_Tensao_New"
        Me.Txt_Sg_Segmento_Baixa_Tensao_New.ReadOnly = True
        Me.Txt_Sg_Segmento_Baixa_Tensao_New.Size = New System.Drawing.Size(422, 23)
        Me.Txt_Sg_Segmento_Baixa_Tensao_New.TabIndex = 5
        Me.Txt_Sg_Segmento_Baixa_Tensao_New.TabStop = False
        '
        'Lbl_Sg_Segmento_Baixa_Tensao_New
        '
        Me.Lbl_Sg_Segmento_Baixa_Tensao_New.AutoSize = True
        Me.Lbl_Sg_Segmento_Baixa_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sg_Segmento_Baixa_Tensao_New.Location = New System.Drawing.Point(252, 20)
        Me.Lbl_Sg_Segmento_Baixa_Tensao_New.Name = "Lbl_Sg_Segmento_Baixa_Tensao_New"
        Me.Lbl_Sg_Segmento_Baixa_Tensao_New.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Sg_Segmento_Baixa_Tensao_New.TabIndex = 4
        Me.Lbl_Sg_Segmento_Baixa_Tensao_New.Text = "Sigla:"
        Me.Lbl_Sg_Segmento_Baixa_Tensao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Segmento_Condutor_New
        '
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
        '
        'Lbl_Dt_Instalacao
        '
        Me.Lbl_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(727, 20)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(78, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 6
        Me.Lbl_Dt_Instalacao.Text = "Instalado em:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Segmento_Condutor_New
        '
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
        '
        'Dtp_Dt_Instalacao
        '
        Me.Dtp_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(811, 16)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 7
        '
        'Lbl_Segmento_Condutor_New
        '
        Me.Lbl_Segmento_Condutor_New.AutoSize = True
        Me.Lbl_Segmento_Condutor_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Segmento_Condutor_New.Location = New System.Drawing.Point(6, 140)
        Me.Lbl_Segmento_Condutor_New.Name = "Lbl_Segmento_Condutor_New"
        Me.Lbl_Segmento_Condutor_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Segmento_Condutor_New.TabIndex = 35
        Me.Lbl_Segmento_Condutor_New.Text = "Tipo:"
        Me.Lbl_Segmento_Condutor_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Segmento_Condutor_New
        '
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
        '
        'Lbl_Material_Almox_Fase_New
        '
        Me.Lbl_Material_Almox_Fase_New.AutoSize = True
        Me.Lbl_Material_Almox_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Fase_New.Location = New System.Drawing.Point(6, 164)
        Me.Lbl_Material_Almox_Fase_New.Name = "Lbl_Material_Almox_Fase_New"
        Me.Lbl_Material_Almox_Fase_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Material_Almox_Fase_New.TabIndex = 39
        Me.Lbl_Material_Almox_Fase_New.Text = "Fase:"
        Me.Lbl_Material_Almox_Fase_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Segmento_Baixa_Tensao_New
        '
        Me.Txt_Ds_Segmento_Baixa_Tensao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Baixa_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Baixa_Tensao_New.Location = New System.Drawing.Point(73, 40)
        Me.Txt_Ds_Segmento_Baixa_Tensao_New.MaxLength = 255
        Me.Txt_Ds_Segmento_Baixa_Tensao_New.Name = "Txt_Ds_Segmento_Baixa_Tensao_New"
        Me.Txt_Ds_Segmento_Baixa_Tensao_New.ReadOnly = True
        Me.Txt_Ds_Segmento_Baixa_Tensao_New.Size = New System.Drawing.Size(833, 23)
        Me.Txt_Ds_Segmento_Baixa_Tensao_New.TabIndex = 9
        Me.Txt_Ds_Segmento_Baixa_Tensao_New.TabStop = False
        '
        'Txt_Ds_Material_Almox_Fase_New
        '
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
        '
        'Lbl_Ds_Segmento_Baixa_Tensao_New
        '
        Me.Lbl_Ds_Segmento_Baixa_Tensao_New.AutoSize = True
        Me.Lbl_Ds_Segmento_Baixa_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Segmento_Baixa_Tensao_New.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Ds_Segmento_Baixa_Tensao_New.Name = "Lbl_Ds_Segmento_Baixa_Tensao_New"
        Me.Lbl_Ds_Segmento_Baixa_Tensao_New.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Segmento_Baixa_Tensao_New.TabIndex = 8
        Me.Lbl_Ds_Segmento_Baixa_Tensao_New.Text = "Descrição:"
        Me.Lbl_Ds_Segmento_Baixa_Tensao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Material_Almox_Fase_New
        '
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
        '
        'Txt_Id_Segmento_Baixa_Tensao_New
        '
        Me.Txt_Id_Segmento_Baixa_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Baixa_Tensao_New.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Segmento_Baixa_Tensao_New.MaxLength = 20
        Me.Txt_Id_Segmento_Baixa_Tensao_New.Name = "Txt_Id_Segmento_Baixa_Tensao_New"
        Me.Txt_Id_Segmento_Baixa_Tensao_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Baixa_Tensao_New.TabIndex = 1
        Me.Txt_Id_Segmento_Baixa_Tensao_New.Text = "0"
        Me.Txt_Id_Segmento_Baixa_Tensao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox_Neutro_New
        '
        Me.Lbl_Material_Almox_Neutro_New.AutoSize = True
        Me.Lbl_Material_Almox_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Neutro_New.Location = New System.Drawing.Point(6, 188)
        Me.Lbl_Material_Almox_Neutro_New.Name = "Lbl_Material_Almox_Neutro_New"
        Me.Lbl_Material_Almox_Neutro_New.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Material_Almox_Neutro_New.TabIndex = 44
        Me.Lbl_Material_Almox_Neutro_New.Text = "Neutro:"
        Me.Lbl_Material_Almox_Neutro_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Id_Segmento_Baixa_Tensao_New
        '
        Me.Lbl_Id_Segmento_Baixa_Tensao_New.AutoSize = True
        Me.Lbl_Id_Segmento_Baixa_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Segmento_Baixa_Tensao_New.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Segmento_Baixa_Tensao_New.Name = "Lbl_Id_Segmento_Baixa_Tensao_New"
        Me.Lbl_Id_Segmento_Baixa_Tensao_New.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Segmento_Baixa_Tensao_New.TabIndex = 0
        Me.Lbl_Id_Segmento_Baixa_Tensao_New.Text = "Código:"
        Me.Lbl_Id_Segmento_Baixa_Tensao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Neutro_New
        '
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
        '
        'Txt_Id_Material_Almox_Neutro_New
        '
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
        '
        'Btn_Cadastro_Segmento_Baixa_Tensao_New
        '
        Me.Btn_Cadastro_Segmento_Baixa_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Segmento_Baixa_Tensao_New.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Segmento_Baixa_Tensao_New.Location = New System.Drawing.Point(228, 15)
        Me.Btn_Cadastro_Segmento_Baixa_Tensao_New.Name = "Btn_Cadastro_Segmento_Baixa_Tensao_New"
        Me.Btn_Cadastro_Segmento_Baixa_Tensao_New.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Segmento_Baixa_Tensao_New.TabIndex = 3
        Me.Btn_Cadastro_Segmento_Baixa_Tensao_New.TabStop = False
        Me.Btn_Cadastro_Segmento_Baixa_Tensao_New.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Segmento_Baixa_Tensao_New
        '
        Me.Btn_Localiza_Segmento_Baixa_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Segmento_Baixa_Tensao_New.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Segmento_Baixa_Tensao_New.Location = New System.Drawing.Point(205, 15)
        Me.Btn_Localiza_Segmento_Baixa_Tensao_New.Name = "Btn_Localiza_Segmento_Baixa_Tensao_New"
        Me.Btn_Localiza_Segmento_Baixa_Tensao_New.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Segmento_Baixa_Tensao_New.TabIndex = 2
        Me.Btn_Localiza_Segmento_Baixa_Tensao_New.TabStop = False
        Me.Btn_Localiza_Segmento_Baixa_Tensao_New.UseVisualStyleBackColor = True
        '
        'Lbl_Vl_Total_Kg_Neutro_New
        '
        Me.Lbl_Vl_Total_Kg_Neutro_New.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Neutro_New.Location = New System.Drawing.Point(550, 116)
        Me.Lbl_Vl_Total_Kg_Neutro_New.Name = "Lbl_Vl_Total_Kg_Neutro_New"
        Me.Lbl_Vl_Total_Kg_Neutro_New.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Vl_Total_Kg_Neutro_New.TabIndex = 29
        Me.Lbl_Vl_Total_Kg_Neutro_New.Text = "Neutro(Kg):"
        Me.Lbl_Vl_Total_Kg_Neutro_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Total_Kg_Fase_New
        '
        Me.Lbl_Vl_Total_Kg_Fase_New.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Fase_New.Location = New System.Drawing.Point(376, 116)
        Me.Lbl_Vl_Total_Kg_Fase_New.Name = "Lbl_Vl_Total_Kg_Fase_New"
        Me.Lbl_Vl_Total_Kg_Fase_New.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Vl_Total_Kg_Fase_New.TabIndex = 27
        Me.Lbl_Vl_Total_Kg_Fase_New.Text = "Fase(Kg):"
        Me.Lbl_Vl_Total_Kg_Fase_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Total_Comprimento_New
        '
        Me.Lbl_Vl_Total_Comprimento_New.AutoSize = True
        Me.Lbl_Vl_Total_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Comprimento_New.Location = New System.Drawing.Point(207, 116)
        Me.Lbl_Vl_Total_Comprimento_New.Name = "Lbl_Vl_Total_Comprimento_New"
        Me.Lbl_Vl_Total_Comprimento_New.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Vl_Total_Comprimento_New.TabIndex = 25
        Me.Lbl_Vl_Total_Comprimento_New.Text = "Total:"
        Me.Lbl_Vl_Total_Comprimento_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Qt_Fases_New
        '
        Me.Lbl_Qt_Fases_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases_New.AutoSize = True
        Me.Lbl_Qt_Fases_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases_New.Location = New System.Drawing.Point(820, 116)
        Me.Lbl_Qt_Fases_New.Name = "Lbl_Qt_Fases_New"
        Me.Lbl_Qt_Fases_New.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases_New.TabIndex = 33
        Me.Lbl_Qt_Fases_New.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Qt_Fios_New
        '
        Me.Lbl_Qt_Fios_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fios_New.AutoSize = True
        Me.Lbl_Qt_Fios_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios_New.Location = New System.Drawing.Point(738, 116)
        Me.Lbl_Qt_Fios_New.Name = "Lbl_Qt_Fios_New"
        Me.Lbl_Qt_Fios_New.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Qt_Fios_New.TabIndex = 31
        Me.Lbl_Qt_Fios_New.Text = "Qtd. Fios:"
        Me.Lbl_Qt_Fios_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Pnt_Movimento
        '
        Me.Txt_Id_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Tipo_Pnt_Movimento.MaxLength = 20
        Me.Txt_Id_Tipo_Pnt_Movimento.Name = "Txt_Id_Tipo_Pnt_Movimento"
        Me.Txt_Id_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Pnt_Movimento.TabIndex = 1
        Me.Txt_Id_Tipo_Pnt_Movimento.Text = "0"
        Me.Txt_Id_Tipo_Pnt_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Tipo_Pnt_Causas
        '
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Chk_Desativa)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Reg_Ult_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Reg_Pri_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Reg_Prox_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Reg_Ant_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Cadastro_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Txt_Sg_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Lbl_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Txt_Ds_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Localiza_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Txt_Id_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Location = New System.Drawing.Point(6, 138)
        Me.Gbx_Tipo_Pnt_Causas.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Causas.Name = "Gbx_Tipo_Pnt_Causas"
        Me.Gbx_Tipo_Pnt_Causas.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Causas.TabIndex = 3
        Me.Gbx_Tipo_Pnt_Causas.TabStop = False
        Me.Gbx_Tipo_Pnt_Causas.Text = "Motivo - Causas"
        '
        'Chk_Desativa
        '
        Me.Chk_Desativa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Desativa.AutoSize = True
        Me.Chk_Desativa.Location = New System.Drawing.Point(836, 18)
        Me.Chk_Desativa.Name = "Chk_Desativa"
        Me.Chk_Desativa.Size = New System.Drawing.Size(70, 19)
        Me.Chk_Desativa.TabIndex = 10
        Me.Chk_Desativa.TabStop = False
        Me.Chk_Desativa.Text = "Desativa"
        Me.Chk_Desativa.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Name = "Btn_Reg_Ult_Tipo_Pnt_Causas"
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.TabStop = False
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
        Me.Btn_Cadastro_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Pnt_Causas
        '
        Me.Txt_Sg_Tipo_Pnt_Causas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Pnt_Causas.Location = New System.Drawing.Point(344, 16)
        Me.Txt_Sg_Tipo_Pnt_Causas.MaxLength = 3
        Me.Txt_Sg_Tipo_Pnt_Causas.Name = "Txt_Sg_Tipo_Pnt_Causas"
        Me.Txt_Sg_Tipo_Pnt_Causas.ReadOnly = True
        Me.Txt_Sg_Tipo_Pnt_Causas.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Pnt_Causas.TabIndex = 8
        Me.Txt_Sg_Tipo_Pnt_Causas.TabStop = False
        Me.Txt_Sg_Tipo_Pnt_Causas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Pnt_Causas
        '
        Me.Lbl_Tipo_Pnt_Causas.AutoSize = True
        Me.Lbl_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Pnt_Causas.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Pnt_Causas.Name = "Lbl_Tipo_Pnt_Causas"
        Me.Lbl_Tipo_Pnt_Causas.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Pnt_Causas.TabIndex = 0
        Me.Lbl_Tipo_Pnt_Causas.Text = "Tipo:"
        Me.Lbl_Tipo_Pnt_Causas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Pnt_Causas
        '
        Me.Txt_Ds_Tipo_Pnt_Causas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Pnt_Causas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Pnt_Causas.Location = New System.Drawing.Point(381, 16)
        Me.Txt_Ds_Tipo_Pnt_Causas.MaxLength = 255
        Me.Txt_Ds_Tipo_Pnt_Causas.Name = "Txt_Ds_Tipo_Pnt_Causas"
        Me.Txt_Ds_Tipo_Pnt_Causas.ReadOnly = True
        Me.Txt_Ds_Tipo_Pnt_Causas.Size = New System.Drawing.Size(449, 23)
        Me.Txt_Ds_Tipo_Pnt_Causas.TabIndex = 9
        Me.Txt_Ds_Tipo_Pnt_Causas.TabStop = False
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
        Me.Btn_Localiza_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Pnt_Causas
        '
        Me.Txt_Id_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Pnt_Causas.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Tipo_Pnt_Causas.MaxLength = 20
        Me.Txt_Id_Tipo_Pnt_Causas.Name = "Txt_Id_Tipo_Pnt_Causas"
        Me.Txt_Id_Tipo_Pnt_Causas.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Pnt_Causas.TabIndex = 1
        Me.Txt_Id_Tipo_Pnt_Causas.Text = "0"
        Me.Txt_Id_Tipo_Pnt_Causas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Os_Comercial
        '
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Status_Sub_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Status_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Lbl_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Class_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Sub_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Os_Comercial)
        Me.Gbx_Os_Comercial.Location = New System.Drawing.Point(6, 50)
        Me.Gbx_Os_Comercial.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Os_Comercial.Name = "Gbx_Os_Comercial"
        Me.Gbx_Os_Comercial.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Os_Comercial.TabIndex = 1
        Me.Gbx_Os_Comercial.TabStop = False
        Me.Gbx_Os_Comercial.Text = "O.S. - Comercial"
        '
        'Lbl_Tipo_Motivo_Movimento
        '
        Me.Lbl_Tipo_Motivo_Movimento.AutoSize = True
        Me.Lbl_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Motivo_Movimento.Name = "Lbl_Tipo_Motivo_Movimento"
        Me.Lbl_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(48, 15)
        Me.Lbl_Tipo_Motivo_Movimento.TabIndex = 0
        Me.Lbl_Tipo_Motivo_Movimento.Text = "Motivo:"
        Me.Lbl_Tipo_Motivo_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Almoxarifado)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Validacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Laudo)
        Me.Tcl_Dados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tcl_Dados.Location = New System.Drawing.Point(3, 57)
        Me.Tcl_Dados.MinimumSize = New System.Drawing.Size(948, 589)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(948, 589)
        Me.Tcl_Dados.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.AutoScroll = True
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Tlp_Segmento_Baixa_Tensao_Instalar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Tlp_Segmento_Baixa_Tensao_Retirar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Pnt_Movimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Pat)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Segmento_Baixa_Tensao_Retirar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Pnt_Mov_Clas)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Segmento_Baixa_Tensao_Instalar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Pnt_Causas)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Os_Comercial)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Tlp_Segmento_Baixa_Tensao_Instalar
        '
        Me.Tlp_Segmento_Baixa_Tensao_Instalar.ColumnCount = 2
        Me.Tlp_Segmento_Baixa_Tensao_Instalar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Instalar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action, 0, 0)
        Me.Tlp_Segmento_Baixa_Tensao_Instalar.Controls.Add(Me.Dwg_Segmento_Baixa_Tensao_Instalar, 1, 0)
        Me.Tlp_Segmento_Baixa_Tensao_Instalar.Location = New System.Drawing.Point(6, 877)
        Me.Tlp_Segmento_Baixa_Tensao_Instalar.MinimumSize = New System.Drawing.Size(912, 105)
        Me.Tlp_Segmento_Baixa_Tensao_Instalar.Name = "Tlp_Segmento_Baixa_Tensao_Instalar"
        Me.Tlp_Segmento_Baixa_Tensao_Instalar.RowCount = 1
        Me.Tlp_Segmento_Baixa_Tensao_Instalar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Instalar.Size = New System.Drawing.Size(912, 105)
        Me.Tlp_Segmento_Baixa_Tensao_Instalar.TabIndex = 8
        '
        'Tlp_Segmento_Baixa_Tensao_Instalar_Action
        '
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action.ColumnCount = 1
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action.Controls.Add(Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar, 0, 0)
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action.Controls.Add(Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar, 0, 1)
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action.Name = "Tlp_Segmento_Baixa_Tensao_Instalar_Action"
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action.RowCount = 2
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action.Size = New System.Drawing.Size(41, 99)
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action.TabIndex = 0
        '
        'Btn_Adiciona_Segmento_Baixa_Tensao_Instalar
        '
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.AutoSize = True
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.Name = "Btn_Adiciona_Segmento_Baixa_Tensao_Instalar"
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.TabIndex = 0
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.TabStop = False
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.UseVisualStyleBackColor = True
        '
        'Btn_Remove_Segmento_Baixa_Tensao_Instalar
        '
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.AutoSize = True
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.Name = "Btn_Remove_Segmento_Baixa_Tensao_Instalar"
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.TabIndex = 1
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.TabStop = False
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.UseVisualStyleBackColor = True
        '
        'Dwg_Segmento_Baixa_Tensao_Instalar
        '
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.AllowUserToOrderColumns = True
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.EnableHeadersVisualStyles = False
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.Location = New System.Drawing.Point(47, 0)
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.MultiSelect = False
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.Name = "Dwg_Segmento_Baixa_Tensao_Instalar"
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.ReadOnly = True
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.RowHeadersVisible = False
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.ShowCellToolTips = False
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.Size = New System.Drawing.Size(865, 105)
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.TabIndex = 1
        Me.Dwg_Segmento_Baixa_Tensao_Instalar.TabStop = False
        '
        'Tlp_Segmento_Baixa_Tensao_Retirar
        '
        Me.Tlp_Segmento_Baixa_Tensao_Retirar.ColumnCount = 2
        Me.Tlp_Segmento_Baixa_Tensao_Retirar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Retirar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action, 0, 0)
    End Sub

End Class
