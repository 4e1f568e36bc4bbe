Partial Class Frm_Movimento_Eq_Transformador_Dmv
    Inherits System.Windows.Forms.Form

    'Observação: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        'Txt_Ds_Laudo_Almox
        Me.Txt_Ds_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Laudo_Almox.Location = New System.Drawing.Point(234, 104)
        Me.Txt_Ds_Laudo_Almox.MaxLength = 255
        Me.Txt_Ds_Laudo_Almox.Name = "Txt_Ds_Laudo_Almox"
        Me.Txt_Ds_Laudo_Almox.ReadOnly = True
        Me.Txt_Ds_Laudo_Almox.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Laudo_Almox.TabIndex = 24
        Me.Txt_Ds_Laudo_Almox.TabStop = False
        'Txt_Id_Laudo_Almox
        Me.Txt_Id_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Laudo_Almox.Location = New System.Drawing.Point(73, 104)
        Me.Txt_Id_Laudo_Almox.MaxLength = 20
        Me.Txt_Id_Laudo_Almox.Name = "Txt_Id_Laudo_Almox"
        Me.Txt_Id_Laudo_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Laudo_Almox.TabIndex = 22
        Me.Txt_Id_Laudo_Almox.Text = "0"
        Me.Txt_Id_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(369, 82)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(537, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabIndex = 20
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabStop = False
        'Lbl_Pat_Det_Old
        Me.Lbl_Pat_Det_Old.AutoSize = True
        Me.Lbl_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Det_Old.Location = New System.Drawing.Point(6, 86)
        Me.Lbl_Pat_Det_Old.Name = "Lbl_Pat_Det_Old"
        Me.Lbl_Pat_Det_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Pat_Det_Old.TabIndex = 16
        Me.Lbl_Pat_Det_Old.Text = "Vida:"
        Me.Lbl_Pat_Det_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Id_Pat_Det_Old
        Me.Txt_Id_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat_Det_Old.Location = New System.Drawing.Point(73, 82)
        Me.Txt_Id_Pat_Det_Old.MaxLength = 20
        Me.Txt_Id_Pat_Det_Old.Name = "Txt_Id_Pat_Det_Old"
        Me.Txt_Id_Pat_Det_Old.ReadOnly = True
        Me.Txt_Id_Pat_Det_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat_Det_Old.TabIndex = 17
        Me.Txt_Id_Pat_Det_Old.TabStop = False
        Me.Txt_Id_Pat_Det_Old.Text = "0"
        Me.Txt_Id_Pat_Det_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(202, 82)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.MaxLength = 10
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabIndex = 18
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(234, 82)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabIndex = 19
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabStop = False
        'Lbl_Regiao_Old
        Me.Lbl_Regiao_Old.AutoSize = True
        Me.Lbl_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao_Old.Location = New System.Drawing.Point(6, 64)
        Me.Lbl_Regiao_Old.Name = "Lbl_Regiao_Old"
        Me.Lbl_Regiao_Old.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao_Old.TabIndex = 8
        Me.Lbl_Regiao_Old.Text = "Região:"
        Me.Lbl_Regiao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Id_Regiao_Old
        Me.Txt_Id_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao_Old.Location = New System.Drawing.Point(73, 60)
        Me.Txt_Id_Regiao_Old.MaxLength = 20
        Me.Txt_Id_Regiao_Old.Name = "Txt_Id_Regiao_Old"
        Me.Txt_Id_Regiao_Old.ReadOnly = True
        Me.Txt_Id_Regiao_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao_Old.TabIndex = 9
        Me.Txt_Id_Regiao_Old.TabStop = False
        Me.Txt_Id_Regiao_Old.Text = "0"
        Me.Txt_Id_Regiao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Txt_Sg_Regiao_Old
        Me.Txt_Sg_Regiao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao_Old.Location = New System.Drawing.Point(202, 60)
        Me.Txt_Sg_Regiao_Old.MaxLength = 2
        Me.Txt_Sg_Regiao_Old.Name = "Txt_Sg_Regiao_Old"
        Me.Txt_Sg_Regiao_Old.ReadOnly = True
        Me.Txt_Sg_Regiao_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao_Old.TabIndex = 10
        Me.Txt_Sg_Regiao_Old.TabStop = False
        Me.Txt_Sg_Regiao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Txt_Ds_Regiao_Old
        Me.Txt_Ds_Regiao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao_Old.Location = New System.Drawing.Point(234, 60)
        Me.Txt_Ds_Regiao_Old.MaxLength = 255
        Me.Txt_Ds_Regiao_Old.Name = "Txt_Ds_Regiao_Old"
        Me.Txt_Ds_Regiao_Old.ReadOnly = True
        Me.Txt_Ds_Regiao_Old.Size = New System.Drawing.Size(338, 23)
        Me.Txt_Ds_Regiao_Old.TabIndex = 11
        Me.Txt_Ds_Regiao_Old.TabStop = False
        'Lbl_Dt_Retirada
        Me.Lbl_Dt_Retirada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirada.AutoSize = True
        Me.Lbl_Dt_Retirada.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirada.Location = New System.Drawing.Point(731, 20)
        Me.Lbl_Dt_Retirada.Name = "Lbl_Dt_Retirada"
        Me.Lbl_Dt_Retirada.Size = New System.Drawing.Size(74, 15)
        Me.Lbl_Dt_Retirada.TabIndex = 4
        Me.Lbl_Dt_Retirada.Text = "Retirado em:"
        Me.Lbl_Dt_Retirada.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Dtp_Dt_Retirada
        Me.Dtp_Dt_Retirada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Retirada.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirada.Location = New System.Drawing.Point(811, 16)
        Me.Dtp_Dt_Retirada.Name = "Dtp_Dt_Retirada"
        Me.Dtp_Dt_Retirada.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Retirada.TabIndex = 5
        'Txt_Ds_Eq_Transformador_Old
        Me.Txt_Ds_Eq_Transformador_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Eq_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Eq_Transformador_Old.Location = New System.Drawing.Point(73, 38)
        Me.Txt_Ds_Eq_Transformador_Old.MaxLength = 255
        Me.Txt_Ds_Eq_Transformador_Old.Name = "Txt_Ds_Eq_Transformador_Old"
        Me.Txt_Ds_Eq_Transformador_Old.ReadOnly = True
        Me.Txt_Ds_Eq_Transformador_Old.Size = New System.Drawing.Size(833, 23)
        Me.Txt_Ds_Eq_Transformador_Old.TabIndex = 7
        Me.Txt_Ds_Eq_Transformador_Old.TabStop = False
        'Lbl_Ds_Eq_Transformador_Old
        Me.Lbl_Ds_Eq_Transformador_Old.AutoSize = True
        Me.Lbl_Ds_Eq_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Eq_Transformador_Old.Location = New System.Drawing.Point(6, 42)
        Me.Lbl_Ds_Eq_Transformador_Old.Name = "Lbl_Ds_Eq_Transformador_Old"
        Me.Lbl_Ds_Eq_Transformador_Old.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Eq_Transformador_Old.TabIndex = 6
        Me.Lbl_Ds_Eq_Transformador_Old.Text = "Descrição:"
        Me.Lbl_Ds_Eq_Transformador_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Id_Eq_Transformador_Old
        Me.Txt_Id_Eq_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Eq_Transformador_Old.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Eq_Transformador_Old.MaxLength = 20
        Me.Txt_Id_Eq_Transformador_Old.Name = "Txt_Id_Eq_Transformador_Old"
        Me.Txt_Id_Eq_Transformador_Old.ReadOnly = True
        Me.Txt_Id_Eq_Transformador_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Eq_Transformador_Old.TabIndex = 1
        Me.Txt_Id_Eq_Transformador_Old.TabStop = False
        Me.Txt_Id_Eq_Transformador_Old.Text = "0"
        Me.Txt_Id_Eq_Transformador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Lbl_Id_Eq_Transformador_Old
        Me.Lbl_Id_Eq_Transformador_Old.AutoSize = True
        Me.Lbl_Id_Eq_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Eq_Transformador_Old.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Eq_Transformador_Old.Name = "Lbl_Id_Eq_Transformador_Old"
        Me.Lbl_Id_Eq_Transformador_Old.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Eq_Transformador_Old.TabIndex = 0
        Me.Lbl_Id_Eq_Transformador_Old.Text = "Código:"
        Me.Lbl_Id_Eq_Transformador_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Gbx_Eq_Transformador_Instalar
        Me.Gbx_Eq_Transformador_Instalar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Sg_Proprietario_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Ds_Proprietario_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Id_Proprietario_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Lbl_Proprietario_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Id_Posicao_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Sg_Posicao_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Lbl_Posicao_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Ds_Posicao_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Id_Situacao_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Sg_Situacao_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Lbl_Situacao_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Ds_Situacao_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Dt_Instalacao_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Lbl_Dt_Instalacao_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Dt_Retirado_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Lbl_Dt_Retirado_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Nr_Serie_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Lbl_Nr_Serie_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Lbl_Saida)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Ds_Saida_Almox)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Id_Saida_Almox)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Lbl_Pat_Det_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Id_Pat_Det_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Lbl_Regiao_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Id_Regiao_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Sg_Regiao_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Ds_Regiao_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Ds_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Lbl_Ds_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Txt_Id_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Lbl_Id_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Btn_Cadastro_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Btn_Localiza_Eq_Transformador_New)
        Me.Gbx_Eq_Transformador_Instalar.Controls.Add(Me.Btn_Localiza_Outra_Saida)
        Me.Gbx_Eq_Transformador_Instalar.Location = New System.Drawing.Point(6, 423)
        Me.Gbx_Eq_Transformador_Instalar.MinimumSize = New System.Drawing.Size(912, 198)
        Me.Gbx_Eq_Transformador_Instalar.Name = "Gbx_Eq_Transformador_Instalar"
        Me.Gbx_Eq_Transformador_Instalar.Size = New System.Drawing.Size(912, 198)
        Me.Gbx_Eq_Transformador_Instalar.TabIndex = 6
        Me.Gbx_Eq_Transformador_Instalar.TabStop = False
        Me.Gbx_Eq_Transformador_Instalar.Text = "Equipamento Transformador - Instalar"
        'Txt_Sg_Proprietario_New
        Me.Txt_Sg_Proprietario_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario_New.Enabled = False
        Me.Txt_Sg_Proprietario_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario_New.Location = New System.Drawing.Point(202, 170)
        Me.Txt_Sg_Proprietario_New.MaxLength = 2
        Me.Txt_Sg_Proprietario_New.Name = "Txt_Sg_Proprietario_New"
        Me.Txt_Sg_Proprietario_New.ReadOnly = True
        Me.Txt_Sg_Proprietario_New.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario_New.TabIndex = 36
        Me.Txt_Sg_Proprietario_New.TabStop = False
        Me.Txt_Sg_Proprietario_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Txt_Ds_Proprietario_New
        Me.Txt_Ds_Proprietario_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario_New.Enabled = False
        Me.Txt_Ds_Proprietario_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario_New.Location = New System.Drawing.Point(234, 170)
        Me.Txt_Ds_Proprietario_New.MaxLength = 255
        Me.Txt_Ds_Proprietario_New.Name = "Txt_Ds_Proprietario_New"
        Me.Txt_Ds_Proprietario_New.ReadOnly = True
        Me.Txt_Ds_Proprietario_New.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Proprietario_New.TabIndex = 37
        Me.Txt_Ds_Proprietario_New.TabStop = False
        'Txt_Id_Proprietario_New
        Me.Txt_Id_Proprietario_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Proprietario_New.Location = New System.Drawing.Point(73, 170)
        Me.Txt_Id_Proprietario_New.MaxLength = 20
        Me.Txt_Id_Proprietario_New.Name = "Txt_Id_Proprietario_New"
        Me.Txt_Id_Proprietario_New.ReadOnly = True
        Me.Txt_Id_Proprietario_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Proprietario_New.TabIndex = 35
        Me.Txt_Id_Proprietario_New.TabStop = False
        Me.Txt_Id_Proprietario_New.Text = "0"
        Me.Txt_Id_Proprietario_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Lbl_Proprietario_New
        Me.Lbl_Proprietario_New.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Proprietario_New.AutoSize = True
        Me.Lbl_Proprietario_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario_New.Location = New System.Drawing.Point(6, 173)
        Me.Lbl_Proprietario_New.Name = "Lbl_Proprietario_New"
        Me.Lbl_Proprietario_New.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Proprietario_New.TabIndex = 34
        Me.Lbl_Proprietario_New.Text = "Propriet.:"
        Me.Lbl_Proprietario_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Id_Posicao_Eq_Transformador_New
        Me.Txt_Id_Posicao_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Posicao_Eq_Transformador_New.Location = New System.Drawing.Point(73, 148)
        Me.Txt_Id_Posicao_Eq_Transformador_New.MaxLength = 20
        Me.Txt_Id_Posicao_Eq_Transformador_New.Name = "Txt_Id_Posicao_Eq_Transformador_New"
        Me.Txt_Id_Posicao_Eq_Transformador_New.ReadOnly = True
        Me.Txt_Id_Posicao_Eq_Transformador_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Posicao_Eq_Transformador_New.TabIndex = 31
        Me.Txt_Id_Posicao_Eq_Transformador_New.TabStop = False
        Me.Txt_Id_Posicao_Eq_Transformador_New.Text = "0"
        Me.Txt_Id_Posicao_Eq_Transformador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Txt_Sg_Posicao_Eq_Transformador_New
        Me.Txt_Sg_Posicao_Eq_Transformador_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Posicao_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Posicao_Eq_Transformador_New.Location = New System.Drawing.Point(202, 148)
        Me.Txt_Sg_Posicao_Eq_Transformador_New.MaxLength = 2
        Me.Txt_Sg_Posicao_Eq_Transformador_New.Name = "Txt_Sg_Posicao_Eq_Transformador_New"
        Me.Txt_Sg_Posicao_Eq_Transformador_New.ReadOnly = True
        Me.Txt_Sg_Posicao_Eq_Transformador_New.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Posicao_Eq_Transformador_New.TabIndex = 32
        Me.Txt_Sg_Posicao_Eq_Transformador_New.TabStop = False
        Me.Txt_Sg_Posicao_Eq_Transformador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Lbl_Posicao_Eq_Transformador_New
        Me.Lbl_Posicao_Eq_Transformador_New.AutoSize = True
        Me.Lbl_Posicao_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_Eq_Transformador_New.Location = New System.Drawing.Point(6, 152)
        Me.Lbl_Posicao_Eq_Transformador_New.Name = "Lbl_Posicao_Eq_Transformador_New"
        Me.Lbl_Posicao_Eq_Transformador_New.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_Eq_Transformador_New.TabIndex = 30
        Me.Lbl_Posicao_Eq_Transformador_New.Text = "Posição:"
        Me.Lbl_Posicao_Eq_Transformador_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Ds_Posicao_Eq_Transformador_New
        Me.Txt_Ds_Posicao_Eq_Transformador_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Posicao_Eq_Transformador_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Posicao_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Posicao_Eq_Transformador_New.Location = New System.Drawing.Point(234, 148)
        Me.Txt_Ds_Posicao_Eq_Transformador_New.MaxLength = 255
        Me.Txt_Ds_Posicao_Eq_Transformador_New.Name = "Txt_Ds_Posicao_Eq_Transformador_New"
        Me.Txt_Ds_Posicao_Eq_Transformador_New.ReadOnly = True
        Me.Txt_Ds_Posicao_Eq_Transformador_New.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Posicao_Eq_Transformador_New.TabIndex = 33
        Me.Txt_Ds_Posicao_Eq_Transformador_New.TabStop = False
        'Txt_Id_Situacao_Eq_Transformador_New
        Me.Txt_Id_Situacao_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Eq_Transformador_New.Location = New System.Drawing.Point(73, 126)
        Me.Txt_Id_Situacao_Eq_Transformador_New.MaxLength = 20
        Me.Txt_Id_Situacao_Eq_Transformador_New.Name = "Txt_Id_Situacao_Eq_Transformador_New"
        Me.Txt_Id_Situacao_Eq_Transformador_New.ReadOnly = True
        Me.Txt_Id_Situacao_Eq_Transformador_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Eq_Transformador_New.TabIndex = 27
        Me.Txt_Id_Situacao_Eq_Transformador_New.TabStop = False
        Me.Txt_Id_Situacao_Eq_Transformador_New.Text = "0"
        Me.Txt_Id_Situacao_Eq_Transformador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Txt_Sg_Situacao_Eq_Transformador_New
        Me.Txt_Sg_Situacao_Eq_Transformador_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Eq_Transformador_New.Location = New System.Drawing.Point(202, 126)
        Me.Txt_Sg_Situacao_Eq_Transformador_New.MaxLength = 2
        Me.Txt_Sg_Situacao_Eq_Transformador_New.Name = "Txt_Sg_Situacao_Eq_Transformador_New"
        Me.Txt_Sg_Situacao_Eq_Transformador_New.ReadOnly = True
        Me.Txt_Sg_Situacao_Eq_Transformador_New.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Eq_Transformador_New.TabIndex = 28
        Me.Txt_Sg_Situacao_Eq_Transformador_New.TabStop = False
        Me.Txt_Sg_Situacao_Eq_Transformador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Lbl_Situacao_Eq_Transformador_New
        Me.Lbl_Situacao_Eq_Transformador_New.AutoSize = True
        Me.Lbl_Situacao_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Eq_Transformador_New.Location = New System.Drawing.Point(6, 130)
        Me.Lbl_Situacao_Eq_Transformador_New.Name = "Lbl_Situacao_Eq_Transformador_New"
        Me.Lbl_Situacao_Eq_Transformador_New.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Eq_Transformador_New.TabIndex = 26
        Me.Lbl_Situacao_Eq_Transformador_New.Text = "Situação:"
        Me.Lbl_Situacao_Eq_Transformador_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Ds_Situacao_Eq_Transformador_New
        Me.Txt_Ds_Situacao_Eq_Transformador_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Eq_Transformador_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Eq_Transformador_New.Location = New System.Drawing.Point(234, 126)
        Me.Txt_Ds_Situacao_Eq_Transformador_New.MaxLength = 255
        Me.Txt_Ds_Situacao_Eq_Transformador_New.Name = "Txt_Ds_Situacao_Eq_Transformador_New"
        Me.Txt_Ds_Situacao_Eq_Transformador_New.ReadOnly = True
        Me.Txt_Ds_Situacao_Eq_Transformador_New.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Situacao_Eq_Transformador_New.TabIndex = 29
        Me.Txt_Ds_Situacao_Eq_Transformador_New.TabStop = False
        'Txt_Dt_Instalacao_New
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
        'Lbl_Dt_Instalacao_New
        Me.Lbl_Dt_Instalacao_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao_New.AutoSize = True
        Me.Lbl_Dt_Instalacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao_New.Location = New System.Drawing.Point(747, 64)
        Me.Lbl_Dt_Instalacao_New.Name = "Lbl_Dt_Instalacao_New"
        Me.Lbl_Dt_Instalacao_New.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Dt_Instalacao_New.TabIndex = 16
        Me.Lbl_Dt_Instalacao_New.Text = "Últ.Instalação:"
        Me.Lbl_Dt_Instalacao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Dt_Retirado_New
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
        'Lbl_Dt_Retirado_New
        Me.Lbl_Dt_Retirado_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado_New.AutoSize = True
        Me.Lbl_Dt_Retirado_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado_New.Location = New System.Drawing.Point(578, 64)
        Me.Lbl_Dt_Retirado_New.Name = "Lbl_Dt_Retirado_New"
        Me.Lbl_Dt_Retirado_New.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Dt_Retirado_New.TabIndex = 14
        Me.Lbl_Dt_Retirado_New.Text = "Últ.Retirada:"
        Me.Lbl_Dt_Retirado_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Nr_Serie_New
        Me.Txt_Nr_Serie_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Nr_Serie_New.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Nr_Serie_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nr_Serie_New.Location = New System.Drawing.Point(317, 16)
        Me.Txt_Nr_Serie_New.MaxLength = 50
        Me.Txt_Nr_Serie_New.Name = "Txt_Nr_Serie_New"
        Me.Txt_Nr_Serie_New.ReadOnly = True
        Me.Txt_Nr_Serie_New.Size = New System.Drawing.Size(396, 23)
        Me.Txt_Nr_Serie_New.TabIndex = 5
        Me.Txt_Nr_Serie_New.TabStop = False
        'Lbl_Nr_Serie_New
        Me.Lbl_Nr_Serie_New.AutoSize = True
        Me.Lbl_Nr_Serie_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nr_Serie_New.Location = New System.Drawing.Point(257, 20)
        Me.Lbl_Nr_Serie_New.Name = "Lbl_Nr_Serie_New"
        Me.Lbl_Nr_Serie_New.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Nr_Serie_New.TabIndex = 4
        Me.Lbl_Nr_Serie_New.Text = "Número:"
        Me.Lbl_Nr_Serie_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Lbl_Saida
        Me.Lbl_Saida.AutoSize = True
        Me.Lbl_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Saida.Location = New System.Drawing.Point(6, 108)
        Me.Lbl_Saida.Name = "Lbl_Saida"
        Me.Lbl_Saida.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_Saida.TabIndex = 23
        Me.Lbl_Saida.Text = "Requisição:"
        Me.Lbl_Saida.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Ds_Saida_Almox
        Me.Txt_Ds_Saida_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Saida_Almox.Location = New System.Drawing.Point(234, 104)
        Me.Txt_Ds_Saida_Almox.MaxLength = 255
        Me.Txt_Ds_Saida_Almox.Name = "Txt_Ds_Saida_Almox"
        Me.Txt_Ds_Saida_Almox.ReadOnly = True
        Me.Txt_Ds_Saida_Almox.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Saida_Almox.TabIndex = 25
        Me.Txt_Ds_Saida_Almox.TabStop = False
        'Txt_Id_Saida_Almox
        Me.Txt_Id_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Saida_Almox.Location = New System.Drawing.Point(73, 104)
        Me.Txt_Id_Saida_Almox.MaxLength = 20
        Me.Txt_Id_Saida_Almox.Name = "Txt_Id_Saida_Almox"
        Me.Txt_Id_Saida_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Saida_Almox.TabIndex = 24
        Me.Txt_Id_Saida_Almox.Text = "0"
        Me.Txt_Id_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_New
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
        'Lbl_Pat_Det_New
        Me.Lbl_Pat_Det_New.AutoSize = True
        Me.Lbl_Pat_Det_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Det_New.Location = New System.Drawing.Point(6, 86)
        Me.Lbl_Pat_Det_New.Name = "Lbl_Pat_Det_New"
        Me.Lbl_Pat_Det_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Pat_Det_New.TabIndex = 18
        Me.Lbl_Pat_Det_New.Text = "Vida:"
        Me.Lbl_Pat_Det_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Id_Pat_Det_New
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
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New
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
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_New
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(234, 82)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_New"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabIndex = 21
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabStop = False
        'Lbl_Regiao_New
        Me.Lbl_Regiao_New.AutoSize = True
        Me.Lbl_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao_New.Location = New System.Drawing.Point(6, 64)
        Me.Lbl_Regiao_New.Name = "Lbl_Regiao_New"
        Me.Lbl_Regiao_New.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao_New.TabIndex = 10
        Me.Lbl_Regiao_New.Text = "Região:"
        Me.Lbl_Regiao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Id_Regiao_New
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
        'Txt_Sg_Regiao_New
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
        'Txt_Ds_Regiao_New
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
        'Lbl_Dt_Instalacao
        Me.Lbl_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(727, 20)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(78, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 6
        Me.Lbl_Dt_Instalacao.Text = "Instalado em:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Dtp_Dt_Instalacao
        Me.Dtp_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(811, 16)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 7
        'Txt_Ds_Eq_Transformador_New
        Me.Txt_Ds_Eq_Transformador_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Eq_Transformador_New.Location = New System.Drawing.Point(73, 38)
        Me.Txt_Ds_Eq_Transformador_New.MaxLength = 255
        Me.Txt_Ds_Eq_Transformador_New.Name = "Txt_Ds_Eq_Transformador_New"
        Me.Txt_Ds_Eq_Transformador_New.ReadOnly = True
        Me.Txt_Ds_Eq_Transformador_New.Size = New System.Drawing.Size(833, 23)
        Me.Txt_Ds_Eq_Transformador_New.TabIndex = 9
        Me.Txt_Ds_Eq_Transformador_New.TabStop = False
        'Lbl_Ds_Eq_Transformador_New
        Me.Lbl_Ds_Eq_Transformador_New.AutoSize = True
        Me.Lbl_Ds_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Eq_Transformador_New.Location = New System.Drawing.Point(6, 42)
        Me.Lbl_Ds_Eq_Transformador_New.Name = "Lbl_Ds_Eq_Transformador_New"
        Me.Lbl_Ds_Eq_Transformador_New.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Eq_Transformador_New.TabIndex = 8
        Me.Lbl_Ds_Eq_Transformador_New.Text = "Descrição:"
        Me.Lbl_Ds_Eq_Transformador_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Id_Eq_Transformador_New
        Me.Txt_Id_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Eq_Transformador_New.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Eq_Transformador_New.MaxLength = 20
        Me.Txt_Id_Eq_Transformador_New.Name = "Txt_Id_Eq_Transformador_New"
        Me.Txt_Id_Eq_Transformador_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Eq_Transformador_New.TabIndex = 1
        Me.Txt_Id_Eq_Transformador_New.TabStop = False
        Me.Txt_Id_Eq_Transformador_New.Text = "0"
        Me.Txt_Id_Eq_Transformador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Lbl_Id_Eq_Transformador_New
        Me.Lbl_Id_Eq_Transformador_New.AutoSize = True
        Me.Lbl_Id_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Eq_Transformador_New.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Eq_Transformador_New.Name = "Lbl_Id_Eq_Transformador_New"
        Me.Lbl_Id_Eq_Transformador_New.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Eq_Transformador_New.TabIndex = 0
        Me.Lbl_Id_Eq_Transformador_New.Text = "Código:"
        Me.Lbl_Id_Eq_Transformador_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Gbx_Un_Transformador
        Me.Gbx_Un_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Un_Transformador.Controls.Add(Me.Txt_Ds_Un_Transformador)
        Me.Gbx_Un_Transformador.Controls.Add(Me.Txt_In_Un_Transformador)
        Me.Gbx_Un_Transformador.Controls.Add(Me.Txt_Id_Un_Transformador)
        Me.Gbx_Un_Transformador.Controls.Add(Me.Lbl_Id_Un_Transformador)
        Me.Gbx_Un_Transformador.Location = New System.Drawing.Point(6, 6)
        Me.Gbx_Un_Transformador.MinimumSize = New System.Drawing.Size(912, 43)
        Me.Gbx_Un_Transformador.Name = "Gbx_Un_Transformador"
        Me.Gbx_Un_Transformador.Size = New System.Drawing.Size(912, 43)
        Me.Gbx_Un_Transformador.TabIndex = 0
        Me.Gbx_Un_Transformador.TabStop = False
        Me.Gbx_Un_Transformador.Text = "Instalação Transformadora"
        'Txt_Ds_Un_Transformador
        Me.Txt_Ds_Un_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Transformador.Location = New System.Drawing.Point(294, 16)
        Me.Txt_Ds_Un_Transformador.MaxLength = 255
        Me.Txt_Ds_Un_Transformador.Name = "Txt_Ds_Un_Transformador"
        Me.Txt_Ds_Un_Transformador.ReadOnly = True
        Me.Txt_Ds_Un_Transformador.Size = New System.Drawing.Size(612, 23)
        Me.Txt_Ds_Un_Transformador.TabIndex = 3
        Me.Txt_Ds_Un_Transformador.TabStop = False
        'Txt_In_Un_Transformador
        Me.Txt_In_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Transformador.Location = New System.Drawing.Point(202, 16)
        Me.Txt_In_Un_Transformador.MaxLength = 10
        Me.Txt_In_Un_Transformador.Name = "Txt_In_Un_Transformador"
        Me.Txt_In_Un_Transformador.ReadOnly = True
        Me.Txt_In_Un_Transformador.Size = New System.Drawing.Size(93, 23)
        Me.Txt_In_Un_Transformador.TabIndex = 2
        Me.Txt_In_Un_Transformador.TabStop = False
        'Txt_Id_Un_Transformador
        Me.Txt_Id_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Transformador.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Un_Transformador.MaxLength = 20
        Me.Txt_Id_Un_Transformador.Name = "Txt_Id_Un_Transformador"
        Me.Txt_Id_Un_Transformador.ReadOnly = True
        Me.Txt_Id_Un_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Transformador.TabIndex = 1
        Me.Txt_Id_Un_Transformador.TabStop = False
        Me.Txt_Id_Un_Transformador.Text = "0"
        Me.Txt_Id_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Lbl_Id_Un_Transformador
        Me.Lbl_Id_Un_Transformador.AutoSize = True
        Me.Lbl_Id_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Un_Transformador.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Un_Transformador.Name = "Lbl_Id_Un_Transformador"
        Me.Lbl_Id_Un_Transformador.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Un_Transformador.TabIndex = 0
        Me.Lbl_Id_Un_Transformador.Text = "Código:"
        Me.Lbl_Id_Un_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Gbx_Tipo_Pnt_Mov_Clas
        Me.Gbx_Tipo_Pnt_Mov_Clas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Sg_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Lbl_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Ds_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Localiza_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Id_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Lbl_Observacao)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Observacao)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Ult_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Pri_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Prox_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Ant_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Cadastro_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Sg_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Lbl_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Ds_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Localiza_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Id_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(6, 621)
        Me.Gbx_Tipo_Pnt_Mov_Clas.MinimumSize = New System.Drawing.Size(909, 97)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Name = "Gbx_Tipo_Pnt_Mov_Clas"
        Me.Gbx_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(909, 104)
        Me.Gbx_Tipo_Pnt_Mov_Clas.TabIndex = 7
        Me.Gbx_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Gbx_Tipo_Pnt_Mov_Clas.Text = "Outros"
        'Txt_Sg_Tipo_Pnt_Mov_Clas
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(344, 38)
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.MaxLength = 2
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Name = "Txt_Sg_Tipo_Pnt_Mov_Clas"
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.ReadOnly = True
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.TabIndex = 18
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub
End Class
