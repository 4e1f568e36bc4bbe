Partial Class Frm_Movimento_Eq_Seccionador_Dmv
    Inherits System.Windows.Forms.Form

    'Observação: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Txt_Ds_Tipo_Pnt_Causas
        '
        Txt_Ds_Tipo_Pnt_Causas.ReadOnly = True
        Txt_Ds_Tipo_Pnt_Causas.Size = New System.Drawing.Size(451, 23)
        Txt_Ds_Tipo_Pnt_Causas.TabIndex = 9
        Txt_Ds_Tipo_Pnt_Causas.TabStop = False
        '
        'Btn_Localiza_Tipo_Pnt_Causas
        '
        Btn_Localiza_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Tipo_Pnt_Causas.Image = My.Resources.Resources.search1
        Btn_Localiza_Tipo_Pnt_Causas.Location = New System.Drawing.Point(205, 16)
        Btn_Localiza_Tipo_Pnt_Causas.Name = "Btn_Localiza_Tipo_Pnt_Causas"
        Btn_Localiza_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Tipo_Pnt_Causas.TabIndex = 2
        Btn_Localiza_Tipo_Pnt_Causas.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Tipo_Pnt_Causas, "Localiza")
        Btn_Localiza_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Pnt_Causas
        '
        Txt_Id_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Pnt_Causas.Location = New System.Drawing.Point(73, 16)
        Txt_Id_Tipo_Pnt_Causas.MaxLength = 20
        Txt_Id_Tipo_Pnt_Causas.Name = "Txt_Id_Tipo_Pnt_Causas"
        Txt_Id_Tipo_Pnt_Causas.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Pnt_Causas.TabIndex = 1
        Txt_Id_Tipo_Pnt_Causas.Text = "0"
        Txt_Id_Tipo_Pnt_Causas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox1
        '
        CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CheckBox1.AutoSize = True
        CheckBox1.Location = New System.Drawing.Point(836, 19)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New System.Drawing.Size(70, 19)
        CheckBox1.TabIndex = 10
        CheckBox1.TabStop = False
        CheckBox1.Text = "Desativa"
        CheckBox1.UseVisualStyleBackColor = True
        '
        'Gbx_Eq_Seccionador_Instalar
        '
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Dt_Instalacao_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Lbl_Dt_Instalacao_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Dt_Retirado_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Lbl_Dt_Retirado_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Sg_Situacao_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Sg_Proprietario_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Ds_Proprietario_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Id_Proprietario_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Lbl_Proprietario_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Id_Posicao_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Sg_Posicao_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Lbl_Posicao_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Ds_Posicao_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Id_Situacao_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Lbl_Situacao_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Ds_Situacao_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Nr_Serie_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Lbl_Nr_Serie_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Lbl_Saida)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Ds_Saida_Almox)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Id_Saida_Almox)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Pat_Det_Sub_Ordem_Bd_Vida_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Lbl_Pat_Det_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Id_Pat_Det_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Pat_Det_Cod_Ordem_Bd_Vida_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Lbl_Regiao_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Id_Regiao_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Sg_Regiao_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Ds_Regiao_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Lbl_Dt_Instalacao)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Dtp_Dt_Instalacao)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Ds_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Lbl_Ds_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Txt_Id_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Lbl_Id_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Btn_Cadastro_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Btn_Localiza_Eq_Seccionador_New)
        Gbx_Eq_Seccionador_Instalar.Controls.Add(Btn_Localiza_Outra_Saida)
        Gbx_Eq_Seccionador_Instalar.Location = New System.Drawing.Point(6, 477)
        Gbx_Eq_Seccionador_Instalar.MinimumSize = New System.Drawing.Size(912, 212)
        Gbx_Eq_Seccionador_Instalar.Name = "Gbx_Eq_Seccionador_Instalar"
        Gbx_Eq_Seccionador_Instalar.Size = New System.Drawing.Size(912, 212)
        Gbx_Eq_Seccionador_Instalar.TabIndex = 6
        Gbx_Eq_Seccionador_Instalar.TabStop = False
        Gbx_Eq_Seccionador_Instalar.Text = "Equipamento Seccionador - Instalar"
        '
        'Txt_Dt_Instalacao_New
        '
        Txt_Dt_Instalacao_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Dt_Instalacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Dt_Instalacao_New.Location = New System.Drawing.Point(834, 64)
        Txt_Dt_Instalacao_New.MaxLength = 255
        Txt_Dt_Instalacao_New.Name = "Txt_Dt_Instalacao_New"
        Txt_Dt_Instalacao_New.ReadOnly = True
        Txt_Dt_Instalacao_New.Size = New System.Drawing.Size(72, 23)
        Txt_Dt_Instalacao_New.TabIndex = 17
        Txt_Dt_Instalacao_New.TabStop = False
        Txt_Dt_Instalacao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Instalacao_New
        '
        Lbl_Dt_Instalacao_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Dt_Instalacao_New.AutoSize = True
        Lbl_Dt_Instalacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Dt_Instalacao_New.Location = New System.Drawing.Point(747, 68)
        Lbl_Dt_Instalacao_New.Name = "Lbl_Dt_Instalacao_New"
        Lbl_Dt_Instalacao_New.Size = New System.Drawing.Size(81, 15)
        Lbl_Dt_Instalacao_New.TabIndex = 16
        Lbl_Dt_Instalacao_New.Text = "Últ.Instalação:"
        Lbl_Dt_Instalacao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Dt_Retirado_New
        '
        Txt_Dt_Retirado_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Dt_Retirado_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Dt_Retirado_New.Location = New System.Drawing.Point(655, 64)
        Txt_Dt_Retirado_New.MaxLength = 255
        Txt_Dt_Retirado_New.Name = "Txt_Dt_Retirado_New"
        Txt_Dt_Retirado_New.ReadOnly = True
        Txt_Dt_Retirado_New.Size = New System.Drawing.Size(72, 23)
        Txt_Dt_Retirado_New.TabIndex = 15
        Txt_Dt_Retirado_New.TabStop = False
        Txt_Dt_Retirado_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Retirado_New
        '
        Lbl_Dt_Retirado_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Dt_Retirado_New.AutoSize = True
        Lbl_Dt_Retirado_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Dt_Retirado_New.Location = New System.Drawing.Point(578, 68)
        Lbl_Dt_Retirado_New.Name = "Lbl_Dt_Retirado_New"
        Lbl_Dt_Retirado_New.Size = New System.Drawing.Size(71, 15)
        Lbl_Dt_Retirado_New.TabIndex = 14
        Lbl_Dt_Retirado_New.Text = "Últ.Retirada:"
        Lbl_Dt_Retirado_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Situacao_Eq_Seccionador_New
        '
        Txt_Sg_Situacao_Eq_Seccionador_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Situacao_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Situacao_Eq_Seccionador_New.Location = New System.Drawing.Point(204, 136)
        Txt_Sg_Situacao_Eq_Seccionador_New.MaxLength = 2
        Txt_Sg_Situacao_Eq_Seccionador_New.Name = "Txt_Sg_Situacao_Eq_Seccionador_New"
        Txt_Sg_Situacao_Eq_Seccionador_New.ReadOnly = True
        Txt_Sg_Situacao_Eq_Seccionador_New.Size = New System.Drawing.Size(33, 23)
        Txt_Sg_Situacao_Eq_Seccionador_New.TabIndex = 29
        Txt_Sg_Situacao_Eq_Seccionador_New.TabStop = False
        Txt_Sg_Situacao_Eq_Seccionador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New
        '
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(204, 88)
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.MaxLength = 10
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New"
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.ReadOnly = True
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(33, 23)
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TabIndex = 20
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TabStop = False
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Proprietario_New
        '
        Txt_Sg_Proprietario_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Proprietario_New.Enabled = False
        Txt_Sg_Proprietario_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Proprietario_New.Location = New System.Drawing.Point(204, 184)
        Txt_Sg_Proprietario_New.MaxLength = 2
        Txt_Sg_Proprietario_New.Name = "Txt_Sg_Proprietario_New"
        Txt_Sg_Proprietario_New.ReadOnly = True
        Txt_Sg_Proprietario_New.Size = New System.Drawing.Size(33, 23)
        Txt_Sg_Proprietario_New.TabIndex = 37
        Txt_Sg_Proprietario_New.TabStop = False
        Txt_Sg_Proprietario_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Proprietario_New
        '
        Txt_Ds_Proprietario_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Proprietario_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Proprietario_New.Enabled = False
        Txt_Ds_Proprietario_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Proprietario_New.Location = New System.Drawing.Point(238, 184)
        Txt_Ds_Proprietario_New.MaxLength = 255
        Txt_Ds_Proprietario_New.Name = "Txt_Ds_Proprietario_New"
        Txt_Ds_Proprietario_New.ReadOnly = True
        Txt_Ds_Proprietario_New.Size = New System.Drawing.Size(668, 23)
        Txt_Ds_Proprietario_New.TabIndex = 38
        Txt_Ds_Proprietario_New.TabStop = False
        '
        'Txt_Id_Proprietario_New
        '
        Txt_Id_Proprietario_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Proprietario_New.Location = New System.Drawing.Point(73, 184)
        Txt_Id_Proprietario_New.MaxLength = 20
        Txt_Id_Proprietario_New.Name = "Txt_Id_Proprietario_New"
        Txt_Id_Proprietario_New.ReadOnly = True
        Txt_Id_Proprietario_New.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Proprietario_New.TabIndex = 36
        Txt_Id_Proprietario_New.TabStop = False
        Txt_Id_Proprietario_New.Text = "0"
        Txt_Id_Proprietario_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Proprietario_New
        '
        Lbl_Proprietario_New.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Proprietario_New.AutoSize = True
        Lbl_Proprietario_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Proprietario_New.Location = New System.Drawing.Point(6, 187)
        Lbl_Proprietario_New.Name = "Lbl_Proprietario_New"
        Lbl_Proprietario_New.Size = New System.Drawing.Size(55, 15)
        Lbl_Proprietario_New.TabIndex = 35
        Lbl_Proprietario_New.Text = "Propriet.:"
        Lbl_Proprietario_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Posicao_Eq_Seccionador_New
        '
        Txt_Id_Posicao_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Posicao_Eq_Seccionador_New.Location = New System.Drawing.Point(73, 160)
        Txt_Id_Posicao_Eq_Seccionador_New.MaxLength = 20
        Txt_Id_Posicao_Eq_Seccionador_New.Name = "Txt_Id_Posicao_Eq_Seccionador_New"
        Txt_Id_Posicao_Eq_Seccionador_New.ReadOnly = True
        Txt_Id_Posicao_Eq_Seccionador_New.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Posicao_Eq_Seccionador_New.TabIndex = 32
        Txt_Id_Posicao_Eq_Seccionador_New.TabStop = False
        Txt_Id_Posicao_Eq_Seccionador_New.Text = "0"
        Txt_Id_Posicao_Eq_Seccionador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Posicao_Eq_Seccionador_New
        '
        Txt_Sg_Posicao_Eq_Seccionador_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Posicao_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Posicao_Eq_Seccionador_New.Location = New System.Drawing.Point(204, 160)
        Txt_Sg_Posicao_Eq_Seccionador_New.MaxLength = 2
        Txt_Sg_Posicao_Eq_Seccionador_New.Name = "Txt_Sg_Posicao_Eq_Seccionador_New"
        Txt_Sg_Posicao_Eq_Seccionador_New.ReadOnly = True
        Txt_Sg_Posicao_Eq_Seccionador_New.Size = New System.Drawing.Size(33, 23)
        Txt_Sg_Posicao_Eq_Seccionador_New.TabIndex = 33
        Txt_Sg_Posicao_Eq_Seccionador_New.TabStop = False
        Txt_Sg_Posicao_Eq_Seccionador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Posicao_Eq_Seccionador_New
        '
        Lbl_Posicao_Eq_Seccionador_New.AutoSize = True
        Lbl_Posicao_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Posicao_Eq_Seccionador_New.Location = New System.Drawing.Point(6, 164)
        Lbl_Posicao_Eq_Seccionador_New.Name = "Lbl_Posicao_Eq_Seccionador_New"
        Lbl_Posicao_Eq_Seccionador_New.Size = New System.Drawing.Size(51, 15)
        Lbl_Posicao_Eq_Seccionador_New.TabIndex = 31
        Lbl_Posicao_Eq_Seccionador_New.Text = "Posição:"
        Lbl_Posicao_Eq_Seccionador_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Posicao_Eq_Seccionador_New
        '
        Txt_Ds_Posicao_Eq_Seccionador_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Posicao_Eq_Seccionador_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Posicao_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Posicao_Eq_Seccionador_New.Location = New System.Drawing.Point(238, 160)
        Txt_Ds_Posicao_Eq_Seccionador_New.MaxLength = 255
        Txt_Ds_Posicao_Eq_Seccionador_New.Name = "Txt_Ds_Posicao_Eq_Seccionador_New"
        Txt_Ds_Posicao_Eq_Seccionador_New.ReadOnly = True
        Txt_Ds_Posicao_Eq_Seccionador_New.Size = New System.Drawing.Size(668, 23)
        Txt_Ds_Posicao_Eq_Seccionador_New.TabIndex = 34
        Txt_Ds_Posicao_Eq_Seccionador_New.TabStop = False
        '
        'Txt_Id_Situacao_Eq_Seccionador_New
        '
        Txt_Id_Situacao_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Situacao_Eq_Seccionador_New.Location = New System.Drawing.Point(73, 136)
        Txt_Id_Situacao_Eq_Seccionador_New.MaxLength = 20
        Txt_Id_Situacao_Eq_Seccionador_New.Name = "Txt_Id_Situacao_Eq_Seccionador_New"
        Txt_Id_Situacao_Eq_Seccionador_New.ReadOnly = True
        Txt_Id_Situacao_Eq_Seccionador_New.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Situacao_Eq_Seccionador_New.TabIndex = 28
        Txt_Id_Situacao_Eq_Seccionador_New.TabStop = False
        Txt_Id_Situacao_Eq_Seccionador_New.Text = "0"
        Txt_Id_Situacao_Eq_Seccionador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Situacao_Eq_Seccionador_New
        '
        Lbl_Situacao_Eq_Seccionador_New.AutoSize = True
        Lbl_Situacao_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Situacao_Eq_Seccionador_New.Location = New System.Drawing.Point(6, 140)
        Lbl_Situacao_Eq_Seccionador_New.Name = "Lbl_Situacao_Eq_Seccionador_New"
        Lbl_Situacao_Eq_Seccionador_New.Size = New System.Drawing.Size(55, 15)
        Lbl_Situacao_Eq_Seccionador_New.TabIndex = 27
        Lbl_Situacao_Eq_Seccionador_New.Text = "Situação:"
        Lbl_Situacao_Eq_Seccionador_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Eq_Seccionador_New
        '
        Txt_Ds_Situacao_Eq_Seccionador_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Situacao_Eq_Seccionador_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Situacao_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Situacao_Eq_Seccionador_New.Location = New System.Drawing.Point(238, 136)
        Txt_Ds_Situacao_Eq_Seccionador_New.MaxLength = 255
        Txt_Ds_Situacao_Eq_Seccionador_New.Name = "Txt_Ds_Situacao_Eq_Seccionador_New"
        Txt_Ds_Situacao_Eq_Seccionador_New.ReadOnly = True
        Txt_Ds_Situacao_Eq_Seccionador_New.Size = New System.Drawing.Size(668, 23)
        Txt_Ds_Situacao_Eq_Seccionador_New.TabIndex = 30
        Txt_Ds_Situacao_Eq_Seccionador_New.TabStop = False
        '
        'Txt_Nr_Serie_New
        '
        Txt_Nr_Serie_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Nr_Serie_New.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Txt_Nr_Serie_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Nr_Serie_New.Location = New System.Drawing.Point(321, 16)
        Txt_Nr_Serie_New.MaxLength = 50
        Txt_Nr_Serie_New.Name = "Txt_Nr_Serie_New"
        Txt_Nr_Serie_New.ReadOnly = True
        Txt_Nr_Serie_New.Size = New System.Drawing.Size(389, 23)
        Txt_Nr_Serie_New.TabIndex = 5
        Txt_Nr_Serie_New.TabStop = False
        '
        'Lbl_Nr_Serie_New
        '
        Lbl_Nr_Serie_New.AutoSize = True
        Lbl_Nr_Serie_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Nr_Serie_New.Location = New System.Drawing.Point(261, 20)
        Lbl_Nr_Serie_New.Name = "Lbl_Nr_Serie_New"
        Lbl_Nr_Serie_New.Size = New System.Drawing.Size(54, 15)
        Lbl_Nr_Serie_New.TabIndex = 4
        Lbl_Nr_Serie_New.Text = "Número:"
        Lbl_Nr_Serie_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Saida
        '
        Lbl_Saida.AutoSize = True
        Lbl_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Saida.Location = New System.Drawing.Point(6, 116)
        Lbl_Saida.Name = "Lbl_Saida"
        Lbl_Saida.Size = New System.Drawing.Size(67, 15)
        Lbl_Saida.TabIndex = 23
        Lbl_Saida.Text = "Requisição:"
        Lbl_Saida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Saida_Almox
        '
        Txt_Ds_Saida_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Saida_Almox.Location = New System.Drawing.Point(238, 112)
        Txt_Ds_Saida_Almox.MaxLength = 255
        Txt_Ds_Saida_Almox.Name = "Txt_Ds_Saida_Almox"
        Txt_Ds_Saida_Almox.ReadOnly = True
        Txt_Ds_Saida_Almox.Size = New System.Drawing.Size(668, 23)
        Txt_Ds_Saida_Almox.TabIndex = 26
        Txt_Ds_Saida_Almox.TabStop = False
        '
        'Txt_Id_Saida_Almox
        '
        Txt_Id_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Saida_Almox.Location = New System.Drawing.Point(73, 112)
        Txt_Id_Saida_Almox.MaxLength = 20
        Txt_Id_Saida_Almox.Name = "Txt_Id_Saida_Almox"
        Txt_Id_Saida_Almox.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Saida_Almox.TabIndex = 24
        Txt_Id_Saida_Almox.Text = "0"
        Txt_Id_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_New
        '
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(375, 88)
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.MaxLength = 255
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_New"
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.ReadOnly = True
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(531, 23)
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.TabIndex = 22
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.TabStop = False
        '
        'Lbl_Pat_Det_New
        '
        Lbl_Pat_Det_New.AutoSize = True
        Lbl_Pat_Det_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Pat_Det_New.Location = New System.Drawing.Point(6, 93)
        Lbl_Pat_Det_New.Name = "Lbl_Pat_Det_New"
        Lbl_Pat_Det_New.Size = New System.Drawing.Size(33, 15)
        Lbl_Pat_Det_New.TabIndex = 18
        Lbl_Pat_Det_New.Text = "Vida:"
        Lbl_Pat_Det_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat_Det_New
        '
        Txt_Id_Pat_Det_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Pat_Det_New.Location = New System.Drawing.Point(73, 88)
        Txt_Id_Pat_Det_New.MaxLength = 20
        Txt_Id_Pat_Det_New.Name = "Txt_Id_Pat_Det_New"
        Txt_Id_Pat_Det_New.ReadOnly = True
        Txt_Id_Pat_Det_New.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Pat_Det_New.TabIndex = 19
        Txt_Id_Pat_Det_New.TabStop = False
        Txt_Id_Pat_Det_New.Text = "0"
        Txt_Id_Pat_Det_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_New
        '
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(238, 88)
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.MaxLength = 255
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_New"
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.ReadOnly = True
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(136, 23)
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabIndex = 21
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabStop = False
        '
        'Lbl_Regiao_New
        '
        Lbl_Regiao_New.AutoSize = True
        Lbl_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Regiao_New.Location = New System.Drawing.Point(6, 68)
        Lbl_Regiao_New.Name = "Lbl_Regiao_New"
        Lbl_Regiao_New.Size = New System.Drawing.Size(46, 15)
        Lbl_Regiao_New.TabIndex = 10
        Lbl_Regiao_New.Text = "Região:"
        Lbl_Regiao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Regiao_New
        '
        Txt_Id_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Regiao_New.Location = New System.Drawing.Point(73, 64)
        Txt_Id_Regiao_New.MaxLength = 20
        Txt_Id_Regiao_New.Name = "Txt_Id_Regiao_New"
        Txt_Id_Regiao_New.ReadOnly = True
        Txt_Id_Regiao_New.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Regiao_New.TabIndex = 11
        Txt_Id_Regiao_New.TabStop = False
        Txt_Id_Regiao_New.Text = "0"
        Txt_Id_Regiao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Regiao_New
        '
        Txt_Sg_Regiao_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Regiao_New.Location = New System.Drawing.Point(204, 64)
        Txt_Sg_Regiao_New.MaxLength = 2
        Txt_Sg_Regiao_New.Name = "Txt_Sg_Regiao_New"
        Txt_Sg_Regiao_New.ReadOnly = True
        Txt_Sg_Regiao_New.Size = New System.Drawing.Size(33, 23)
        Txt_Sg_Regiao_New.TabIndex = 12
        Txt_Sg_Regiao_New.TabStop = False
        Txt_Sg_Regiao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Regiao_New
        '
        Txt_Ds_Regiao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Regiao_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Regiao_New.Location = New System.Drawing.Point(238, 64)
        Txt_Ds_Regiao_New.MaxLength = 255
        Txt_Ds_Regiao_New.Name = "Txt_Ds_Regiao_New"
        Txt_Ds_Regiao_New.ReadOnly = True
        Txt_Ds_Regiao_New.Size = New System.Drawing.Size(338, 23)
        Txt_Ds_Regiao_New.TabIndex = 13
        Txt_Ds_Regiao_New.TabStop = False
        '
        'Lbl_Dt_Instalacao
        '
        Lbl_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Dt_Instalacao.AutoSize = True
        Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Dt_Instalacao.Location = New System.Drawing.Point(727, 20)
        Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Lbl_Dt_Instalacao.Size = New System.Drawing.Size(78, 15)
        Lbl_Dt_Instalacao.TabIndex = 6
        Lbl_Dt_Instalacao.Text = "Instalado em:"
        Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Instalacao
        '
        Dtp_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Dtp_Dt_Instalacao.Location = New System.Drawing.Point(811, 16)
        Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Dtp_Dt_Instalacao.TabIndex = 7
        '
        'Txt_Ds_Eq_Seccionador_New
        '
        Txt_Ds_Eq_Seccionador_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Eq_Seccionador_New.Location = New System.Drawing.Point(73, 40)
        Txt_Ds_Eq_Seccionador_New.MaxLength = 255
        Txt_Ds_Eq_Seccionador_New.Name = "Txt_Ds_Eq_Seccionador_New"
        Txt_Ds_Eq_Seccionador_New.ReadOnly = True
        Txt_Ds_Eq_Seccionador_New.Size = New System.Drawing.Size(833, 23)
        Txt_Ds_Eq_Seccionador_New.TabIndex = 9
        Txt_Ds_Eq_Seccionador_New.TabStop = False
        '
        'Lbl_Ds_Eq_Seccionador_New
        '
        Lbl_Ds_Eq_Seccionador_New.AutoSize = True
        Lbl_Ds_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Ds_Eq_Seccionador_New.Location = New System.Drawing.Point(6, 44)
        Lbl_Ds_Eq_Seccionador_New.Name = "Lbl_Ds_Eq_Seccionador_New"
        Lbl_Ds_Eq_Seccionador_New.Size = New System.Drawing.Size(61, 15)
        Lbl_Ds_Eq_Seccionador_New.TabIndex = 8
        Lbl_Ds_Eq_Seccionador_New.Text = "Descrição:"
        Lbl_Ds_Eq_Seccionador_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Eq_Seccionador_New
        '
        Txt_Id_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Eq_Seccionador_New.Location = New System.Drawing.Point(73, 16)
        Txt_Id_Eq_Seccionador_New.MaxLength = 20
        Txt_Id_Eq_Seccionador_New.Name = "Txt_Id_Eq_Seccionador_New"
        Txt_Id_Eq_Seccionador_New.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Eq_Seccionador_New.TabIndex = 1
        Txt_Id_Eq_Seccionador_New.TabStop = False
        Txt_Id_Eq_Seccionador_New.Text = "0"
        Txt_Id_Eq_Seccionador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Eq_Seccionador_New
        '
        Lbl_Id_Eq_Seccionador_New.AutoSize = True
        Lbl_Id_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Id_Eq_Seccionador_New.Location = New System.Drawing.Point(6, 20)
        Lbl_Id_Eq_Seccionador_New.Name = "Lbl_Id_Eq_Seccionador_New"
        Lbl_Id_Eq_Seccionador_New.Size = New System.Drawing.Size(49, 15)
        Lbl_Id_Eq_Seccionador_New.TabIndex = 0
        Lbl_Id_Eq_Seccionador_New.Text = "Código:"
        Lbl_Id_Eq_Seccionador_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Cadastro_Eq_Seccionador_New
        '
        Btn_Cadastro_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Cadastro_Eq_Seccionador_New.Image = My.Resources.Resources.add1
        Btn_Cadastro_Eq_Seccionador_New.Location = New System.Drawing.Point(228, 15)
        Btn_Cadastro_Eq_Seccionador_New.Name = "Btn_Cadastro_Eq_Seccionador_New"
        Btn_Cadastro_Eq_Seccionador_New.Size = New System.Drawing.Size(23, 23)
        Btn_Cadastro_Eq_Seccionador_New.TabIndex = 3
        Btn_Cadastro_Eq_Seccionador_New.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Eq_Seccionador_New, "Cadastro")
        Btn_Cadastro_Eq_Seccionador_New.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Eq_Seccionador_New
        '
        Btn_Localiza_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Eq_Seccionador_New.Image = My.Resources.Resources.search1
        Btn_Localiza_Eq_Seccionador_New.Location = New System.Drawing.Point(205, 15)
        Btn_Localiza_Eq_Seccionador_New.Name = "Btn_Localiza_Eq_Seccionador_New"
        Btn_Localiza_Eq_Seccionador_New.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Eq_Seccionador_New.TabIndex = 2
        Btn_Localiza_Eq_Seccionador_New.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Eq_Seccionador_New, "Localiza")
        Btn_Localiza_Eq_Seccionador_New.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Outra_Saida
        '
        Btn_Localiza_Outra_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Outra_Saida.Image = My.Resources.Resources._22
        Btn_Localiza_Outra_Saida.Location = New System.Drawing.Point(205, 112)
        Btn_Localiza_Outra_Saida.Name = "Btn_Localiza_Outra_Saida"
        Btn_Localiza_Outra_Saida.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Outra_Saida.TabIndex = 25
        Btn_Localiza_Outra_Saida.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Outra_Saida, "Localiza Outro Laudo")
        Btn_Localiza_Outra_Saida.UseVisualStyleBackColor = True
        '
        'Tcl_Dados_Tpg_Almoxarifado
        '
        Tcl_Dados_Tpg_Almoxarifado.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Gbx_Saida_Almox)
        Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Gbx_Eq_Seccionador_New)
        Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Gbx_Laudo_Almox)
        Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Gbx_Eq_Seccionador_Old)
        Tcl_Dados_Tpg_Almoxarifado.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_Almoxarifado.Name = "Tcl_Dados_Tpg_Almoxarifado"
        Tcl_Dados_Tpg_Almoxarifado.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_Almoxarifado.Size = New System.Drawing.Size(940, 561)
        Tcl_Dados_Tpg_Almoxarifado.TabIndex = 1
        Tcl_Dados_Tpg_Almoxarifado.Text = "Almoxarifado"
        '
        'Gbx_Laudo_Almox
        '
        Gbx_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Gbx_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Gbx_Laudo_Almox.Controls.Add(Dwg_Laudo_Det_Almox)
        Gbx_Laudo_Almox.Controls.Add(Txt_Id_Ordem_Laudo_Almox)
        Gbx_Laudo_Almox.Controls.Add(Lbl_Tipo_Ordem_Laudo_Almox)
        Gbx_Laudo_Almox.Controls.Add(Lbl_Sub_Ordem_Laudo_Almox)
        Gbx_Laudo_Almox.Controls.Add(Lbl_Ordem_Laudo_Almox)
        Gbx_Laudo_Almox.Controls.Add(Txt_Sub_Ordem_Laudo_Almox)
        Gbx_Laudo_Almox.Controls.Add(Txt_Tipo_Ordem_Laudo_Almox)
        Gbx_Laudo_Almox.Controls.Add(Txt_Ordem_Laudo_Almox)
        Gbx_Laudo_Almox.Controls.Add(Txt_Data_Apontamento_Laudo_Almox)
        Gbx_Laudo_Almox.Controls.Add(Lbl_Data_Apontamento_Laudo_Almox)
        Gbx_Laudo_Almox.Controls.Add(Txt_Data_Laudo_Almox)
        Gbx_Laudo_Almox.Controls.Add(Lbl_Data_Laudo_Almox)
        Gbx_Laudo_Almox.ForeColor = System.Drawing.Color.Red
        Gbx_Laudo_Almox.Location = New System.Drawing.Point(6, 128)
        Gbx_Laudo_Almox.Name = "Gbx_Laudo_Almox"
        Gbx_Laudo_Almox.Size = New System.Drawing.Size(928, 148)
        Gbx_Laudo_Almox.TabIndex = 1
        Gbx_Laudo_Almox.TabStop = False
        Gbx_Laudo_Almox.Text = "Laudo"
        '
        'Dwg_Laudo_Det_Almox
        '
        Dwg_Laudo_Det_Almox.AllowUserToAddRows = False
        Dwg_Laudo_Det_Almox.AllowUserToDeleteRows = False
        Dwg_Laudo_Det_Almox.AllowUserToOrderColumns = True
        Dwg_Laudo_Det_Almox.AllowUserToResizeRows = False
        Dwg_Laudo_Det_Almox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dwg_Laudo_Det_Almox.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dwg_Laudo_Det_Almox.EnableHeadersVisualStyles = False
        Dwg_Laudo_Det_Almox.Location = New System.Drawing.Point(7, 45)
        Dwg_Laudo_Det_Almox.MultiSelect = False
        Dwg_Laudo_Det_Almox.Name = "Dwg_Laudo_Det_Almox"
        Dwg_Laudo_Det_Almox.ReadOnly = True
        Dwg_Laudo_Det_Almox.RowHeadersVisible = False
        Dwg_Laudo_Det_Almox.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Dwg_Laudo_Det_Almox.ShowCellErrors = False
        Dwg_Laudo_Det_Almox.ShowCellToolTips = False
        Dwg_Laudo_Det_Almox.ShowEditingIcon = False
        Dwg_Laudo_Det_Almox.ShowRowErrors = False
        Dwg_Laudo_Det_Almox.Size = New System.Drawing.Size(913, 97)
        Dwg_Laudo_Det_Almox.TabIndex = 11
        '
        'Txt_Id_Ordem_Laudo_Almox
        '
        Txt_Id_Ordem_Laudo_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Id_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Txt_Id_Ordem_Laudo_Almox.Location = New System.Drawing.Point(893, 16)
        Txt_Id_Ordem_Laudo_Almox.MaxLength = 20
        Txt_Id_Ordem_Laudo_Almox.Name = "Txt_Id_Ordem_Laudo_Almox"
        Txt_Id_Ordem_Laudo_Almox.ReadOnly = True
        Txt_Id_Ordem_Laudo_Almox.Size = New System.Drawing.Size(27, 23)
        Txt_Id_Ordem_Laudo_Almox.TabIndex = 10
        Txt_Id_Ordem_Laudo_Almox.TabStop = False
        Txt_Id_Ordem_Laudo_Almox.Text = "0"
        Txt_Id_Ordem_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Id_Ordem_Laudo_Almox.Visible = False
        '
        'Lbl_Tipo_Ordem_Laudo_Almox
        '
        Lbl_Tipo_Ordem_Laudo_Almox.AutoSize = True
        Lbl_Tipo_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Lbl_Tipo_Ordem_Laudo_Almox.Location = New System.Drawing.Point(677, 20)
        Lbl_Tipo_Ordem_Laudo_Almox.Name = "Lbl_Tipo_Ordem_Laudo_Almox"
        Lbl_Tipo_Ordem_Laudo_Almox.Size = New System.Drawing.Size(33, 15)
        Lbl_Tipo_Ordem_Laudo_Almox.TabIndex = 8
        Lbl_Tipo_Ordem_Laudo_Almox.Text = "Tipo:"
        Lbl_Tipo_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Sub_Ordem_Laudo_Almox
        '
        Lbl_Sub_Ordem_Laudo_Almox.AutoSize = True
        Lbl_Sub_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Sub_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Lbl_Sub_Ordem_Laudo_Almox.Location = New System.Drawing.Point(457, 20)
        Lbl_Sub_Ordem_Laudo_Almox.Name = "Lbl_Sub_Ordem_Laudo_Almox"
        Lbl_Sub_Ordem_Laudo_Almox.Size = New System.Drawing.Size(72, 15)
        Lbl_Sub_Ordem_Laudo_Almox.TabIndex = 6
        Lbl_Sub_Ordem_Laudo_Almox.Text = "Sub-Ordem:"
        Lbl_Sub_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ordem_Laudo_Almox
        '
        Lbl_Ordem_Laudo_Almox.AutoSize = True
        Lbl_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Lbl_Ordem_Laudo_Almox.Location = New System.Drawing.Point(262, 20)
        Lbl_Ordem_Laudo_Almox.Name = "Lbl_Ordem_Laudo_Almox"
        Lbl_Ordem_Laudo_Almox.Size = New System.Drawing.Size(47, 15)
        Lbl_Ordem_Laudo_Almox.TabIndex = 4
        Lbl_Ordem_Laudo_Almox.Text = "Ordem:"
        Lbl_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sub_Ordem_Laudo_Almox
        '
        Txt_Sub_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Txt_Sub_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sub_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Txt_Sub_Ordem_Laudo_Almox.Location = New System.Drawing.Point(535, 16)
        Txt_Sub_Ordem_Laudo_Almox.MaxLength = 255
        Txt_Sub_Ordem_Laudo_Almox.Name = "Txt_Sub_Ordem_Laudo_Almox"
        Txt_Sub_Ordem_Laudo_Almox.ReadOnly = True
        Txt_Sub_Ordem_Laudo_Almox.Size = New System.Drawing.Size(136, 23)
        Txt_Sub_Ordem_Laudo_Almox.TabIndex = 7
        Txt_Sub_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Tipo_Ordem_Laudo_Almox
        '
        Txt_Tipo_Ordem_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Tipo_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Txt_Tipo_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Tipo_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Txt_Tipo_Ordem_Laudo_Almox.Location = New System.Drawing.Point(716, 16)
        Txt_Tipo_Ordem_Laudo_Almox.MaxLength = 255
        Txt_Tipo_Ordem_Laudo_Almox.Name = "Txt_Tipo_Ordem_Laudo_Almox"
        Txt_Tipo_Ordem_Laudo_Almox.ReadOnly = True
        Txt_Tipo_Ordem_Laudo_Almox.Size = New System.Drawing.Size(204, 23)
        Txt_Tipo_Ordem_Laudo_Almox.TabIndex = 9
        Txt_Tipo_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Ordem_Laudo_Almox
        '
        Txt_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Txt_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Txt_Ordem_Laudo_Almox.Location = New System.Drawing.Point(315, 16)
        Txt_Ordem_Laudo_Almox.MaxLength = 255
        Txt_Ordem_Laudo_Almox.Name = "Txt_Ordem_Laudo_Almox"
        Txt_Ordem_Laudo_Almox.ReadOnly = True
        Txt_Ordem_Laudo_Almox.Size = New System.Drawing.Size(136, 23)
        Txt_Ordem_Laudo_Almox.TabIndex = 5
        Txt_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Data_Apontamento_Laudo_Almox
        '
        Txt_Data_Apontamento_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Data_Apontamento_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Txt_Data_Apontamento_Laudo_Almox.Location = New System.Drawing.Point(184, 16)
        Txt_Data_Apontamento_Laudo_Almox.MaxLength = 255
        Txt_Data_Apontamento_Laudo_Almox.Name = "Txt_Data_Apontamento_Laudo_Almox"
        Txt_Data_Apontamento_Laudo_Almox.ReadOnly = True
        Txt_Data_Apontamento_Laudo_Almox.Size = New System.Drawing.Size(72, 23)
        Txt_Data_Apontamento_Laudo_Almox.TabIndex = 3
        Txt_Data_Apontamento_Laudo_Almox.TabStop = False
        Txt_Data_Apontamento_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Apontamento_Laudo_Almox
        '
        Lbl_Data_Apontamento_Laudo_Almox.AutoSize = True
        Lbl_Data_Apontamento_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Data_Apontamento_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Lbl_Data_Apontamento_Laudo_Almox.Location = New System.Drawing.Point(132, 20)
        Lbl_Data_Apontamento_Laudo_Almox.Name = "Lbl_Data_Apontamento_Laudo_Almox"
        Lbl_Data_Apontamento_Laudo_Almox.Size = New System.Drawing.Size(46, 15)
        Lbl_Data_Apontamento_Laudo_Almox.TabIndex = 2
        Lbl_Data_Apontamento_Laudo_Almox.Text = "Apont.:"
        Lbl_Data_Apontamento_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Data_Laudo_Almox
        '
        Txt_Data_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Data_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Txt_Data_Laudo_Almox.Location = New System.Drawing.Point(54, 16)
        Txt_Data_Laudo_Almox.MaxLength = 255
        Txt_Data_Laudo_Almox.Name = "Txt_Data_Laudo_Almox"
        Txt_Data_Laudo_Almox.ReadOnly = True
        Txt_Data_Laudo_Almox.Size = New System.Drawing.Size(72, 23)
        Txt_Data_Laudo_Almox.TabIndex = 1
        Txt_Data_Laudo_Almox.TabStop = False
        Txt_Data_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Laudo_Almox
        '
        Lbl_Data_Laudo_Almox.AutoSize = True
        Lbl_Data_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Data_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Lbl_Data_Laudo_Almox.Location = New System.Drawing.Point(6, 20)
        Lbl_Data_Laudo_Almox.Name = "Lbl_Data_Laudo_Almox"
        Lbl_Data_Laudo_Almox.Size = New System.Drawing.Size(43, 15)
        Lbl_Data_Laudo_Almox.TabIndex = 0
        Lbl_Data_Laudo_Almox.Text = "Laudo:"
        Lbl_Data_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Eq_Seccionador_Old
        '
        Gbx_Eq_Seccionador_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Gbx_Eq_Seccionador_Old.Controls.Add(Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old)
        Gbx_Eq_Seccionador_Old.Controls.Add(Lbl_Tipo_Capacidade_Elo_Fusivel_Old)
        Gbx_Eq_Seccionador_Old.Controls.Add(Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old)
        Gbx_Eq_Seccionador_Old.Controls.Add(Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old)
        Gbx_Eq_Seccionador_Old.Controls.Add(Txt_Sg_Tipo_Eq_Seccionador_Old)
        Gbx_Eq_Seccionador_Old.Controls.Add(Lbl_Tipo_Eq_Seccionador_Old)
        Gbx_Eq_Seccionador_Old.Controls.Add(Txt_Ds_Tipo_Eq_Seccionador_Old)
        Gbx_Eq_Seccionador_Old.Controls.Add(Txt_Id_Tipo_Eq_Seccionador_Old)
        Gbx_Eq_Seccionador_Old.Controls.Add(Lbl_Material_Almox_Old)
        Gbx_Eq_Seccionador_Old.Controls.Add(Txt_Ds_Material_Almox_Old)
        Gbx_Eq_Seccionador_Old.Controls.Add(Txt_Id_Material_Almox_Old)
        Gbx_Eq_Seccionador_Old.Controls.Add(Txt_Vl_Tipo_Corrente_Old)
        Gbx_Eq_Seccionador_Old.Controls.Add(Lbl_Tipo_Corrente_Old)
    End Sub

End Class
