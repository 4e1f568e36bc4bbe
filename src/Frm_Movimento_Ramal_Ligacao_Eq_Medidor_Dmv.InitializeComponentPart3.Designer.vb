Partial Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim _Dwg_Ramal_Ligacao_Laudo_Dmv_Style_AlternatingRowsDefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim _Dwg_Ramal_Ligacao_Laudo_Dmv_Style_ColumnHeadersDefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        'Lbl_Ramal_Ligacao_Dt_Retirado
        '
        Me.Lbl_Ramal_Ligacao_Dt_Retirado.Name = "Lbl_Ramal_Ligacao_Dt_Retirado"
        Me.Lbl_Ramal_Ligacao_Dt_Retirado.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Ramal_Ligacao_Dt_Retirado.TabIndex = 5
        Me.Lbl_Ramal_Ligacao_Dt_Retirado.Text = "Últ.Retirada:"
        Me.Lbl_Ramal_Ligacao_Dt_Retirado.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Chk_Sucata_Ramal_Ligacao
        '
        Me.Chk_Sucata_Ramal_Ligacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Sucata_Ramal_Ligacao.AutoSize = True
        Me.Chk_Sucata_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Sucata_Ramal_Ligacao.Location = New System.Drawing.Point(867, 238)
        Me.Chk_Sucata_Ramal_Ligacao.Name = "Chk_Sucata_Ramal_Ligacao"
        Me.Chk_Sucata_Ramal_Ligacao.Size = New System.Drawing.Size(61, 19)
        Me.Chk_Sucata_Ramal_Ligacao.TabIndex = 43
        Me.Chk_Sucata_Ramal_Ligacao.Text = "Sucata"
        Me.Chk_Sucata_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(248, 120)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.ReadOnly = True
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(680, 23)
        Me.Txt_Ds_Proprietario.TabIndex = 22
        Me.Txt_Ds_Proprietario.TabStop = False
        '
        'Txt_Id_Proprietario
        '
        Me.Txt_Id_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Proprietario.Location = New System.Drawing.Point(73, 120)
        Me.Txt_Id_Proprietario.MaxLength = 20
        Me.Txt_Id_Proprietario.Name = "Txt_Id_Proprietario"
        Me.Txt_Id_Proprietario.ReadOnly = True
        Me.Txt_Id_Proprietario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Proprietario.TabIndex = 20
        Me.Txt_Id_Proprietario.TabStop = False
        Me.Txt_Id_Proprietario.Text = "0"
        Me.Txt_Id_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Proprietario
        '
        Me.Txt_Sg_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario.Location = New System.Drawing.Point(206, 120)
        Me.Txt_Sg_Proprietario.MaxLength = 2
        Me.Txt_Sg_Proprietario.Name = "Txt_Sg_Proprietario"
        Me.Txt_Sg_Proprietario.ReadOnly = True
        Me.Txt_Sg_Proprietario.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario.TabIndex = 21
        Me.Txt_Sg_Proprietario.TabStop = False
        Me.Txt_Sg_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Proprietario
        '
        Me.Lbl_Proprietario.AutoSize = True
        Me.Lbl_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario.Location = New System.Drawing.Point(6, 124)
        Me.Lbl_Proprietario.Name = "Lbl_Proprietario"
        Me.Lbl_Proprietario.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Proprietario.TabIndex = 19
        Me.Lbl_Proprietario.Text = "Propriet.:"
        Me.Lbl_Proprietario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Ramal_Ligacao
        '
        Me.Txt_Id_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ramal_Ligacao.Location = New System.Drawing.Point(73, 4)
        Me.Txt_Id_Ramal_Ligacao.MaxLength = 20
        Me.Txt_Id_Ramal_Ligacao.Name = "Txt_Id_Ramal_Ligacao"
        Me.Txt_Id_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Id_Ramal_Ligacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Ramal_Ligacao.TabIndex = 1
        Me.Txt_Id_Ramal_Ligacao.TabStop = False
        Me.Txt_Id_Ramal_Ligacao.Text = "0"
        Me.Txt_Id_Ramal_Ligacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Situacao_Ramal_Ligacao
        '
        Me.Txt_Id_Situacao_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(73, 62)
        Me.Txt_Id_Situacao_Ramal_Ligacao.MaxLength = 20
        Me.Txt_Id_Situacao_Ramal_Ligacao.Name = "Txt_Id_Situacao_Ramal_Ligacao"
        Me.Txt_Id_Situacao_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Id_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Ramal_Ligacao.TabIndex = 12
        Me.Txt_Id_Situacao_Ramal_Ligacao.TabStop = False
        Me.Txt_Id_Situacao_Ramal_Ligacao.Text = "0"
        Me.Txt_Id_Situacao_Ramal_Ligacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Qtd_Uc
        '
        Me.Lbl_Qtd_Uc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qtd_Uc.AutoSize = True
        Me.Lbl_Qtd_Uc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qtd_Uc.Location = New System.Drawing.Point(817, 211)
        Me.Lbl_Qtd_Uc.Name = "Lbl_Qtd_Uc"
        Me.Lbl_Qtd_Uc.Size = New System.Drawing.Size(58, 15)
        Me.Lbl_Qtd_Uc.TabIndex = 35
        Me.Lbl_Qtd_Uc.Text = "Qtd. U.C.:"
        Me.Lbl_Qtd_Uc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Situacao_Ramal_Ligacao
        '
        Me.Txt_Sg_Situacao_Ramal_Ligacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(209, 62)
        Me.Txt_Sg_Situacao_Ramal_Ligacao.MaxLength = 2
        Me.Txt_Sg_Situacao_Ramal_Ligacao.Name = "Txt_Sg_Situacao_Ramal_Ligacao"
        Me.Txt_Sg_Situacao_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Sg_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Ramal_Ligacao.TabIndex = 13
        Me.Txt_Sg_Situacao_Ramal_Ligacao.TabStop = False
        Me.Txt_Sg_Situacao_Ramal_Ligacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Vl_Total_Comprimento
        '
        Me.Lbl_Vl_Total_Comprimento.AutoSize = True
        Me.Lbl_Vl_Total_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Comprimento.Location = New System.Drawing.Point(6, 240)
        Me.Lbl_Vl_Total_Comprimento.Name = "Lbl_Vl_Total_Comprimento"
        Me.Lbl_Vl_Total_Comprimento.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Vl_Total_Comprimento.TabIndex = 37
        Me.Lbl_Vl_Total_Comprimento.Text = "Total:"
        Me.Lbl_Vl_Total_Comprimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Situacao_Ramal_Ligacao
        '
        Me.Lbl_Situacao_Ramal_Ligacao.AutoSize = True
        Me.Lbl_Situacao_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(6, 66)
        Me.Lbl_Situacao_Ramal_Ligacao.Name = "Lbl_Situacao_Ramal_Ligacao"
        Me.Lbl_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Ramal_Ligacao.TabIndex = 11
        Me.Lbl_Situacao_Ramal_Ligacao.Text = "Situação:"
        Me.Lbl_Situacao_Ramal_Ligacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Total_Kg_Fase
        '
        Me.Lbl_Vl_Total_Kg_Fase.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Fase.Location = New System.Drawing.Point(209, 211)
        Me.Lbl_Vl_Total_Kg_Fase.Name = "Lbl_Vl_Total_Kg_Fase"
        Me.Lbl_Vl_Total_Kg_Fase.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Vl_Total_Kg_Fase.TabIndex = 31
        Me.Lbl_Vl_Total_Kg_Fase.Text = "Fase(Kg):"
        Me.Lbl_Vl_Total_Kg_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Ramal_Ligacao
        '
        Me.Txt_Ds_Situacao_Ramal_Ligacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Ramal_Ligacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(248, 62)
        Me.Txt_Ds_Situacao_Ramal_Ligacao.MaxLength = 255
        Me.Txt_Ds_Situacao_Ramal_Ligacao.Name = "Txt_Ds_Situacao_Ramal_Ligacao"
        Me.Txt_Ds_Situacao_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Ds_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(680, 23)
        Me.Txt_Ds_Situacao_Ramal_Ligacao.TabIndex = 14
        Me.Txt_Ds_Situacao_Ramal_Ligacao.TabStop = False
        '
        'Lbl_Vl_Total_Kg_Neutro
        '
        Me.Lbl_Vl_Total_Kg_Neutro.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Neutro.Location = New System.Drawing.Point(209, 240)
        Me.Lbl_Vl_Total_Kg_Neutro.Name = "Lbl_Vl_Total_Kg_Neutro"
        Me.Lbl_Vl_Total_Kg_Neutro.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Vl_Total_Kg_Neutro.TabIndex = 39
        Me.Lbl_Vl_Total_Kg_Neutro.Text = "Neutro(Kg):"
        Me.Lbl_Vl_Total_Kg_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Material_Almox_Fase
        '
        Me.Lbl_Material_Almox_Fase.AutoSize = True
        Me.Lbl_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Fase.Location = New System.Drawing.Point(6, 153)
        Me.Lbl_Material_Almox_Fase.Name = "Lbl_Material_Almox_Fase"
        Me.Lbl_Material_Almox_Fase.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Material_Almox_Fase.TabIndex = 23
        Me.Lbl_Material_Almox_Fase.Text = "Fase:"
        Me.Lbl_Material_Almox_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Material_Almox_Fase
        '
        Me.Txt_Id_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Fase.Location = New System.Drawing.Point(73, 149)
        Me.Txt_Id_Material_Almox_Fase.MaxLength = 20
        Me.Txt_Id_Material_Almox_Fase.Name = "Txt_Id_Material_Almox_Fase"
        Me.Txt_Id_Material_Almox_Fase.ReadOnly = True
        Me.Txt_Id_Material_Almox_Fase.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Fase.TabIndex = 24
        Me.Txt_Id_Material_Almox_Fase.TabStop = False
        Me.Txt_Id_Material_Almox_Fase.Text = "0"
        Me.Txt_Id_Material_Almox_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Ramal_Ligacao
        '
        Me.Lbl_Id_Ramal_Ligacao.AutoSize = True
        Me.Lbl_Id_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Ramal_Ligacao.Location = New System.Drawing.Point(6, 8)
        Me.Lbl_Id_Ramal_Ligacao.Name = "Lbl_Id_Ramal_Ligacao"
        Me.Lbl_Id_Ramal_Ligacao.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Ramal_Ligacao.TabIndex = 0
        Me.Lbl_Id_Ramal_Ligacao.Text = "Código:"
        Me.Lbl_Id_Ramal_Ligacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Material_Almox_Neutro
        '
        Me.Lbl_Material_Almox_Neutro.AutoSize = True
        Me.Lbl_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Neutro.Location = New System.Drawing.Point(6, 182)
        Me.Lbl_Material_Almox_Neutro.Name = "Lbl_Material_Almox_Neutro"
        Me.Lbl_Material_Almox_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Material_Almox_Neutro.TabIndex = 26
        Me.Lbl_Material_Almox_Neutro.Text = "Neutro:"
        Me.Lbl_Material_Almox_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Qt_Fases
        '
        Me.Txt_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fases.Location = New System.Drawing.Point(486, 236)
        Me.Txt_Qt_Fases.MaxLength = 1
        Me.Txt_Qt_Fases.Name = "Txt_Qt_Fases"
        Me.Txt_Qt_Fases.ReadOnly = True
        Me.Txt_Qt_Fases.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fases.TabIndex = 42
        Me.Txt_Qt_Fases.TabStop = False
        Me.Txt_Qt_Fases.Text = "0"
        Me.Txt_Qt_Fases.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Segmento_Condutor
        '
        Me.Lbl_Segmento_Condutor.AutoSize = True
        Me.Lbl_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Segmento_Condutor.Location = New System.Drawing.Point(6, 95)
        Me.Lbl_Segmento_Condutor.Name = "Lbl_Segmento_Condutor"
        Me.Lbl_Segmento_Condutor.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Segmento_Condutor.TabIndex = 15
        Me.Lbl_Segmento_Condutor.Text = "Tipo:"
        Me.Lbl_Segmento_Condutor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Qt_Fases
        '
        Me.Lbl_Qt_Fases.AutoSize = True
        Me.Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases.Location = New System.Drawing.Point(419, 240)
        Me.Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
        Me.Lbl_Qt_Fases.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases.TabIndex = 41
        Me.Lbl_Qt_Fases.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ds_Ramal_Ligacao
        '
        Me.Lbl_Ds_Ramal_Ligacao.AutoSize = True
        Me.Lbl_Ds_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Ramal_Ligacao.Location = New System.Drawing.Point(6, 37)
        Me.Lbl_Ds_Ramal_Ligacao.Name = "Lbl_Ds_Ramal_Ligacao"
        Me.Lbl_Ds_Ramal_Ligacao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Ramal_Ligacao.TabIndex = 7
        Me.Lbl_Ds_Ramal_Ligacao.Text = "Descrição:"
        Me.Lbl_Ds_Ramal_Ligacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Qtd_Uc
        '
        Me.Txt_Qtd_Uc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qtd_Uc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qtd_Uc.Location = New System.Drawing.Point(881, 207)
        Me.Txt_Qtd_Uc.MaxLength = 255
        Me.Txt_Qtd_Uc.Name = "Txt_Qtd_Uc"
        Me.Txt_Qtd_Uc.ReadOnly = True
        Me.Txt_Qtd_Uc.Size = New System.Drawing.Size(47, 23)
        Me.Txt_Qtd_Uc.TabIndex = 36
        Me.Txt_Qtd_Uc.TabStop = False
        Me.Txt_Qtd_Uc.Text = "0"
        Me.Txt_Qtd_Uc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Material_Almox_Neutro
        '
        Me.Txt_Id_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Neutro.Location = New System.Drawing.Point(73, 178)
        Me.Txt_Id_Material_Almox_Neutro.MaxLength = 20
        Me.Txt_Id_Material_Almox_Neutro.Name = "Txt_Id_Material_Almox_Neutro"
        Me.Txt_Id_Material_Almox_Neutro.ReadOnly = True
        Me.Txt_Id_Material_Almox_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Neutro.TabIndex = 27
        Me.Txt_Id_Material_Almox_Neutro.TabStop = False
        Me.Txt_Id_Material_Almox_Neutro.Text = "0"
        Me.Txt_Id_Material_Almox_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Qt_Fios
        '
        Me.Txt_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fios.Location = New System.Drawing.Point(486, 207)
        Me.Txt_Qt_Fios.MaxLength = 1
        Me.Txt_Qt_Fios.Name = "Txt_Qt_Fios"
        Me.Txt_Qt_Fios.ReadOnly = True
        Me.Txt_Qt_Fios.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fios.TabIndex = 34
        Me.Txt_Qt_Fios.TabStop = False
        Me.Txt_Qt_Fios.Text = "0"
        Me.Txt_Qt_Fios.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Ramal_Ligacao
        '
        Me.Txt_Ds_Ramal_Ligacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Ramal_Ligacao.Location = New System.Drawing.Point(73, 33)
        Me.Txt_Ds_Ramal_Ligacao.MaxLength = 255
        Me.Txt_Ds_Ramal_Ligacao.Name = "Txt_Ds_Ramal_Ligacao"
        Me.Txt_Ds_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Ds_Ramal_Ligacao.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Ramal_Ligacao.TabIndex = 8
        Me.Txt_Ds_Ramal_Ligacao.TabStop = False
        '
        'Lbl_Qt_Fios
        '
        Me.Lbl_Qt_Fios.AutoSize = True
        Me.Lbl_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios.Location = New System.Drawing.Point(419, 211)
        Me.Lbl_Qt_Fios.Name = "Lbl_Qt_Fios"
        Me.Lbl_Qt_Fios.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Qt_Fios.TabIndex = 33
        Me.Lbl_Qt_Fios.Text = "Qtd. Fios:"
        Me.Lbl_Qt_Fios.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Segmento_Condutor
        '
        Me.Txt_Id_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Condutor.Location = New System.Drawing.Point(73, 91)
        Me.Txt_Id_Segmento_Condutor.MaxLength = 20
        Me.Txt_Id_Segmento_Condutor.Name = "Txt_Id_Segmento_Condutor"
        Me.Txt_Id_Segmento_Condutor.ReadOnly = True
        Me.Txt_Id_Segmento_Condutor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Condutor.TabIndex = 16
        Me.Txt_Id_Segmento_Condutor.TabStop = False
        Me.Txt_Id_Segmento_Condutor.Text = "0"
        Me.Txt_Id_Segmento_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Total_Kg_Neutro
        '
        Me.Txt_Vl_Total_Kg_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Neutro.Location = New System.Drawing.Point(284, 236)
        Me.Txt_Vl_Total_Kg_Neutro.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Neutro.Name = "Txt_Vl_Total_Kg_Neutro"
        Me.Txt_Vl_Total_Kg_Neutro.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Neutro.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Neutro.TabIndex = 40
        Me.Txt_Vl_Total_Kg_Neutro.TabStop = False
        Me.Txt_Vl_Total_Kg_Neutro.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Material_Almox_Neutro
        '
        Me.Txt_Ds_Material_Almox_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Neutro.Location = New System.Drawing.Point(209, 178)
        Me.Txt_Ds_Material_Almox_Neutro.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Neutro.Name = "Txt_Ds_Material_Almox_Neutro"
        Me.Txt_Ds_Material_Almox_Neutro.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Neutro.Size = New System.Drawing.Size(719, 23)
        Me.Txt_Ds_Material_Almox_Neutro.TabIndex = 28
        Me.Txt_Ds_Material_Almox_Neutro.TabStop = False
        '
        'Lbl_Vl_Comprimento
        '
        Me.Lbl_Vl_Comprimento.AutoSize = True
        Me.Lbl_Vl_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Comprimento.Location = New System.Drawing.Point(6, 211)
        Me.Lbl_Vl_Comprimento.Name = "Lbl_Vl_Comprimento"
        Me.Lbl_Vl_Comprimento.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Vl_Comprimento.TabIndex = 29
        Me.Lbl_Vl_Comprimento.Text = "Comp.:"
        Me.Lbl_Vl_Comprimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Ramal_Ligacao
        '
        Me.Txt_Sg_Ramal_Ligacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Ramal_Ligacao.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sg_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ramal_Ligacao.Location = New System.Drawing.Point(267, 4)
        Me.Txt_Sg_Ramal_Ligacao.MaxLength = 50
        Me.Txt_Sg_Ramal_Ligacao.Name = "Txt_Sg_Ramal_Ligacao"
        Me.Txt_Sg_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Sg_Ramal_Ligacao.Size = New System.Drawing.Size(500, 23)
        Me.Txt_Sg_Ramal_Ligacao.TabIndex = 4
        Me.Txt_Sg_Ramal_Ligacao.TabStop = False
        '
        'Txt_Vl_Comprimento
        '
        Me.Txt_Vl_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Comprimento.Location = New System.Drawing.Point(73, 207)
        Me.Txt_Vl_Comprimento.MaxLength = 17
        Me.Txt_Vl_Comprimento.Name = "Txt_Vl_Comprimento"
        Me.Txt_Vl_Comprimento.ReadOnly = True
        Me.Txt_Vl_Comprimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Comprimento.TabIndex = 30
        Me.Txt_Vl_Comprimento.TabStop = False
        Me.Txt_Vl_Comprimento.Text = "0,00"
        Me.Txt_Vl_Comprimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Material_Almox_Fase
        '
        Me.Txt_Ds_Material_Almox_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Fase.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Fase.Location = New System.Drawing.Point(209, 149)
        Me.Txt_Ds_Material_Almox_Fase.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Fase.Name = "Txt_Ds_Material_Almox_Fase"
        Me.Txt_Ds_Material_Almox_Fase.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Fase.Size = New System.Drawing.Size(719, 23)
        Me.Txt_Ds_Material_Almox_Fase.TabIndex = 25
        Me.Txt_Ds_Material_Almox_Fase.TabStop = False
        '
        'Txt_Vl_Total_Kg_Fase
        '
        Me.Txt_Vl_Total_Kg_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Fase.Location = New System.Drawing.Point(284, 207)
        Me.Txt_Vl_Total_Kg_Fase.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Fase.Name = "Txt_Vl_Total_Kg_Fase"
        Me.Txt_Vl_Total_Kg_Fase.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Fase.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Fase.TabIndex = 32
        Me.Txt_Vl_Total_Kg_Fase.TabStop = False
        Me.Txt_Vl_Total_Kg_Fase.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Total_Comprimento
        '
        Me.Txt_Vl_Total_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Total_Comprimento.Location = New System.Drawing.Point(73, 236)
        Me.Txt_Vl_Total_Comprimento.MaxLength = 17
        Me.Txt_Vl_Total_Comprimento.Name = "Txt_Vl_Total_Comprimento"
        Me.Txt_Vl_Total_Comprimento.ReadOnly = True
        Me.Txt_Vl_Total_Comprimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Total_Comprimento.TabIndex = 38
        Me.Txt_Vl_Total_Comprimento.TabStop = False
        Me.Txt_Vl_Total_Comprimento.Text = "0,00"
        Me.Txt_Vl_Total_Comprimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Segmento_Condutor
        '
        Me.Txt_Ds_Segmento_Condutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Condutor.Location = New System.Drawing.Point(437, 91)
        Me.Txt_Ds_Segmento_Condutor.MaxLength = 255
        Me.Txt_Ds_Segmento_Condutor.Name = "Txt_Ds_Segmento_Condutor"
        Me.Txt_Ds_Segmento_Condutor.ReadOnly = True
        Me.Txt_Ds_Segmento_Condutor.Size = New System.Drawing.Size(491, 23)
        Me.Txt_Ds_Segmento_Condutor.TabIndex = 18
        Me.Txt_Ds_Segmento_Condutor.TabStop = False
        '
        'Txt_Sg_Segmento_Condutor
        '
        Me.Txt_Sg_Segmento_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Condutor.Location = New System.Drawing.Point(209, 91)
        Me.Txt_Sg_Segmento_Condutor.MaxLength = 100
        Me.Txt_Sg_Segmento_Condutor.Name = "Txt_Sg_Segmento_Condutor"
        Me.Txt_Sg_Segmento_Condutor.ReadOnly = True
        Me.Txt_Sg_Segmento_Condutor.Size = New System.Drawing.Size(222, 23)
        Me.Txt_Sg_Segmento_Condutor.TabIndex = 17
        Me.Txt_Sg_Segmento_Condutor.TabStop = False
        Me.Txt_Sg_Segmento_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado
        '
        Me.Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado.Controls.Add(Me.Pnl_Ramal_Ligacao_Laudo_Almox)
        Me.Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado.Name = "Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado"
        Me.Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado.Size = New System.Drawing.Size(934, 459)
        Me.Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado.TabIndex = 1
        Me.Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado.Text = "Almox. - Laudo"
        '
        'Pnl_Ramal_Ligacao_Laudo_Almox
        '
        Me.Pnl_Ramal_Ligacao_Laudo_Almox.Controls.Add(Me.Tlp_Ramal_Ligacao_Laudo_Dmv)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox.Controls.Add(Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox.Controls.Add(Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Ramal_Ligacao_Laudo_Almox.Location = New System.Drawing.Point(3, 3)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox.Name = "Pnl_Ramal_Ligacao_Laudo_Almox"
        Me.Pnl_Ramal_Ligacao_Laudo_Almox.Size = New System.Drawing.Size(928, 453)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox.TabIndex = 0
        '
        'Tlp_Ramal_Ligacao_Laudo_Dmv
        '
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.ColumnCount = 2
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.Controls.Add(Me.Dwg_Ramal_Ligacao_Laudo_Dmv, 1, 0)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.Controls.Add(Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action, 0, 0)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.Location = New System.Drawing.Point(0, 60)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.Name = "Tlp_Ramal_Ligacao_Laudo_Dmv"
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.RowCount = 1
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.Size = New System.Drawing.Size(928, 365)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.TabIndex = 1
        '
        'Dwg_Ramal_Ligacao_Laudo_Dmv
        '
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.AllowUserToResizeRows = False
        _Dwg_Ramal_Ligacao_Laudo_Dmv_Style_AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.AlternatingRowsDefaultCellStyle = _Dwg_Ramal_Ligacao_Laudo_Dmv_Style_AlternatingRowsDefaultCellStyle
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        _Dwg_Ramal_Ligacao_Laudo_Dmv_Style_ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.SystemColors.Control
        _Dwg_Ramal_Ligacao_Laudo_Dmv_Style_ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Dwg_Ramal_Ligacao_Laudo_Dmv_Style_ColumnHeadersDefaultCellStyle.ForeColor = System.Drawing.SystemColors.WindowText
        _Dwg_Ramal_Ligacao_Laudo_Dmv_Style_ColumnHeadersDefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        _Dwg_Ramal_Ligacao_Laudo_Dmv_Style_ColumnHeadersDefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.ColumnHeadersDefaultCellStyle = _Dwg_Ramal_Ligacao_Laudo_Dmv_Style_ColumnHeadersDefaultCellStyle
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Location = New System.Drawing.Point(47, 0)
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Name = "Dwg_Ramal_Ligacao_Laudo_Dmv"
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.ReadOnly = True
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.RowHeadersVisible = False
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.ShowCellToolTips = False
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Size = New System.Drawing.Size(881, 365)
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.TabIndex = 1
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv.TabStop = False
        '
        'Tlp_Ramal_Ligacao_Laudo_Dmv_Action
        '
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.ColumnCount = 1
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.Controls.Add(Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv, 0, 0)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.Controls.Add(Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv, 0, 1)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.Name = "Tlp_Ramal_Ligacao_Laudo_Dmv_Action"
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.RowCount = 2
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.Size = New System.Drawing.Size(41, 99)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.TabIndex = 0
        '
        'Pnl_Ramal_Ligacao_Laudo_Almox_Dados
        '
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Btn_Ramal_Ligacao_Localiza_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Ramal_Ligacao_Laudo)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Ramal_Ligacao_Sub_Ordem_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Id_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Ds_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Ordem_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Ramal_Ligacao_Ordem_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Ramal_Ligacao_Data_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Lbl_Ramal_Ligacao_Data_Apontamento_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Data_Laudo_Almox)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Controls.Add(Me.Btn_Ramal_Ligacao_Localiza_Outro_Laudo)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Margin = New System.Windows.Forms.Padding(1)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Name = "Pnl_Ramal_Ligacao_Laudo_Almox_Dados"
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.Size = New System.Drawing.Size(928, 60)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.TabIndex = 0
        '
        'Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox
        '
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.Location = New System.Drawing.Point(899, 32)
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.MaxLength = 20
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.Name = "Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox"
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.TabIndex = 15
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.TabStop = False
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.Text = "0"
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.Visible = False
        '
        'Lbl_Ramal_Ligacao_Laudo
        '
        Me.Lbl_Ramal_Ligacao_Laudo.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Laudo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lbl_Ramal_Ligacao_Laudo.Location = New System.Drawing.Point(6, 7)
        Me.Lbl_Ramal_Ligacao_Laudo.Name = "Lbl_Ramal_Ligacao_Laudo"
        Me.Lbl_Ramal_Ligacao_Laudo.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Ramal_Ligacao_Laudo.TabIndex = 0
        Me.Lbl_Ramal_Ligacao_Laudo.Text = "Cód.:"
        Me.Lbl_Ramal_Ligacao_Laudo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox
        '
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.Location = New System.Drawing.Point(677, 36)
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.Name = "Lbl_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox"
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.TabIndex = 13
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.Text = "Tipo:"
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ramal_Ligacao_Sub_Ordem_Laudo_Almox
        '
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.Location = New System.Drawing.Point(457, 36)
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.Name = "Lbl_Ramal_Ligacao_Sub_Ordem_Laudo_Almox"
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.TabIndex = 11
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.Text = "Sub-Ordem:"
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox
        '
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.Location = New System.Drawing.Point(716, 32)
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.Name = "Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox"
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.Size = New System.Drawing.Size(210, 23)
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.TabIndex = 14
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox
        '
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.Location = New System.Drawing.Point(535, 32)
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.Name = "Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox"
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.TabIndex = 12
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Ramal_Ligacao_Id_Laudo_Almox
        '
        Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.Location = New System.Drawing.Point(54, 3)
        Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.MaxLength = 20
        Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.Name = "Txt_Ramal_Ligacao_Id_Laudo_Almox"
        Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.TabIndex = 1
        Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.Text = "0"
        Me.Txt_Ramal_Ligacao_Id_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ramal_Ligacao_Ds_Laudo_Almox
        '
        Me.Txt_Ramal_Ligacao_Ds_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ramal_Ligacao_Ds_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Ds_Laudo_Almox.Location = New System.Drawing.Point(234, 3)
        Me.Txt_Ramal_Ligacao_Ds_Laudo_Almox.MaxLength = 255
        Me.Txt_Ramal_Ligacao_Ds_Laudo_Almox.Name = "Txt_Ramal_Ligacao_Ds_Laudo_Almox"
        Me.Txt_Ramal_Ligacao_Ds_Laudo_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Ds_Laudo_Almox.Size = New System.Drawing.Size(692, 23)
        Me.Txt_Ramal_Ligacao_Ds_Laudo_Almox.TabIndex = 4
        Me.Txt_Ramal_Ligacao_Ds_Laudo_Almox.TabStop = False
        '
        'Txt_Ramal_Ligacao_Ordem_Laudo_Almox
        '
        Me.Txt_Ramal_Ligacao_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ramal_Ligacao_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ramal_Ligacao_Ordem_Laudo_Almox.Location = New System.Drawing.Point(315, 32)
        Me.Txt_Ramal_Ligacao_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Ramal_Ligacao_Ordem_Laudo_Almox.Name = "Txt_Ramal_Ligacao_Ordem_Laudo_Almox"
        Me.Txt_Ramal_Ligacao_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Ordem_Laudo_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Ramal_Ligacao_Ordem_Laudo_Almox.TabIndex = 10
        Me.Txt_Ramal_Ligacao_Ordem_Laudo_Almox.TabStop = False
        '
        'Lbl_Ramal_Ligacao_Ordem_Laudo_Almox
        '
        Me.Lbl_Ramal_Ligacao_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ramal_Ligacao_Ordem_Laudo_Almox.Location = New System.Drawing.Point(262, 36)
        Me.Lbl_Ramal_Ligacao_Ordem_Laudo_Almox.Name = "Lbl_Ramal_Ligacao_Ordem_Laudo_Almox"
        Me.Lbl_Ramal_Ligacao_Ordem_Laudo_Almox.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Ramal_Ligacao_Ordem_Laudo_Almox.TabIndex = 9
        Me.Lbl_Ramal_Ligacao_Ordem_Laudo_Almox.Text = "Ordem:"
        Me.Lbl_Ramal_Ligacao_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ramal_Ligacao_Data_Laudo_Almox
        '
        Me.Lbl_Ramal_Ligacao_Data_Laudo_Almox.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Data_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Data_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ramal_Ligacao_Data_Laudo_Almox.Location = New System.Drawing.Point(6, 36)
        Me.Lbl_Ramal_Ligacao_Data_Laudo_Almox.Name = "Lbl_Ramal_Ligacao_Data_Laudo_Almox"
        Me.Lbl_Ramal_Ligacao_Data_Laudo_Almox.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Ramal_Ligacao_Data_Laudo_Almox.TabIndex = 5
        Me.Lbl_Ramal_Ligacao_Data_Laudo_Almox.Text = "Lancto:"
        Me.Lbl_Ramal_Ligacao_Data_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox
        '
        Me.Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.Location = New System.Drawing.Point(184, 32)
        Me.Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.MaxLength = 255
        Me.Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.Name = "Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox"
        Me.Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.TabIndex = 8
        Me.Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.TabStop = False
        Me.Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ramal_Ligacao_Data_Apontamento_Laudo_Almox
        '
        Me.Lbl_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.Location = New System.Drawing.Point(132, 36)
        Me.Lbl_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.Name = "Lbl_Ramal_Ligacao_Data_Apontamento_Laudo_Almox"
        Me.Lbl_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.TabIndex = 7
        Me.Lbl_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.Text = "Apont.:"
        Me.Lbl_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ramal_Ligacao_Data_Laudo_Almox
        '
        Me.Txt_Ramal_Ligacao_Data_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Data_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ramal_Ligacao_Data_Laudo_Almox.Location = New System.Drawing.Point(54, 32)
        Me.Txt_Ramal_Ligacao_Data_Laudo_Almox.MaxLength = 255
        Me.Txt_Ramal_Ligacao_Data_Laudo_Almox.Name = "Txt_Ramal_Ligacao_Data_Laudo_Almox"
        Me.Txt_Ramal_Ligacao_Data_Laudo_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Data_Laudo_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Ramal_Ligacao_Data_Laudo_Almox.TabIndex = 6
        Me.Txt_Ramal_Ligacao_Data_Laudo_Almox.TabStop = False
        Me.Txt_Ramal_Ligacao_Data_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pnl_Ramal_Ligacao_Laudo_Almox_Total
        '
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total.Controls.Add(Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total.Controls.Add(Me.Txt_Ramal_Ligacao_Laudo_Total_Metros)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total.Controls.Add(Me.Lbl_Ramal_Ligacao_Laudo_Total_Metros)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total.Controls.Add(Me.Lbl_Ramal_Ligacao_Laudo_Total_Quilos)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub

End Class
