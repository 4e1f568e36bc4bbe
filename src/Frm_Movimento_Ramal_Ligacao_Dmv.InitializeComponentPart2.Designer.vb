Partial Class Frm_Movimento_Ramal_Ligacao_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Txt_Ds_Situacao_Ramal_Ligacao_New
        '
        Me.Txt_Ds_Situacao_Ramal_Ligacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Ramal_Ligacao_New.Location = New System.Drawing.Point(238, 208)
        Me.Txt_Ds_Situacao_Ramal_Ligacao_New.MaxLength = 255
        Me.Txt_Ds_Situacao_Ramal_Ligacao_New.Name = "Txt_Ds_Situacao_Ramal_Ligacao_New"
        Me.Txt_Ds_Situacao_Ramal_Ligacao_New.ReadOnly = True
        Me.Txt_Ds_Situacao_Ramal_Ligacao_New.Size = New System.Drawing.Size(667, 23)
        Me.Txt_Ds_Situacao_Ramal_Ligacao_New.TabIndex = 49
        Me.Txt_Ds_Situacao_Ramal_Ligacao_New.TabStop = False
        '
        'Txt_Dt_Instalacao_New
        '
        Me.Txt_Dt_Instalacao_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Instalacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Instalacao_New.Location = New System.Drawing.Point(833, 64)
        Me.Txt_Dt_Instalacao_New.MaxLength = 255
        Me.Txt_Dt_Instalacao_New.Name = "Txt_Dt_Instalacao_New"
        Me.Txt_Dt_Instalacao_New.ReadOnly = True
        Me.Txt_Dt_Instalacao_New.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Instalacao_New.TabIndex = 18
        Me.Txt_Dt_Instalacao_New.TabStop = False
        Me.Txt_Dt_Instalacao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Instalacao_New
        '
        Me.Lbl_Dt_Instalacao_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao_New.AutoSize = True
        Me.Lbl_Dt_Instalacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao_New.Location = New System.Drawing.Point(746, 68)
        Me.Lbl_Dt_Instalacao_New.Name = "Lbl_Dt_Instalacao_New"
        Me.Lbl_Dt_Instalacao_New.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Dt_Instalacao_New.TabIndex = 17
        Me.Lbl_Dt_Instalacao_New.Text = "Últ.Instalação:"
        Me.Lbl_Dt_Instalacao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Dt_Retirado_New
        '
        Me.Txt_Dt_Retirado_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Retirado_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Retirado_New.Location = New System.Drawing.Point(657, 64)
        Me.Txt_Dt_Retirado_New.MaxLength = 255
        Me.Txt_Dt_Retirado_New.Name = "Txt_Dt_Retirado_New"
        Me.Txt_Dt_Retirado_New.ReadOnly = True
        Me.Txt_Dt_Retirado_New.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Retirado_New.TabIndex = 16
        Me.Txt_Dt_Retirado_New.TabStop = False
        Me.Txt_Dt_Retirado_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Retirado_New
        '
        Me.Lbl_Dt_Retirado_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado_New.AutoSize = True
        Me.Lbl_Dt_Retirado_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado_New.Location = New System.Drawing.Point(580, 68)
        Me.Lbl_Dt_Retirado_New.Name = "Lbl_Dt_Retirado_New"
        Me.Lbl_Dt_Retirado_New.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Dt_Retirado_New.TabIndex = 15
        Me.Lbl_Dt_Retirado_New.Text = "Últ.Retirada:"
        Me.Lbl_Dt_Retirado_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Qt_Fases_New
        '
        Me.Txt_Qt_Fases_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fases_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fases_New.Location = New System.Drawing.Point(880, 112)
        Me.Txt_Qt_Fases_New.MaxLength = 1
        Me.Txt_Qt_Fases_New.Name = "Txt_Qt_Fases_New"
        Me.Txt_Qt_Fases_New.ReadOnly = True
        Me.Txt_Qt_Fases_New.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fases_New.TabIndex = 35
        Me.Txt_Qt_Fases_New.TabStop = False
        Me.Txt_Qt_Fases_New.Text = "0"
        Me.Txt_Qt_Fases_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Qt_Fases_New
        '
        Me.Lbl_Qt_Fases_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases_New.AutoSize = True
        Me.Lbl_Qt_Fases_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases_New.Location = New System.Drawing.Point(819, 116)
        Me.Lbl_Qt_Fases_New.Name = "Lbl_Qt_Fases_New"
        Me.Lbl_Qt_Fases_New.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases_New.TabIndex = 34
        Me.Lbl_Qt_Fases_New.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_New
        '
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(369, 88)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.MaxLength = 255
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_New"
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.ReadOnly = True
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(536, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.TabIndex = 23
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.TabStop = False
        '
        'Lbl_Vl_Total_Kg_Neutro_New
        '
        Me.Lbl_Vl_Total_Kg_Neutro_New.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Neutro_New.Location = New System.Drawing.Point(542, 116)
        Me.Lbl_Vl_Total_Kg_Neutro_New.Name = "Lbl_Vl_Total_Kg_Neutro_New"
        Me.Lbl_Vl_Total_Kg_Neutro_New.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Vl_Total_Kg_Neutro_New.TabIndex = 30
        Me.Lbl_Vl_Total_Kg_Neutro_New.Text = "Neutro(Kg):"
        Me.Lbl_Vl_Total_Kg_Neutro_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Qt_Fios_New
        '
        Me.Txt_Qt_Fios_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fios_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fios_New.Location = New System.Drawing.Point(794, 112)
        Me.Txt_Qt_Fios_New.MaxLength = 1
        Me.Txt_Qt_Fios_New.Name = "Txt_Qt_Fios_New"
        Me.Txt_Qt_Fios_New.ReadOnly = True
        Me.Txt_Qt_Fios_New.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fios_New.TabIndex = 33
        Me.Txt_Qt_Fios_New.TabStop = False
        Me.Txt_Qt_Fios_New.Text = "0"
        Me.Txt_Qt_Fios_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Pat_Det_New
        '
        Me.Lbl_Pat_Det_New.AutoSize = True
        Me.Lbl_Pat_Det_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Det_New.Location = New System.Drawing.Point(6, 92)
        Me.Lbl_Pat_Det_New.Name = "Lbl_Pat_Det_New"
        Me.Lbl_Pat_Det_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Pat_Det_New.TabIndex = 19
        Me.Lbl_Pat_Det_New.Text = "Vida:"
        Me.Lbl_Pat_Det_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Qt_Fios_New
        '
        Me.Lbl_Qt_Fios_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fios_New.AutoSize = True
        Me.Lbl_Qt_Fios_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios_New.Location = New System.Drawing.Point(737, 116)
        Me.Lbl_Qt_Fios_New.Name = "Lbl_Qt_Fios_New"
        Me.Lbl_Qt_Fios_New.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Qt_Fios_New.TabIndex = 32
        Me.Lbl_Qt_Fios_New.Text = "Qtd. Fios:"
        Me.Lbl_Qt_Fios_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat_Det_New
        '
        Me.Txt_Id_Pat_Det_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat_Det_New.Location = New System.Drawing.Point(73, 88)
        Me.Txt_Id_Pat_Det_New.MaxLength = 20
        Me.Txt_Id_Pat_Det_New.Name = "Txt_Id_Pat_Det_New"
        Me.Txt_Id_Pat_Det_New.ReadOnly = True
        Me.Txt_Id_Pat_Det_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat_Det_New.TabIndex = 20
        Me.Txt_Id_Pat_Det_New.TabStop = False
        Me.Txt_Id_Pat_Det_New.Text = "0"
        Me.Txt_Id_Pat_Det_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New
        '
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(204, 88)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.MaxLength = 10
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New"
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.ReadOnly = True
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TabIndex = 21
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_New
        '
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(238, 88)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_New"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabIndex = 22
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabStop = False
        '
        'Lbl_Regiao_New
        '
        Me.Lbl_Regiao_New.AutoSize = True
        Me.Lbl_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao_New.Location = New System.Drawing.Point(6, 68)
        Me.Lbl_Regiao_New.Name = "Lbl_Regiao_New"
        Me.Lbl_Regiao_New.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao_New.TabIndex = 11
        Me.Lbl_Regiao_New.Text = "Região:"
        Me.Lbl_Regiao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Kg_Neutro_New
        '
        Me.Txt_Vl_Total_Kg_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Neutro_New.Location = New System.Drawing.Point(611, 112)
        Me.Txt_Vl_Total_Kg_Neutro_New.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Neutro_New.Name = "Txt_Vl_Total_Kg_Neutro_New"
        Me.Txt_Vl_Total_Kg_Neutro_New.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Neutro_New.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Neutro_New.TabIndex = 31
        Me.Txt_Vl_Total_Kg_Neutro_New.TabStop = False
        Me.Txt_Vl_Total_Kg_Neutro_New.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Neutro_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Regiao_New
        '
        Me.Txt_Id_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao_New.Location = New System.Drawing.Point(73, 64)
        Me.Txt_Id_Regiao_New.MaxLength = 20
        Me.Txt_Id_Regiao_New.Name = "Txt_Id_Regiao_New"
        Me.Txt_Id_Regiao_New.ReadOnly = True
        Me.Txt_Id_Regiao_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao_New.TabIndex = 12
        Me.Txt_Id_Regiao_New.TabStop = False
        Me.Txt_Id_Regiao_New.Text = "0"
        Me.Txt_Id_Regiao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Regiao_New
        '
        Me.Txt_Sg_Regiao_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao_New.Location = New System.Drawing.Point(204, 64)
        Me.Txt_Sg_Regiao_New.MaxLength = 2
        Me.Txt_Sg_Regiao_New.Name = "Txt_Sg_Regiao_New"
        Me.Txt_Sg_Regiao_New.ReadOnly = True
        Me.Txt_Sg_Regiao_New.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao_New.TabIndex = 13
        Me.Txt_Sg_Regiao_New.TabStop = False
        Me.Txt_Sg_Regiao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Vl_Total_Kg_Fase_New
        '
        Me.Lbl_Vl_Total_Kg_Fase_New.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Fase_New.Location = New System.Drawing.Point(371, 116)
        Me.Lbl_Vl_Total_Kg_Fase_New.Name = "Lbl_Vl_Total_Kg_Fase_New"
        Me.Lbl_Vl_Total_Kg_Fase_New.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Vl_Total_Kg_Fase_New.TabIndex = 28
        Me.Lbl_Vl_Total_Kg_Fase_New.Text = "Fase(Kg):"
        Me.Lbl_Vl_Total_Kg_Fase_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Regiao_New
        '
        Me.Txt_Ds_Regiao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao_New.Location = New System.Drawing.Point(238, 64)
        Me.Txt_Ds_Regiao_New.MaxLength = 255
        Me.Txt_Ds_Regiao_New.Name = "Txt_Ds_Regiao_New"
        Me.Txt_Ds_Regiao_New.ReadOnly = True
        Me.Txt_Ds_Regiao_New.Size = New System.Drawing.Size(333, 23)
        Me.Txt_Ds_Regiao_New.TabIndex = 14
        Me.Txt_Ds_Regiao_New.TabStop = False
        '
        'Txt_Sg_Ramal_Ligacao_New
        '
        Me.Txt_Sg_Ramal_Ligacao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Ramal_Ligacao_New.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sg_Ramal_Ligacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ramal_Ligacao_New.Location = New System.Drawing.Point(250, 16)
        Me.Txt_Sg_Ramal_Ligacao_New.MaxLength = 50
        Me.Txt_Sg_Ramal_Ligacao_New.Name = "Txt_Sg_Ramal_Ligacao_New"
        Me.Txt_Sg_Ramal_Ligacao_New.ReadOnly = True
        Me.Txt_Sg_Ramal_Ligacao_New.Size = New System.Drawing.Size(479, 23)
        Me.Txt_Sg_Ramal_Ligacao_New.TabIndex = 4
        Me.Txt_Sg_Ramal_Ligacao_New.TabStop = False
        '
        'Txt_Vl_Total_Kg_Fase_New
        '
        Me.Txt_Vl_Total_Kg_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Fase_New.Location = New System.Drawing.Point(427, 112)
        Me.Txt_Vl_Total_Kg_Fase_New.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Fase_New.Name = "Txt_Vl_Total_Kg_Fase_New"
        Me.Txt_Vl_Total_Kg_Fase_New.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Fase_New.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Fase_New.TabIndex = 29
        Me.Txt_Vl_Total_Kg_Fase_New.TabStop = False
        Me.Txt_Vl_Total_Kg_Fase_New.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Fase_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Dt_Instalacao
        '
        Me.Lbl_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(730, 20)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(78, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 5
        Me.Lbl_Dt_Instalacao.Text = "Instalado em:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Instalacao
        '
        Me.Dtp_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(810, 16)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 6
        '
        'Lbl_Vl_Total_Comprimento_New
        '
        Me.Lbl_Vl_Total_Comprimento_New.AutoSize = True
        Me.Lbl_Vl_Total_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Comprimento_New.Location = New System.Drawing.Point(203, 116)
        Me.Lbl_Vl_Total_Comprimento_New.Name = "Lbl_Vl_Total_Comprimento_New"
        Me.Lbl_Vl_Total_Comprimento_New.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Vl_Total_Comprimento_New.TabIndex = 26
        Me.Lbl_Vl_Total_Comprimento_New.Text = "Total:"
        Me.Lbl_Vl_Total_Comprimento_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Segmento_Condutor_New
        '
        Me.Txt_Ds_Segmento_Condutor_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Condutor_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Segmento_Condutor_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Condutor_New.Location = New System.Drawing.Point(427, 136)
        Me.Txt_Ds_Segmento_Condutor_New.MaxLength = 255
        Me.Txt_Ds_Segmento_Condutor_New.Name = "Txt_Ds_Segmento_Condutor_New"
        Me.Txt_Ds_Segmento_Condutor_New.ReadOnly = True
        Me.Txt_Ds_Segmento_Condutor_New.Size = New System.Drawing.Size(478, 23)
        Me.Txt_Ds_Segmento_Condutor_New.TabIndex = 39
        Me.Txt_Ds_Segmento_Condutor_New.TabStop = False
        '
        'Txt_Vl_Total_Comprimento_New
        '
        Me.Txt_Vl_Total_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Total_Comprimento_New.Location = New System.Drawing.Point(238, 112)
        Me.Txt_Vl_Total_Comprimento_New.MaxLength = 17
        Me.Txt_Vl_Total_Comprimento_New.Name = "Txt_Vl_Total_Comprimento_New"
        Me.Txt_Vl_Total_Comprimento_New.ReadOnly = True
        Me.Txt_Vl_Total_Comprimento_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Total_Comprimento_New.TabIndex = 27
        Me.Txt_Vl_Total_Comprimento_New.TabStop = False
        Me.Txt_Vl_Total_Comprimento_New.Text = "0,00"
        Me.Txt_Vl_Total_Comprimento_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Segmento_Condutor_New
        '
        Me.Txt_Id_Segmento_Condutor_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Condutor_New.Location = New System.Drawing.Point(73, 136)
        Me.Txt_Id_Segmento_Condutor_New.MaxLength = 20
        Me.Txt_Id_Segmento_Condutor_New.Name = "Txt_Id_Segmento_Condutor_New"
        Me.Txt_Id_Segmento_Condutor_New.ReadOnly = True
        Me.Txt_Id_Segmento_Condutor_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Condutor_New.TabIndex = 37
        Me.Txt_Id_Segmento_Condutor_New.TabStop = False
        Me.Txt_Id_Segmento_Condutor_New.Text = "0"
        Me.Txt_Id_Segmento_Condutor_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Comprimento_New
        '
        Me.Lbl_Vl_Comprimento_New.AutoSize = True
        Me.Lbl_Vl_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Comprimento_New.Location = New System.Drawing.Point(6, 116)
        Me.Lbl_Vl_Comprimento_New.Name = "Lbl_Vl_Comprimento_New"
        Me.Lbl_Vl_Comprimento_New.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Vl_Comprimento_New.TabIndex = 24
        Me.Lbl_Vl_Comprimento_New.Text = "Comp.:"
        Me.Lbl_Vl_Comprimento_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Segmento_Condutor_New
        '
        Me.Lbl_Segmento_Condutor_New.AutoSize = True
        Me.Lbl_Segmento_Condutor_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Segmento_Condutor_New.Location = New System.Drawing.Point(6, 140)
        Me.Lbl_Segmento_Condutor_New.Name = "Lbl_Segmento_Condutor_New"
        Me.Lbl_Segmento_Condutor_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Segmento_Condutor_New.TabIndex = 36
        Me.Lbl_Segmento_Condutor_New.Text = "Tipo:"
        Me.Lbl_Segmento_Condutor_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ramal_Ligacao_New
        '
        Me.Txt_Ds_Ramal_Ligacao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Ramal_Ligacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Ramal_Ligacao_New.Location = New System.Drawing.Point(73, 40)
        Me.Txt_Ds_Ramal_Ligacao_New.MaxLength = 255
        Me.Txt_Ds_Ramal_Ligacao_New.Name = "Txt_Ds_Ramal_Ligacao_New"
        Me.Txt_Ds_Ramal_Ligacao_New.ReadOnly = True
        Me.Txt_Ds_Ramal_Ligacao_New.Size = New System.Drawing.Size(735, 23)
        Me.Txt_Ds_Ramal_Ligacao_New.TabIndex = 8
        Me.Txt_Ds_Ramal_Ligacao_New.TabStop = False
        '
        'Txt_Vl_Comprimento_New
        '
        Me.Txt_Vl_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Comprimento_New.Location = New System.Drawing.Point(73, 112)
        Me.Txt_Vl_Comprimento_New.MaxLength = 17
        Me.Txt_Vl_Comprimento_New.Name = "Txt_Vl_Comprimento_New"
        Me.Txt_Vl_Comprimento_New.ReadOnly = True
        Me.Txt_Vl_Comprimento_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Comprimento_New.TabIndex = 25
        Me.Txt_Vl_Comprimento_New.TabStop = False
        Me.Txt_Vl_Comprimento_New.Text = "0,00"
        Me.Txt_Vl_Comprimento_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Material_Almox_Neutro_New
        '
        Me.Txt_Id_Material_Almox_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Neutro_New.Location = New System.Drawing.Point(73, 184)
        Me.Txt_Id_Material_Almox_Neutro_New.MaxLength = 20
        Me.Txt_Id_Material_Almox_Neutro_New.Name = "Txt_Id_Material_Almox_Neutro_New"
        Me.Txt_Id_Material_Almox_Neutro_New.ReadOnly = True
        Me.Txt_Id_Material_Almox_Neutro_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Neutro_New.TabIndex = 44
        Me.Txt_Id_Material_Almox_Neutro_New.TabStop = False
        Me.Txt_Id_Material_Almox_Neutro_New.Text = "0"
        Me.Txt_Id_Material_Almox_Neutro_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Ds_Ramal_Ligacao_New
        '
        Me.Lbl_Ds_Ramal_Ligacao_New.AutoSize = True
        Me.Lbl_Ds_Ramal_Ligacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Ramal_Ligacao_New.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Ds_Ramal_Ligacao_New.Name = "Lbl_Ds_Ramal_Ligacao_New"
        Me.Lbl_Ds_Ramal_Ligacao_New.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Ramal_Ligacao_New.TabIndex = 7
        Me.Lbl_Ds_Ramal_Ligacao_New.Text = "Descrição:"
        Me.Lbl_Ds_Ramal_Ligacao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Segmento_Condutor_New
        '
        Me.Txt_Sg_Segmento_Condutor_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Segmento_Condutor_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Condutor_New.Location = New System.Drawing.Point(204, 136)
        Me.Txt_Sg_Segmento_Condutor_New.MaxLength = 100
        Me.Txt_Sg_Segmento_Condutor_New.Name = "Txt_Sg_Segmento_Condutor_New"
        Me.Txt_Sg_Segmento_Condutor_New.ReadOnly = True
        Me.Txt_Sg_Segmento_Condutor_New.Size = New System.Drawing.Size(222, 23)
        Me.Txt_Sg_Segmento_Condutor_New.TabIndex = 38
        Me.Txt_Sg_Segmento_Condutor_New.TabStop = False
        Me.Txt_Sg_Segmento_Condutor_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Ramal_Ligacao_New
        '
        Me.Txt_Id_Ramal_Ligacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ramal_Ligacao_New.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Ramal_Ligacao_New.MaxLength = 20
        Me.Txt_Id_Ramal_Ligacao_New.Name = "Txt_Id_Ramal_Ligacao_New"
        Me.Txt_Id_Ramal_Ligacao_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Ramal_Ligacao_New.TabIndex = 1
        Me.Txt_Id_Ramal_Ligacao_New.TabStop = False
        Me.Txt_Id_Ramal_Ligacao_New.Text = "0"
        Me.Txt_Id_Ramal_Ligacao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Txt_Ds_Material_Almox_Neutro_New.Size = New System.Drawing.Size(701, 23)
        Me.Txt_Ds_Material_Almox_Neutro_New.TabIndex = 45
        Me.Txt_Ds_Material_Almox_Neutro_New.TabStop = False
        '
        'Lbl_Id_Ramal_Ligacao_New
        '
        Me.Lbl_Id_Ramal_Ligacao_New.AutoSize = True
        Me.Lbl_Id_Ramal_Ligacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Ramal_Ligacao_New.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Ramal_Ligacao_New.Name = "Lbl_Id_Ramal_Ligacao_New"
        Me.Lbl_Id_Ramal_Ligacao_New.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Ramal_Ligacao_New.TabIndex = 0
        Me.Lbl_Id_Ramal_Ligacao_New.Text = "Código:"
        Me.Lbl_Id_Ramal_Ligacao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Material_Almox_Fase_New
        '
        Me.Lbl_Material_Almox_Fase_New.AutoSize = True
        Me.Lbl_Material_Almox_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Fase_New.Location = New System.Drawing.Point(6, 164)
        Me.Lbl_Material_Almox_Fase_New.Name = "Lbl_Material_Almox_Fase_New"
        Me.Lbl_Material_Almox_Fase_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Material_Almox_Fase_New.TabIndex = 40
        Me.Lbl_Material_Almox_Fase_New.Text = "Fase:"
        Me.Lbl_Material_Almox_Fase_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Material_Almox_Fase_New
        '
        Me.Txt_Id_Material_Almox_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Fase_New.Location = New System.Drawing.Point(73, 160)
        Me.Txt_Id_Material_Almox_Fase_New.MaxLength = 20
        Me.Txt_Id_Material_Almox_Fase_New.Name = "Txt_Id_Material_Almox_Fase_New"
        Me.Txt_Id_Material_Almox_Fase_New.ReadOnly = True
        Me.Txt_Id_Material_Almox_Fase_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Fase_New.TabIndex = 41
        Me.Txt_Id_Material_Almox_Fase_New.TabStop = False
        Me.Txt_Id_Material_Almox_Fase_New.Text = "0"
        Me.Txt_Id_Material_Almox_Fase_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox_Neutro_New
        '
        Me.Lbl_Material_Almox_Neutro_New.AutoSize = True
        Me.Lbl_Material_Almox_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Neutro_New.Location = New System.Drawing.Point(6, 189)
        Me.Lbl_Material_Almox_Neutro_New.Name = "Lbl_Material_Almox_Neutro_New"
        Me.Lbl_Material_Almox_Neutro_New.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Material_Almox_Neutro_New.TabIndex = 43
        Me.Lbl_Material_Almox_Neutro_New.Text = "Neutro:"
        Me.Lbl_Material_Almox_Neutro_New.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Txt_Ds_Material_Almox_Fase_New.Size = New System.Drawing.Size(701, 23)
        Me.Txt_Ds_Material_Almox_Fase_New.TabIndex = 42
        Me.Txt_Ds_Material_Almox_Fase_New.TabStop = False
        '
        'Txt_Ds_Saida_Almox
        '
        Me.Txt_Ds_Saida_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Saida_Almox.Location = New System.Drawing.Point(209, 3)
        Me.Txt_Ds_Saida_Almox.MaxLength = 255
        Me.Txt_Ds_Saida_Almox.Name = "Txt_Ds_Saida_Almox"
        Me.Txt_Ds_Saida_Almox.ReadOnly = True
        Me.Txt_Ds_Saida_Almox.Size = New System.Drawing.Size(723, 23)
        Me.Txt_Ds_Saida_Almox.TabIndex = 3
        Me.Txt_Ds_Saida_Almox.TabStop = False
        '
        'Txt_Id_Saida_Almox
        '
        Me.Txt_Id_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Saida_Almox.Location = New System.Drawing.Point(54, 3)
        Me.Txt_Id_Saida_Almox.MaxLength = 20
        Me.Txt_Id_Saida_Almox.Name = "Txt_Id_Saida_Almox"
        Me.Txt_Id_Saida_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Saida_Almox.TabIndex = 1
        Me.Txt_Id_Saida_Almox.Text = "0"
        Me.Txt_Id_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Ramal_Ligacao_Retirar
        '
        Me.Gbx_Ramal_Ligacao_Retirar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Id_Situacao_Ramal_Ligacao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Sg_Situacao_Ramal_Ligacao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Situacao_Ramal_Ligacao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Ds_Situacao_Ramal_Ligacao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Dt_Instalacao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Dt_Instalacao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Dt_Retirado_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Dt_Retirado_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Qt_Fases_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Qt_Fases_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Qtd_Uc_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Qt_Fios_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Qt_Fios_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Pat_Det_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Id_Pat_Det_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Vl_Total_Kg_Neutro_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Vl_Comprimento_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Regiao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Vl_Comprimento_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Vl_Total_Kg_Fase_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Ds_Segmento_Condutor_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Id_Regiao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Sg_Regiao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Sg_Segmento_Condutor_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Vl_Total_Comprimento_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Ds_Material_Almox_Fase_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Ds_Regiao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Sg_Ramal_Ligacao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Ds_Material_Almox_Neutro_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Dt_Retirada)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Id_Segmento_Condutor_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Dtp_Dt_Retirada)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Ds_Ramal_Ligacao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Id_Material_Almox_Neutro_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Ds_Ramal_Ligacao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Segmento_Condutor_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Id_Ramal_Ligacao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Material_Almox_Neutro_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Id_Ramal_Ligacao_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Txt_Id_Material_Almox_Fase_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Material_Almox_Fase_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Vl_Total_Kg_Neutro_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Vl_Total_Kg_Fase_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Vl_Total_Comprimento_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Controls.Add(Me.Lbl_Qtd_Uc_Old)
        Me.Gbx_Ramal_Ligacao_Retirar.Location = New System.Drawing.Point(6, 237)
        Me.Gbx_Ramal_Ligacao_Retirar.MinimumSize = New System.Drawing.Size(911, 236)
        Me.Gbx_Ramal_Ligacao_Retirar.Name = "Gbx_Ramal_Ligacao_Retirar"
        Me.Gbx_Ramal_Ligacao_Retirar.Size = New System.Drawing.Size(911, 236)
        Me.Gbx_Ramal_Ligacao_Retirar.TabIndex = 4
        Me.Gbx_Ramal_Ligacao_Retirar.TabStop = False
        Me.Gbx_Ramal_Ligacao_Retirar.Text = "Ramal de Ligação - Retirar"
        '
        'Txt_Id_Situacao_Ramal_Ligacao_Old
        '
        Me.Txt_Id_Situacao_Ramal_Ligacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Ramal_Ligacao_Old.Location = New System.Drawing.Point(73, 208)
        Me.Txt_Id_Situacao_Ramal_Ligacao_Old.MaxLength = 20
        Me.Txt_Id_Situacao_Ramal_Ligacao_Old.Name = "Txt_Id_Situacao_Ramal_Ligacao_Old"
        Me.Txt_Id_Situacao_Ramal_Ligacao_Old.ReadOnly = True
        Me.Txt_Id_Situacao_Ramal_Ligacao_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Ramal_Ligacao_Old.TabIndex = 45
        Me.Txt_Id_Situacao_Ramal_Ligacao_Old.TabStop = False
        Me.Txt_Id_Situacao_Ramal_Ligacao_Old.Text = "0"
        Me.Txt_Id_Situacao_Ramal_Ligacao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Ramal_Ligacao_Old
        '
        Me.Txt_Sg_Situacao_Ramal_Ligacao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Ramal_Ligacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Ramal_Ligacao_Old.Location = New System.Drawing.Point(204, 208)
        Me.Txt_Sg_Situacao_Ramal_Ligacao_Old.MaxLength = 2
        Me.Txt_Sg_Situacao_Ramal_Ligacao_Old.Name = "Txt_Sg_Situacao_Ramal_Ligacao_Old"
        Me.Txt_Sg_Situacao_Ramal_Ligacao_Old.ReadOnly = True
        Me.Txt_Sg_Situacao_Ramal_Ligacao_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Ramal_Ligacao_Old.TabIndex = 46
        Me.Txt_Sg_Situacao_Ramal_Ligacao_Old.TabStop = False
        Me.Txt_Sg_Situacao_Ramal_Ligacao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Situacao_Ramal_Ligacao_Old
        '
        Me.Lbl_Situacao_Ramal_Ligacao_Old.AutoSize = True
        Me.Lbl_Situacao_Ramal_Ligacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Ramal_Ligacao_Old.Location = New System.Drawing.Point(6, 212)
        Me.Lbl_Situacao_Ramal_Ligacao_Old.Name = "Lbl_Situacao_Ramal_Ligacao_Old"
        Me.Lbl_Situacao_Ramal_Ligacao_Old.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Ramal_Ligacao_Old.TabIndex = 44
        Me.Lbl_Situacao_Ramal_Ligacao_Old.Text = "Situação:"
        Me.Lbl_Situacao_Ramal_Ligacao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Ramal_Ligacao_Old
        '
        Me.Txt_Ds_Situacao_Ramal_Ligacao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Ramal_Ligacao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Ramal_Ligacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Ramal_Ligacao_Old.Location = New System.Drawing.Point(238, 208)
        Me.Txt_Ds_Situacao_Ramal_Ligacao_Old.MaxLength = 255
        Me.Txt_Ds_Situacao_Ramal_Ligacao_Old.Name = "Txt_Ds_Situacao_Ramal_Ligacao_Old"
        Me.Txt_Ds_Situacao_Ramal_Ligacao_Old.ReadOnly = True
        Me.Txt_Ds_Situacao_Ramal_Ligacao_Old.Size = New System.Drawing.Size(667, 23)
        Me.Txt_Ds_Situacao_Ramal_Ligacao_Old.TabIndex = 47
        Me.Txt_Ds_Situacao_Ramal_Ligacao_Old.TabStop = False
        '
        'Txt_Dt_Instalacao_Old
        '
        Me.Txt_Dt_Instalacao_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Instalacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Instalacao_Old.Location = New System.Drawing.Point(833, 64)
        Me.Txt_Dt_Instalacao_Old.MaxLength = 255
        Me.Txt_Dt_Instalacao_Old.Name = "Txt_Dt_Instalacao_Old"
        Me.Txt_Dt_Instalacao_Old.ReadOnly = True
        Me.Txt_Dt_Instalacao_Old.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Instalacao_Old.TabIndex = 16
        Me.Txt_Dt_Instalacao_Old.TabStop = False
        Me.Txt_Dt_Instalacao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Instalacao_Old
        '
        Me.Lbl_Dt_Instalacao_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao_Old.AutoSize = True
        Me.Lbl_Dt_Instalacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao_Old.Location = New System.Drawing.Point(746, 68)
        Me.Lbl_Dt_Instalacao_Old.Name = "Lbl_Dt_Instalacao_Old"
        Me.Lbl_Dt_Instalacao_Old.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Dt_Instalacao_Old.TabIndex = 15
        Me.Lbl_Dt_Instalacao_Old.Text = "Últ.Instalação:"
        Me.Lbl_Dt_Instalacao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Dt_Retirado_Old
        '
        Me.Txt_Dt_Retirado_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Retirado_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Retirado_Old.Location = New System.Drawing.Point(657, 64)
        Me.Txt_Dt_Retirado_Old.MaxLength = 255
        Me.Txt_Dt_Retirado_Old.Name = "Txt_Dt_Retirado_Old"
        Me.Txt_Dt_Retirado_Old.ReadOnly = True
        Me.Txt_Dt_Retirado_Old.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Retirado_Old.TabIndex = 14
        Me.Txt_Dt_Retirado_Old.TabStop = False
        Me.Txt_Dt_Retirado_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Retirado_Old
        '
        Me.Lbl_Dt_Retirado_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado_Old.AutoSize = True
        Me.Lbl_Dt_Retirado_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado_Old.Location = New System.Drawing.Point(580, 68)
        Me.Lbl_Dt_Retirado_Old.Name = "Lbl_Dt_Retirado_Old"
        Me.Lbl_Dt_Retirado_Old.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Dt_Retirado_Old.TabIndex = 13
        Me.Lbl_Dt_Retirado_Old.Text = "Últ.Retirada:"
        Me.Lbl_Dt_Retirado_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Qt_Fases_Old
        '
        Me.Txt_Qt_Fases_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fases_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fases_Old.Location = New System.Drawing.Point(880, 112)
        Me.Txt_Qt_Fases_Old.MaxLength = 1
        Me.Txt_Qt_Fases_Old.Name = "Txt_Qt_Fases_Old"
        Me.Txt_Qt_Fases_Old.ReadOnly = True
        Me.Txt_Qt_Fases_Old.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fases_Old.TabIndex = 33
        Me.Txt_Qt_Fases_Old.TabStop = False
        Me.Txt_Qt_Fases_Old.Text = "0"
        Me.Txt_Qt_Fases_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Qt_Fases_Old
        '
        Me.Lbl_Qt_Fases_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases_Old.AutoSize = True
        Me.Lbl_Qt_Fases_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases_Old.Location = New System.Drawing.Point(819, 116)
        Me.Lbl_Qt_Fases_Old.Name = "Lbl_Qt_Fases_Old"
        Me.Lbl_Qt_Fases_Old.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases_Old.TabIndex = 32
        Me.Lbl_Qt_Fases_Old.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Qtd_Uc_Old
        '
        Me.Txt_Qtd_Uc_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qtd_Uc_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qtd_Uc_Old.Location = New System.Drawing.Point(879, 40)
        Me.Txt_Qtd_Uc_Old.MaxLength = 255
        Me.Txt_Qtd_Uc_Old.Name = "Txt_Qtd_Uc_Old"
        Me.Txt_Qtd_Uc_Old.ReadOnly = True
        Me.Txt_Qtd_Uc_Old.Size = New System.Drawing.Size(26, 23)
        Me.Txt_Qtd_Uc_Old.TabIndex = 8
        Me.Txt_Qtd_Uc_Old.TabStop = False
        Me.Txt_Qtd_Uc_Old.Text = "0"
        Me.Txt_Qtd_Uc_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Qt_Fios_Old
        '
        Me.Txt_Qt_Fios_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fios_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fios_Old.Location = New System.Drawing.Point(794, 112)
        Me.Txt_Qt_Fios_Old.MaxLength = 1
        Me.Txt_Qt_Fios_Old.Name = "Txt_Qt_Fios_Old"
        Me.Txt_Qt_Fios_Old.ReadOnly = True
        Me.Txt_Qt_Fios_Old.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fios_Old.TabIndex = 31
        Me.Txt_Qt_Fios_Old.TabStop = False
        Me.Txt_Qt_Fios_Old.Text = "0"
        Me.Txt_Qt_Fios_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(369, 88)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(536, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabIndex = 21
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Lbl_Qt_Fios_Old
        '
        Me.Lbl_Qt_Fios_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fios_Old.AutoSize = True
        Me.Lbl_Qt_Fios_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios_Old.Location = New System.Drawing.Point(737, 116)
        Me.Lbl_Qt_Fios_Old.Name = "Lbl_Qt_Fios_Old"
        Me.Lbl_Qt_Fios_Old.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Qt_Fios_Old.TabIndex = 30
        Me.Lbl_Qt_Fios_Old.Text = "Qtd. Fios:"
        Me.Lbl_Qt_Fios_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(204, 88)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.MaxLength = 10
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.ReadOnly = True
    End Sub

End Class
