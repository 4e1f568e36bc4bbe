Partial Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Lbl_Ds_Ponto_Notavel_Old.TabIndex = 7
        Me.Lbl_Ds_Ponto_Notavel_Old.Text = "Descrição:"
        Me.Lbl_Ds_Ponto_Notavel_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Ponto_Notavel_Old
        '
        Me.Txt_Id_Ponto_Notavel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel_Old.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Ponto_Notavel_Old.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel_Old.Name = "Txt_Id_Ponto_Notavel_Old"
        Me.Txt_Id_Ponto_Notavel_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Ponto_Notavel_Old.TabIndex = 1
        Me.Txt_Id_Ponto_Notavel_Old.Text = "0"
        Me.Txt_Id_Ponto_Notavel_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Ponto_Notavel_Old
        '
        Me.Lbl_Id_Ponto_Notavel_Old.AutoSize = True
        Me.Lbl_Id_Ponto_Notavel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Ponto_Notavel_Old.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Ponto_Notavel_Old.Name = "Lbl_Id_Ponto_Notavel_Old"
        Me.Lbl_Id_Ponto_Notavel_Old.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Ponto_Notavel_Old.TabIndex = 0
        Me.Lbl_Id_Ponto_Notavel_Old.Text = "Código:"
        Me.Lbl_Id_Ponto_Notavel_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Laudo
        '
        Me.Lbl_Laudo.AutoSize = True
        Me.Lbl_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Laudo.Location = New System.Drawing.Point(6, 7)
        Me.Lbl_Laudo.Name = "Lbl_Laudo"
        Me.Lbl_Laudo.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Laudo.TabIndex = 0
        Me.Lbl_Laudo.Text = "Laudo:"
        Me.Lbl_Laudo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Laudo_Almox
        '
        Me.Txt_Ds_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Laudo_Almox.Location = New System.Drawing.Point(249, 3)
        Me.Txt_Ds_Laudo_Almox.MaxLength = 255
        Me.Txt_Ds_Laudo_Almox.Name = "Txt_Ds_Laudo_Almox"
        Me.Txt_Ds_Laudo_Almox.ReadOnly = True
        Me.Txt_Ds_Laudo_Almox.Size = New System.Drawing.Size(683, 23)
        Me.Txt_Ds_Laudo_Almox.TabIndex = 3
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
        'Gbx_Ponto_Notavel_Instalar
        '
        Me.Gbx_Ponto_Notavel_Instalar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Id_Caracteristica_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Sg_Caracteristica_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Id_Situacao_Ponto_Notavel_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Ds_Caracteristica_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Sg_Situacao_Ponto_Notavel_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Id_Estrutura_Tipo_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Situacao_Ponto_Notavel_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Sg_Estrutura_Tipo_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Ds_Situacao_Ponto_Notavel_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Ds_Estrutura_Tipo_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Dt_Instalacao_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Id_Estrutura_Material_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Dt_Instalacao_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Sg_Estrutura_Material_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Dt_Retirado_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Ds_Estrutura_Material_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Dt_Retirado_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Id_Estrutura_Altura_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Vl_Estrutura_Altura_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Pat_Det_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Ds_Estrutura_Altura_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Id_Pat_Det_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Id_Estrutura_Esforco_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Vl_Estrutura_Esforco_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Ds_Estrutura_Esforco_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Regiao_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Id_Material_Almox_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Id_Regiao_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Ds_Material_Almox_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Sg_Regiao_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Material_Almox_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Ds_Regiao_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Estrutura_Esforco_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Sg_Ponto_Notavel_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Estrutura_Altura_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Sg_Ponto_Notavel_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Estrutura_Material_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Estrutura_Tipo_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Caracteristica_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Ds_Ponto_Notavel_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Ds_Ponto_Notavel_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Txt_Id_Ponto_Notavel_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Lbl_Id_Ponto_Notavel_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Btn_Cadastro_Ponto_Notavel_New)
        Me.Gbx_Ponto_Notavel_Instalar.Controls.Add(Me.Btn_Localiza_Ponto_Notavel_New)
        Me.Gbx_Ponto_Notavel_Instalar.Location = New System.Drawing.Point(6, 549)
        Me.Gbx_Ponto_Notavel_Instalar.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Gbx_Ponto_Notavel_Instalar.MinimumSize = New System.Drawing.Size(912, 261)
        Me.Gbx_Ponto_Notavel_Instalar.Name = "Gbx_Ponto_Notavel_Instalar"
        Me.Gbx_Ponto_Notavel_Instalar.Size = New System.Drawing.Size(912, 261)
        Me.Gbx_Ponto_Notavel_Instalar.TabIndex = 6
        Me.Gbx_Ponto_Notavel_Instalar.TabStop = False
        Me.Gbx_Ponto_Notavel_Instalar.Text = "Ponto Notável - Instalar"
        '
        'Txt_Id_Caracteristica_New
        '
        Me.Txt_Id_Caracteristica_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Caracteristica_New.Location = New System.Drawing.Point(73, 104)
        Me.Txt_Id_Caracteristica_New.MaxLength = 20
        Me.Txt_Id_Caracteristica_New.Name = "Txt_Id_Caracteristica_New"
        Me.Txt_Id_Caracteristica_New.ReadOnly = True
        Me.Txt_Id_Caracteristica_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Caracteristica_New.TabIndex = 24
        Me.Txt_Id_Caracteristica_New.TabStop = False
        Me.Txt_Id_Caracteristica_New.Text = "0"
        Me.Txt_Id_Caracteristica_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Caracteristica_New
        '
        Me.Txt_Sg_Caracteristica_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Caracteristica_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Caracteristica_New.Location = New System.Drawing.Point(202, 104)
        Me.Txt_Sg_Caracteristica_New.MaxLength = 50
        Me.Txt_Sg_Caracteristica_New.Name = "Txt_Sg_Caracteristica_New"
        Me.Txt_Sg_Caracteristica_New.ReadOnly = True
        Me.Txt_Sg_Caracteristica_New.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Caracteristica_New.TabIndex = 25
        Me.Txt_Sg_Caracteristica_New.TabStop = False
        Me.Txt_Sg_Caracteristica_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Situacao_Ponto_Notavel_New
        '
        Me.Txt_Id_Situacao_Ponto_Notavel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Ponto_Notavel_New.Location = New System.Drawing.Point(73, 232)
        Me.Txt_Id_Situacao_Ponto_Notavel_New.MaxLength = 20
        Me.Txt_Id_Situacao_Ponto_Notavel_New.Name = "Txt_Id_Situacao_Ponto_Notavel_New"
        Me.Txt_Id_Situacao_Ponto_Notavel_New.ReadOnly = True
        Me.Txt_Id_Situacao_Ponto_Notavel_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Ponto_Notavel_New.TabIndex = 47
        Me.Txt_Id_Situacao_Ponto_Notavel_New.TabStop = False
        Me.Txt_Id_Situacao_Ponto_Notavel_New.Text = "0"
        Me.Txt_Id_Situacao_Ponto_Notavel_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Caracteristica_New
        '
        Me.Txt_Ds_Caracteristica_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Caracteristica_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Caracteristica_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Caracteristica_New.Location = New System.Drawing.Point(302, 104)
        Me.Txt_Ds_Caracteristica_New.MaxLength = 255
        Me.Txt_Ds_Caracteristica_New.Name = "Txt_Ds_Caracteristica_New"
        Me.Txt_Ds_Caracteristica_New.ReadOnly = True
        Me.Txt_Ds_Caracteristica_New.Size = New System.Drawing.Size(604, 23)
        Me.Txt_Ds_Caracteristica_New.TabIndex = 26
        Me.Txt_Ds_Caracteristica_New.TabStop = False
        '
        'Txt_Sg_Situacao_Ponto_Notavel_New
        '
        Me.Txt_Sg_Situacao_Ponto_Notavel_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Ponto_Notavel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Ponto_Notavel_New.Location = New System.Drawing.Point(202, 232)
        Me.Txt_Sg_Situacao_Ponto_Notavel_New.MaxLength = 2
        Me.Txt_Sg_Situacao_Ponto_Notavel_New.Name = "Txt_Sg_Situacao_Ponto_Notavel_New"
        Me.Txt_Sg_Situacao_Ponto_Notavel_New.ReadOnly = True
        Me.Txt_Sg_Situacao_Ponto_Notavel_New.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Ponto_Notavel_New.TabIndex = 48
        Me.Txt_Sg_Situacao_Ponto_Notavel_New.TabStop = False
        Me.Txt_Sg_Situacao_Ponto_Notavel_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Estrutura_Tipo_New
        '
        Me.Txt_Id_Estrutura_Tipo_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Tipo_New.Location = New System.Drawing.Point(73, 126)
        Me.Txt_Id_Estrutura_Tipo_New.MaxLength = 20
        Me.Txt_Id_Estrutura_Tipo_New.Name = "Txt_Id_Estrutura_Tipo_New"
        Me.Txt_Id_Estrutura_Tipo_New.ReadOnly = True
        Me.Txt_Id_Estrutura_Tipo_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Tipo_New.TabIndex = 28
        Me.Txt_Id_Estrutura_Tipo_New.TabStop = False
        Me.Txt_Id_Estrutura_Tipo_New.Text = "0"
        Me.Txt_Id_Estrutura_Tipo_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Situacao_Ponto_Notavel_New
        '
        Me.Lbl_Situacao_Ponto_Notavel_New.AutoSize = True
        Me.Lbl_Situacao_Ponto_Notavel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Ponto_Notavel_New.Location = New System.Drawing.Point(6, 236)
        Me.Lbl_Situacao_Ponto_Notavel_New.Name = "Lbl_Situacao_Ponto_Notavel_New"
        Me.Lbl_Situacao_Ponto_Notavel_New.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Ponto_Notavel_New.TabIndex = 46
        Me.Lbl_Situacao_Ponto_Notavel_New.Text = "Situação:"
        Me.Lbl_Situacao_Ponto_Notavel_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Estrutura_Tipo_New
        '
        Me.Txt_Sg_Estrutura_Tipo_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Estrutura_Tipo_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Estrutura_Tipo_New.Location = New System.Drawing.Point(202, 126)
        Me.Txt_Sg_Estrutura_Tipo_New.MaxLength = 2
        Me.Txt_Sg_Estrutura_Tipo_New.Name = "Txt_Sg_Estrutura_Tipo_New"
        Me.Txt_Sg_Estrutura_Tipo_New.ReadOnly = True
        Me.Txt_Sg_Estrutura_Tipo_New.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Estrutura_Tipo_New.TabIndex = 29
        Me.Txt_Sg_Estrutura_Tipo_New.TabStop = False
        Me.Txt_Sg_Estrutura_Tipo_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Situacao_Ponto_Notavel_New
        '
        Me.Txt_Ds_Situacao_Ponto_Notavel_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Ponto_Notavel_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Ponto_Notavel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Ponto_Notavel_New.Location = New System.Drawing.Point(234, 232)
        Me.Txt_Ds_Situacao_Ponto_Notavel_New.MaxLength = 255
        Me.Txt_Ds_Situacao_Ponto_Notavel_New.Name = "Txt_Ds_Situacao_Ponto_Notavel_New"
        Me.Txt_Ds_Situacao_Ponto_Notavel_New.ReadOnly = True
        Me.Txt_Ds_Situacao_Ponto_Notavel_New.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Situacao_Ponto_Notavel_New.TabIndex = 49
        Me.Txt_Ds_Situacao_Ponto_Notavel_New.TabStop = False
        '
        'Txt_Ds_Estrutura_Tipo_New
        '
        Me.Txt_Ds_Estrutura_Tipo_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Estrutura_Tipo_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Tipo_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Tipo_New.Location = New System.Drawing.Point(234, 126)
        Me.Txt_Ds_Estrutura_Tipo_New.MaxLength = 255
        Me.Txt_Ds_Estrutura_Tipo_New.Name = "Txt_Ds_Estrutura_Tipo_New"
        Me.Txt_Ds_Estrutura_Tipo_New.ReadOnly = True
        Me.Txt_Ds_Estrutura_Tipo_New.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Estrutura_Tipo_New.TabIndex = 30
        Me.Txt_Ds_Estrutura_Tipo_New.TabStop = False
        '
        'Txt_Dt_Instalacao_New
        '
        Me.Txt_Dt_Instalacao_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Instalacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Instalacao_New.Location = New System.Drawing.Point(834, 60)
        Me.Txt_Dt_Instalacao_New.MaxLength = 255
        Me.Txt_Dt_Instalacao_New.Name = "Txt_Dt_Instalacao_New"
        Me.Txt_Dt_Instalacao_New.ReadOnly = True
        Me.Txt_Dt_Instalacao_New.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Instalacao_New.TabIndex = 17
        Me.Txt_Dt_Instalacao_New.TabStop = False
        Me.Txt_Dt_Instalacao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Estrutura_Material_New
        '
        Me.Txt_Id_Estrutura_Material_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Material_New.Location = New System.Drawing.Point(73, 147)
        Me.Txt_Id_Estrutura_Material_New.MaxLength = 20
        Me.Txt_Id_Estrutura_Material_New.Name = "Txt_Id_Estrutura_Material_New"
        Me.Txt_Id_Estrutura_Material_New.ReadOnly = True
        Me.Txt_Id_Estrutura_Material_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Material_New.TabIndex = 32
        Me.Txt_Id_Estrutura_Material_New.TabStop = False
        Me.Txt_Id_Estrutura_Material_New.Text = "0"
        Me.Txt_Id_Estrutura_Material_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Dt_Instalacao_New
        '
        Me.Lbl_Dt_Instalacao_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao_New.AutoSize = True
        Me.Lbl_Dt_Instalacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao_New.Location = New System.Drawing.Point(747, 64)
        Me.Lbl_Dt_Instalacao_New.Name = "Lbl_Dt_Instalacao_New"
        Me.Lbl_Dt_Instalacao_New.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Dt_Instalacao_New.TabIndex = 16
        Me.Lbl_Dt_Instalacao_New.Text = "Últ.Instalação:"
        Me.Lbl_Dt_Instalacao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Estrutura_Material_New
        '
        Me.Txt_Sg_Estrutura_Material_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Estrutura_Material_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Estrutura_Material_New.Location = New System.Drawing.Point(202, 147)
        Me.Txt_Sg_Estrutura_Material_New.MaxLength = 2
        Me.Txt_Sg_Estrutura_Material_New.Name = "Txt_Sg_Estrutura_Material_New"
        Me.Txt_Sg_Estrutura_Material_New.ReadOnly = True
        Me.Txt_Sg_Estrutura_Material_New.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Estrutura_Material_New.TabIndex = 33
        Me.Txt_Sg_Estrutura_Material_New.TabStop = False
        Me.Txt_Sg_Estrutura_Material_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Dt_Retirado_New
        '
        Me.Txt_Dt_Retirado_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Retirado_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Retirado_New.Location = New System.Drawing.Point(655, 60)
        Me.Txt_Dt_Retirado_New.MaxLength = 255
        Me.Txt_Dt_Retirado_New.Name = "Txt_Dt_Retirado_New"
        Me.Txt_Dt_Retirado_New.ReadOnly = True
        Me.Txt_Dt_Retirado_New.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Retirado_New.TabIndex = 15
        Me.Txt_Dt_Retirado_New.TabStop = False
        Me.Txt_Dt_Retirado_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Estrutura_Material_New
        '
        Me.Txt_Ds_Estrutura_Material_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Estrutura_Material_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Material_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Material_New.Location = New System.Drawing.Point(234, 147)
        Me.Txt_Ds_Estrutura_Material_New.MaxLength = 255
        Me.Txt_Ds_Estrutura_Material_New.Name = "Txt_Ds_Estrutura_Material_New"
        Me.Txt_Ds_Estrutura_Material_New.ReadOnly = True
        Me.Txt_Ds_Estrutura_Material_New.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Estrutura_Material_New.TabIndex = 34
        Me.Txt_Ds_Estrutura_Material_New.TabStop = False
        '
        'Lbl_Dt_Retirado_New
        '
        Me.Lbl_Dt_Retirado_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado_New.AutoSize = True
        Me.Lbl_Dt_Retirado_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado_New.Location = New System.Drawing.Point(578, 64)
        Me.Lbl_Dt_Retirado_New.Name = "Lbl_Dt_Retirado_New"
        Me.Lbl_Dt_Retirado_New.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Dt_Retirado_New.TabIndex = 14
        Me.Lbl_Dt_Retirado_New.Text = "Últ.Retirada:"
        Me.Lbl_Dt_Retirado_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Estrutura_Altura_New
        '
        Me.Txt_Id_Estrutura_Altura_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Altura_New.Location = New System.Drawing.Point(73, 168)
        Me.Txt_Id_Estrutura_Altura_New.MaxLength = 20
        Me.Txt_Id_Estrutura_Altura_New.Name = "Txt_Id_Estrutura_Altura_New"
        Me.Txt_Id_Estrutura_Altura_New.ReadOnly = True
        Me.Txt_Id_Estrutura_Altura_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Altura_New.TabIndex = 36
        Me.Txt_Id_Estrutura_Altura_New.TabStop = False
        Me.Txt_Id_Estrutura_Altura_New.Text = "0"
        Me.Txt_Id_Estrutura_Altura_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_New
        '
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(369, 82)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.MaxLength = 255
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_New"
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.ReadOnly = True
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(537, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.TabIndex = 22
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.TabStop = False
        '
        'Txt_Vl_Estrutura_Altura_New
        '
        Me.Txt_Vl_Estrutura_Altura_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Estrutura_Altura_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Estrutura_Altura_New.Location = New System.Drawing.Point(202, 168)
        Me.Txt_Vl_Estrutura_Altura_New.MaxLength = 18
        Me.Txt_Vl_Estrutura_Altura_New.Name = "Txt_Vl_Estrutura_Altura_New"
        Me.Txt_Vl_Estrutura_Altura_New.ReadOnly = True
        Me.Txt_Vl_Estrutura_Altura_New.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Estrutura_Altura_New.TabIndex = 37
        Me.Txt_Vl_Estrutura_Altura_New.TabStop = False
        Me.Txt_Vl_Estrutura_Altura_New.Text = "0,00"
        Me.Txt_Vl_Estrutura_Altura_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Pat_Det_New
        '
        Me.Lbl_Pat_Det_New.AutoSize = True
        Me.Lbl_Pat_Det_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Det_New.Location = New System.Drawing.Point(6, 86)
        Me.Lbl_Pat_Det_New.Name = "Lbl_Pat_Det_New"
        Me.Lbl_Pat_Det_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Pat_Det_New.TabIndex = 18
        Me.Lbl_Pat_Det_New.Text = "Vida:"
        Me.Lbl_Pat_Det_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Estrutura_Altura_New
        '
        Me.Txt_Ds_Estrutura_Altura_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Estrutura_Altura_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Altura_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Altura_New.Location = New System.Drawing.Point(302, 168)
        Me.Txt_Ds_Estrutura_Altura_New.MaxLength = 255
        Me.Txt_Ds_Estrutura_Altura_New.Name = "Txt_Ds_Estrutura_Altura_New"
        Me.Txt_Ds_Estrutura_Altura_New.ReadOnly = True
        Me.Txt_Ds_Estrutura_Altura_New.Size = New System.Drawing.Size(604, 23)
        Me.Txt_Ds_Estrutura_Altura_New.TabIndex = 38
        Me.Txt_Ds_Estrutura_Altura_New.TabStop = False
        '
        'Txt_Id_Pat_Det_New
        '
        Me.Txt_Id_Pat_Det_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat_Det_New.Location = New System.Drawing.Point(73, 82)
        Me.Txt_Id_Pat_Det_New.MaxLength = 20
        Me.Txt_Id_Pat_Det_New.Name = "Txt_Id_Pat_Det_New"
        Me.Txt_Id_Pat_Det_New.ReadOnly = True
        Me.Txt_Id_Pat_Det_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat_Det_New.TabIndex = 19
        Me.Txt_Id_Pat_Det_New.TabStop = False
        Me.Txt_Id_Pat_Det_New.Text = "0"
        Me.Txt_Id_Pat_Det_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Estrutura_Esforco_New
        '
        Me.Txt_Id_Estrutura_Esforco_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Esforco_New.Location = New System.Drawing.Point(73, 189)
        Me.Txt_Id_Estrutura_Esforco_New.MaxLength = 20
        Me.Txt_Id_Estrutura_Esforco_New.Name = "Txt_Id_Estrutura_Esforco_New"
        Me.Txt_Id_Estrutura_Esforco_New.ReadOnly = True
        Me.Txt_Id_Estrutura_Esforco_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Esforco_New.TabIndex = 40
        Me.Txt_Id_Estrutura_Esforco_New.TabStop = False
        Me.Txt_Id_Estrutura_Esforco_New.Text = "0"
        Me.Txt_Id_Estrutura_Esforco_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New
        '
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(202, 82)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.MaxLength = 10
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New"
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.ReadOnly = True
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TabIndex = 20
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Estrutura_Esforco_New
        '
        Me.Txt_Vl_Estrutura_Esforco_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Estrutura_Esforco_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Estrutura_Esforco_New.Location = New System.Drawing.Point(202, 189)
        Me.Txt_Vl_Estrutura_Esforco_New.MaxLength = 11
        Me.Txt_Vl_Estrutura_Esforco_New.Name = "Txt_Vl_Estrutura_Esforco_New"
        Me.Txt_Vl_Estrutura_Esforco_New.ReadOnly = True
        Me.Txt_Vl_Estrutura_Esforco_New.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Estrutura_Esforco_New.TabIndex = 41
        Me.Txt_Vl_Estrutura_Esforco_New.TabStop = False
        Me.Txt_Vl_Estrutura_Esforco_New.Text = "0,00"
        Me.Txt_Vl_Estrutura_Esforco_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_New
        '
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(234, 82)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_New"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabIndex = 21
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabStop = False
        '
        'Txt_Ds_Estrutura_Esforco_New
        '
        Me.Txt_Ds_Estrutura_Esforco_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Estrutura_Esforco_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Esforco_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Esforco_New.Location = New System.Drawing.Point(302, 189)
        Me.Txt_Ds_Estrutura_Esforco_New.MaxLength = 255
        Me.Txt_Ds_Estrutura_Esforco_New.Name = "Txt_Ds_Estrutura_Esforco_New"
        Me.Txt_Ds_Estrutura_Esforco_New.ReadOnly = True
        Me.Txt_Ds_Estrutura_Esforco_New.Size = New System.Drawing.Size(604, 23)
        Me.Txt_Ds_Estrutura_Esforco_New.TabIndex = 42
        Me.Txt_Ds_Estrutura_Esforco_New.TabStop = False
        '
        'Lbl_Regiao_New
        '
        Me.Lbl_Regiao_New.AutoSize = True
        Me.Lbl_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao_New.Location = New System.Drawing.Point(6, 64)
        Me.Lbl_Regiao_New.Name = "Lbl_Regiao_New"
        Me.Lbl_Regiao_New.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao_New.TabIndex = 10
        Me.Lbl_Regiao_New.Text = "Região:"
        Me.Lbl_Regiao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Material_Almox_New
        '
        Me.Txt_Id_Material_Almox_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_New.Location = New System.Drawing.Point(73, 210)
        Me.Txt_Id_Material_Almox_New.MaxLength = 20
        Me.Txt_Id_Material_Almox_New.Name = "Txt_Id_Material_Almox_New"
        Me.Txt_Id_Material_Almox_New.ReadOnly = True
        Me.Txt_Id_Material_Almox_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_New.TabIndex = 44
        Me.Txt_Id_Material_Almox_New.TabStop = False
        Me.Txt_Id_Material_Almox_New.Text = "0"
        Me.Txt_Id_Material_Almox_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Regiao_New
        '
        Me.Txt_Id_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao_New.Location = New System.Drawing.Point(73, 60)
        Me.Txt_Id_Regiao_New.MaxLength = 20
        Me.Txt_Id_Regiao_New.Name = "Txt_Id_Regiao_New"
        Me.Txt_Id_Regiao_New.ReadOnly = True
        Me.Txt_Id_Regiao_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao_New.TabIndex = 11
        Me.Txt_Id_Regiao_New.TabStop = False
        Me.Txt_Id_Regiao_New.Text = "0"
        Me.Txt_Id_Regiao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Material_Almox_New
        '
        Me.Txt_Ds_Material_Almox_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_New.Enabled = False
        Me.Txt_Ds_Material_Almox_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_New.Location = New System.Drawing.Point(202, 210)
        Me.Txt_Ds_Material_Almox_New.MaxLength = 255
        Me.Txt_Ds_Material_Almox_New.Name = "Txt_Ds_Material_Almox_New"
        Me.Txt_Ds_Material_Almox_New.Size = New System.Drawing.Size(704, 23)
        Me.Txt_Ds_Material_Almox_New.TabIndex = 45
        '
        'Txt_Sg_Regiao_New
        '
        Me.Txt_Sg_Regiao_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao_New.Location = New System.Drawing.Point(202, 60)
        Me.Txt_Sg_Regiao_New.MaxLength = 2
        Me.Txt_Sg_Regiao_New.Name = "Txt_Sg_Regiao_New"
        Me.Txt_Sg_Regiao_New.ReadOnly = True
        Me.Txt_Sg_Regiao_New.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao_New.TabIndex = 12
        Me.Txt_Sg_Regiao_New.TabStop = False
        Me.Txt_Sg_Regiao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox_New
        '
        Me.Lbl_Material_Almox_New.AutoSize = True
        Me.Lbl_Material_Almox_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_New.Location = New System.Drawing.Point(6, 214)
        Me.Lbl_Material_Almox_New.Name = "Lbl_Material_Almox_New"
        Me.Lbl_Material_Almox_New.Size = New System.Drawing.Size(45, 15)
        Me.Lbl_Material_Almox_New.TabIndex = 43
        Me.Lbl_Material_Almox_New.Text = "Almox:"
        Me.Lbl_Material_Almox_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Regiao_New
        '
        Me.Txt_Ds_Regiao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao_New.Location = New System.Drawing.Point(234, 60)
        Me.Txt_Ds_Regiao_New.MaxLength = 255
        Me.Txt_Ds_Regiao_New.Name = "Txt_Ds_Regiao_New"
        Me.Txt_Ds_Regiao_New.ReadOnly = True
        Me.Txt_Ds_Regiao_New.Size = New System.Drawing.Size(338, 23)
        Me.Txt_Ds_Regiao_New.TabIndex = 13
        Me.Txt_Ds_Regiao_New.TabStop = False
        '
        'Lbl_Estrutura_Esforco_New
        '
        Me.Lbl_Estrutura_Esforco_New.AutoSize = True
        Me.Lbl_Estrutura_Esforco_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Esforco_New.Location = New System.Drawing.Point(6, 193)
        Me.Lbl_Estrutura_Esforco_New.Name = "Lbl_Estrutura_Esforco_New"
        Me.Lbl_Estrutura_Esforco_New.Size = New System.Drawing.Size(28, 15)
        Me.Lbl_Estrutura_Esforco_New.TabIndex = 39
        Me.Lbl_Estrutura_Esforco_New.Text = "Esf.:"
        Me.Lbl_Estrutura_Esforco_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Ponto_Notavel_New
        '
        Me.Txt_Sg_Ponto_Notavel_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Ponto_Notavel_New.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sg_Ponto_Notavel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel_New.Location = New System.Drawing.Point(288, 16)
        Me.Txt_Sg_Ponto_Notavel_New.MaxLength = 30
        Me.Txt_Sg_Ponto_Notavel_New.Name = "Txt_Sg_Ponto_Notavel_New"
        Me.Txt_Sg_Ponto_Notavel_New.ReadOnly = True
        Me.Txt_Sg_Ponto_Notavel_New.Size = New System.Drawing.Size(422, 23)
        Me.Txt_Sg_Ponto_Notavel_New.TabIndex = 5
        Me.Txt_Sg_Ponto_Notavel_New.TabStop = False
        '
        'Lbl_Estrutura_Altura_New
        '
        Me.Lbl_Estrutura_Altura_New.AutoSize = True
        Me.Lbl_Estrutura_Altura_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Altura_New.Location = New System.Drawing.Point(6, 172)
        Me.Lbl_Estrutura_Altura_New.Name = "Lbl_Estrutura_Altura_New"
        Me.Lbl_Estrutura_Altura_New.Size = New System.Drawing.Size(28, 15)
        Me.Lbl_Estrutura_Altura_New.TabIndex = 35
        Me.Lbl_Estrutura_Altura_New.Text = "Alt.:"
        Me.Lbl_Estrutura_Altura_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Sg_Ponto_Notavel_New
        '
        Me.Lbl_Sg_Ponto_Notavel_New.AutoSize = True
        Me.Lbl_Sg_Ponto_Notavel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sg_Ponto_Notavel_New.Location = New System.Drawing.Point(252, 20)
        Me.Lbl_Sg_Ponto_Notavel_New.Name = "Lbl_Sg_Ponto_Notavel_New"
        Me.Lbl_Sg_Ponto_Notavel_New.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Sg_Ponto_Notavel_New.TabIndex = 4
        Me.Lbl_Sg_Ponto_Notavel_New.Text = "Sigla:"
        Me.Lbl_Sg_Ponto_Notavel_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Estrutura_Material_New
        '
        Me.Lbl_Estrutura_Material_New.AutoSize = True
        Me.Lbl_Estrutura_Material_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Material_New.Location = New System.Drawing.Point(6, 151)
        Me.Lbl_Estrutura_Material_New.Name = "Lbl_Estrutura_Material_New"
        Me.Lbl_Estrutura_Material_New.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Estrutura_Material_New.TabIndex = 31
        Me.Lbl_Estrutura_Material_New.Text = "Mat.:"
        Me.Lbl_Estrutura_Material_New.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Lbl_Estrutura_Tipo_New
        '
        Me.Lbl_Estrutura_Tipo_New.AutoSize = True
        Me.Lbl_Estrutura_Tipo_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Tipo_New.Location = New System.Drawing.Point(6, 130)
        Me.Lbl_Estrutura_Tipo_New.Name = "Lbl_Estrutura_Tipo_New"
        Me.Lbl_Estrutura_Tipo_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Estrutura_Tipo_New.TabIndex = 27
        Me.Lbl_Estrutura_Tipo_New.Text = "Tipo:"
        Me.Lbl_Estrutura_Tipo_New.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Lbl_Caracteristica_New
        '
        Me.Lbl_Caracteristica_New.AutoSize = True
        Me.Lbl_Caracteristica_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Caracteristica_New.Location = New System.Drawing.Point(6, 108)
        Me.Lbl_Caracteristica_New.Name = "Lbl_Caracteristica_New"
        Me.Lbl_Caracteristica_New.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Caracteristica_New.TabIndex = 23
        Me.Lbl_Caracteristica_New.Text = "Carac.:"
        Me.Lbl_Caracteristica_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ponto_Notavel_New
        '
        Me.Txt_Ds_Ponto_Notavel_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Ponto_Notavel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Ponto_Notavel_New.Location = New System.Drawing.Point(73, 38)
        Me.Txt_Ds_Ponto_Notavel_New.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel_New.Name = "Txt_Ds_Ponto_Notavel_New"
        Me.Txt_Ds_Ponto_Notavel_New.ReadOnly = True
        Me.Txt_Ds_Ponto_Notavel_New.Size = New System.Drawing.Size(833, 23)
        Me.Txt_Ds_Ponto_Notavel_New.TabIndex = 9
        Me.Txt_Ds_Ponto_Notavel_New.TabStop = False
        '
        'Lbl_Ds_Ponto_Notavel_New
        '
        Me.Lbl_Ds_Ponto_Notavel_New.AutoSize = True
        Me.Lbl_Ds_Ponto_Notavel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Ponto_Notavel_New.Location = New System.Drawing.Point(6, 42)
        Me.Lbl_Ds_Ponto_Notavel_New.Name = "Lbl_Ds_Ponto_Notavel_New"
        Me.Lbl_Ds_Ponto_Notavel_New.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Ponto_Notavel_New.TabIndex = 8
        Me.Lbl_Ds_Ponto_Notavel_New.Text = "Descrição:"
        Me.Lbl_Ds_Ponto_Notavel_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Ponto_Notavel_New
        '
        Me.Txt_Id_Ponto_Notavel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel_New.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Ponto_Notavel_New.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel_New.Name = "Txt_Id_Ponto_Notavel_New"
        Me.Txt_Id_Ponto_Notavel_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Ponto_Notavel_New.TabIndex = 1
        Me.Txt_Id_Ponto_Notavel_New.Text = "0"
        Me.Txt_Id_Ponto_Notavel_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Ponto_Notavel_New
        '
        Me.Lbl_Id_Ponto_Notavel_New.AutoSize = True
        Me.Lbl_Id_Ponto_Notavel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Ponto_Notavel_New.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Ponto_Notavel_New.Name = "Lbl_Id_Ponto_Notavel_New"
        Me.Lbl_Id_Ponto_Notavel_New.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Ponto_Notavel_New.TabIndex = 0
        Me.Lbl_Id_Ponto_Notavel_New.Text = "Código:"
        Me.Lbl_Id_Ponto_Notavel_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Saida
        '
        Me.Lbl_Saida.AutoSize = True
        Me.Lbl_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Saida.Location = New System.Drawing.Point(6, 7)
        Me.Lbl_Saida.Name = "Lbl_Saida"
        Me.Lbl_Saida.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Saida.TabIndex = 0
        Me.Lbl_Saida.Text = "Req.:"
        Me.Lbl_Saida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Saida_Almox
        '
        Me.Txt_Ds_Saida_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Saida_Almox.Location = New System.Drawing.Point(249, 3)
        Me.Txt_Ds_Saida_Almox.MaxLength = 255
        Me.Txt_Ds_Saida_Almox.Name = "Txt_Ds_Saida_Almox"
        Me.Txt_Ds_Saida_Almox.ReadOnly = True
        Me.Txt_Ds_Saida_Almox.Size = New System.Drawing.Size(683, 23)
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
        'Btn_Localiza_Outra_Saida
        '
        Me.Btn_Localiza_Outra_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outra_Saida.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Localiza_Outra_Saida.Image = My.Resources.Resources._22
        Me.Btn_Localiza_Outra_Saida.Location = New System.Drawing.Point(184, 3)
        Me.Btn_Localiza_Outra_Saida.Name = "Btn_Localiza_Outra_Saida"
        Me.Btn_Localiza_Outra_Saida.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outra_Saida.TabIndex = 2
        Me.Btn_Localiza_Outra_Saida.UseVisualStyleBackColor = True
        '
        'Gbx_Tipo_Pnt_Causas
        '
        Me.Gbx_Tipo_Pnt_Causas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.Gbx_Tipo_Pnt_Causas.Location = New System.Drawing.Point(6, 396)
        Me.Gbx_Tipo_Pnt_Causas.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Gbx_Tipo_Pnt_Causas.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Causas.Name = "Gbx_Tipo_Pnt_Causas"
        Me.Gbx_Tipo_Pnt_Causas.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Causas.TabIndex = 4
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
        'Txt_Sg_Tipo_Pnt_Causas
        '
        Me.Txt_Sg_Tipo_Pnt_Causas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Pnt_Causas.Location = New System.Drawing.Point(344, 16)
        Me.Txt_Sg_Tipo_Pnt_Causas.MaxLength = 3
        Me.Txt_Sg_Tipo_Pnt_Causas.Name = "Txt_Sg_Tipo_Pnt_Causas"
        Me.Txt_Sg_Tipo_Pnt_Causas.ReadOnly = True
        Me.Txt_Sg_Tipo_Pnt_Causas.Size = New System.Drawing.Size(36, 23)
    End Sub
End Class
