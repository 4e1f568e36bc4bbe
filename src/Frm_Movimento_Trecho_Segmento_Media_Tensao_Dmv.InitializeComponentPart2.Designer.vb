Partial Class Frm_Movimento_Trecho_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '  
        'Txt_Ds_Laudo_Almox
        ' 
        Txt_Ds_Laudo_Almox.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Laudo_Almox.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Ds_Laudo_Almox.Location = New Point(239, 112)
        Txt_Ds_Laudo_Almox.MaxLength = 255
        Txt_Ds_Laudo_Almox.Name = "Txt_Ds_Laudo_Almox"
        Txt_Ds_Laudo_Almox.ReadOnly = True
        Txt_Ds_Laudo_Almox.Size = New Size(662, 23)
        Txt_Ds_Laudo_Almox.TabIndex = 20
        Txt_Ds_Laudo_Almox.TabStop = False
        ' 
        'Txt_Id_Laudo_Almox
        ' 
        Txt_Id_Laudo_Almox.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Id_Laudo_Almox.Location = New Point(73, 112)
        Txt_Id_Laudo_Almox.MaxLength = 20
        Txt_Id_Laudo_Almox.Name = "Txt_Id_Laudo_Almox"
        Txt_Id_Laudo_Almox.Size = New Size(130, 23)
        Txt_Id_Laudo_Almox.TabIndex = 18
        Txt_Id_Laudo_Almox.Text = "0"
        Txt_Id_Laudo_Almox.TextAlign = HorizontalAlignment.Right
        ' 
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old
        ' 
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.BackColor = SystemColors.Control
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Location = New Point(376, 88)
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.MaxLength = 255
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old"
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.ReadOnly = True
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Size = New Size(525, 23)
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabIndex = 16
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabStop = False
        ' 
        'Lbl_Pat_Det_Old
        ' 
        Lbl_Pat_Det_Old.AutoSize = True
        Lbl_Pat_Det_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Pat_Det_Old.Location = New Point(6, 92)
        Lbl_Pat_Det_Old.Name = "Lbl_Pat_Det_Old"
        Lbl_Pat_Det_Old.Size = New Size(33, 15)
        Lbl_Pat_Det_Old.TabIndex = 12
        Lbl_Pat_Det_Old.Text = "Vida:"
        Lbl_Pat_Det_Old.TextAlign = ContentAlignment.TopRight
        ' 
        'Txt_Id_Pat_Det_Old
        ' 
        Txt_Id_Pat_Det_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Id_Pat_Det_Old.Location = New Point(73, 88)
        Txt_Id_Pat_Det_Old.MaxLength = 20
        Txt_Id_Pat_Det_Old.Name = "Txt_Id_Pat_Det_Old"
        Txt_Id_Pat_Det_Old.ReadOnly = True
        Txt_Id_Pat_Det_Old.Size = New Size(130, 23)
        Txt_Id_Pat_Det_Old.TabIndex = 13
        Txt_Id_Pat_Det_Old.TabStop = False
        Txt_Id_Pat_Det_Old.Text = "0"
        Txt_Id_Pat_Det_Old.TextAlign = HorizontalAlignment.Right
        ' 
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old
        ' 
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.BackColor = SystemColors.Control
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Location = New Point(205, 88)
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.MaxLength = 10
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old"
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.ReadOnly = True
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Size = New Size(33, 23)
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabIndex = 14
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabStop = False
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TextAlign = HorizontalAlignment.Right
        ' 
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old
        ' 
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.BackColor = SystemColors.Control
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Location = New Point(239, 88)
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.MaxLength = 255
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old"
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.ReadOnly = True
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Size = New Size(136, 23)
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabIndex = 15
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabStop = False
        ' 
        'Lbl_Regiao_Old
        ' 
        Lbl_Regiao_Old.AutoSize = True
        Lbl_Regiao_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Regiao_Old.Location = New Point(6, 68)
        Lbl_Regiao_Old.Name = "Lbl_Regiao_Old"
        Lbl_Regiao_Old.Size = New Size(46, 15)
        Lbl_Regiao_Old.TabIndex = 8
        Lbl_Regiao_Old.Text = "Região:"
        Lbl_Regiao_Old.TextAlign = ContentAlignment.TopRight
        ' 
        'Txt_Id_Regiao_Old
        ' 
        Txt_Id_Regiao_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Id_Regiao_Old.Location = New Point(73, 64)
        Txt_Id_Regiao_Old.MaxLength = 20
        Txt_Id_Regiao_Old.Name = "Txt_Id_Regiao_Old"
        Txt_Id_Regiao_Old.ReadOnly = True
        Txt_Id_Regiao_Old.Size = New Size(130, 23)
        Txt_Id_Regiao_Old.TabIndex = 9
        Txt_Id_Regiao_Old.TabStop = False
        Txt_Id_Regiao_Old.Text = "0"
        Txt_Id_Regiao_Old.TextAlign = HorizontalAlignment.Right
        ' 
        'Txt_Sg_Regiao_Old
        ' 
        Txt_Sg_Regiao_Old.BackColor = SystemColors.Control
        Txt_Sg_Regiao_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Sg_Regiao_Old.Location = New Point(205, 64)
        Txt_Sg_Regiao_Old.MaxLength = 2
        Txt_Sg_Regiao_Old.Name = "Txt_Sg_Regiao_Old"
        Txt_Sg_Regiao_Old.ReadOnly = True
        Txt_Sg_Regiao_Old.Size = New Size(33, 23)
        Txt_Sg_Regiao_Old.TabIndex = 10
        Txt_Sg_Regiao_Old.TabStop = False
        Txt_Sg_Regiao_Old.TextAlign = HorizontalAlignment.Right
        ' 
        'Txt_Ds_Regiao_Old
        ' 
        Txt_Ds_Regiao_Old.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Regiao_Old.BackColor = SystemColors.Control
        Txt_Ds_Regiao_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Ds_Regiao_Old.Location = New Point(239, 64)
        Txt_Ds_Regiao_Old.MaxLength = 255
        Txt_Ds_Regiao_Old.Name = "Txt_Ds_Regiao_Old"
        Txt_Ds_Regiao_Old.ReadOnly = True
        Txt_Ds_Regiao_Old.Size = New Size(662, 23)
        Txt_Ds_Regiao_Old.TabIndex = 11
        Txt_Ds_Regiao_Old.TabStop = False
        ' 
        'Txt_Sg_Segmento_Media_Tensao_Old
        ' 
        Txt_Sg_Segmento_Media_Tensao_Old.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Sg_Segmento_Media_Tensao_Old.CharacterCasing = CharacterCasing.Upper
        Txt_Sg_Segmento_Media_Tensao_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Sg_Segmento_Media_Tensao_Old.Location = New Point(288, 16)
        Txt_Sg_Segmento_Media_Tensao_Old.MaxLength = 30
        Txt_Sg_Segmento_Media_Tensao_Old.Name = "Txt_Sg_Segmento_Media_Tensao_Old"
        Txt_Sg_Segmento_Media_Tensao_Old.ReadOnly = True
        Txt_Sg_Segmento_Media_Tensao_Old.Size = New Size(430, 23)
        Txt_Sg_Segmento_Media_Tensao_Old.TabIndex = 3
        Txt_Sg_Segmento_Media_Tensao_Old.TabStop = False
        ' 
        'Lbl_Sg_Segmento_Media_Tensao_Old
        ' 
        Lbl_Sg_Segmento_Media_Tensao_Old.AutoSize = True
        Lbl_Sg_Segmento_Media_Tensao_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Sg_Segmento_Media_Tensao_Old.Location = New Point(252, 20)
        Lbl_Sg_Segmento_Media_Tensao_Old.Name = "Lbl_Sg_Segmento_Media_Tensao_Old"
        Lbl_Sg_Segmento_Media_Tensao_Old.Size = New Size(35, 15)
        Lbl_Sg_Segmento_Media_Tensao_Old.TabIndex = 2
        Lbl_Sg_Segmento_Media_Tensao_Old.Text = "Sigla:"
        Lbl_Sg_Segmento_Media_Tensao_Old.TextAlign = ContentAlignment.TopRight
        ' 
        'Lbl_Dt_Retirada
        ' 
        Lbl_Dt_Retirada.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Lbl_Dt_Retirada.AutoSize = True
        Lbl_Dt_Retirada.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Dt_Retirada.Location = New Point(724, 20)
        Lbl_Dt_Retirada.Name = "Lbl_Dt_Retirada"
        Lbl_Dt_Retirada.Size = New Size(74, 15)
        Lbl_Dt_Retirada.TabIndex = 4
        Lbl_Dt_Retirada.Text = "Retirado em:"
        Lbl_Dt_Retirada.TextAlign = ContentAlignment.TopRight
        ' 
        'Dtp_Dt_Retirada
        ' 
        Dtp_Dt_Retirada.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Dtp_Dt_Retirada.Format = DateTimePickerFormat.[Short]
        Dtp_Dt_Retirada.Location = New Point(806, 16)
        Dtp_Dt_Retirada.Name = "Dtp_Dt_Retirada"
        Dtp_Dt_Retirada.Size = New Size(95, 23)
        Dtp_Dt_Retirada.TabIndex = 5
        ' 
        'Txt_Ds_Segmento_Media_Tensao_Old
        ' 
        Txt_Ds_Segmento_Media_Tensao_Old.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Segmento_Media_Tensao_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Ds_Segmento_Media_Tensao_Old.Location = New Point(73, 40)
        Txt_Ds_Segmento_Media_Tensao_Old.MaxLength = 255
        Txt_Ds_Segmento_Media_Tensao_Old.Name = "Txt_Ds_Segmento_Media_Tensao_Old"
        Txt_Ds_Segmento_Media_Tensao_Old.ReadOnly = True
        Txt_Ds_Segmento_Media_Tensao_Old.Size = New Size(828, 23)
        Txt_Ds_Segmento_Media_Tensao_Old.TabIndex = 7
        Txt_Ds_Segmento_Media_Tensao_Old.TabStop = False
        ' 
        'Lbl_Ds_Segmento_Media_Tensao_Old
        ' 
        Lbl_Ds_Segmento_Media_Tensao_Old.AutoSize = True
        Lbl_Ds_Segmento_Media_Tensao_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Ds_Segmento_Media_Tensao_Old.Location = New Point(6, 43)
        Lbl_Ds_Segmento_Media_Tensao_Old.Name = "Lbl_Ds_Segmento_Media_Tensao_Old"
        Lbl_Ds_Segmento_Media_Tensao_Old.Size = New Size(61, 15)
        Lbl_Ds_Segmento_Media_Tensao_Old.TabIndex = 6
        Lbl_Ds_Segmento_Media_Tensao_Old.Text = "Descrição:"
        Lbl_Ds_Segmento_Media_Tensao_Old.TextAlign = ContentAlignment.TopRight
        ' 
        'Txt_Id_Segmento_Media_Tensao_Old
        ' 
        Txt_Id_Segmento_Media_Tensao_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Id_Segmento_Media_Tensao_Old.Location = New Point(73, 16)
        Txt_Id_Segmento_Media_Tensao_Old.MaxLength = 20
        Txt_Id_Segmento_Media_Tensao_Old.Name = "Txt_Id_Segmento_Media_Tensao_Old"
        Txt_Id_Segmento_Media_Tensao_Old.ReadOnly = True
        Txt_Id_Segmento_Media_Tensao_Old.Size = New Size(130, 23)
        Txt_Id_Segmento_Media_Tensao_Old.TabIndex = 1
        Txt_Id_Segmento_Media_Tensao_Old.TabStop = False
        Txt_Id_Segmento_Media_Tensao_Old.Text = "0"
        Txt_Id_Segmento_Media_Tensao_Old.TextAlign = HorizontalAlignment.Right
        ' 
        'Lbl_Id_Segmento_Media_Tensao_Old
        ' 
        Lbl_Id_Segmento_Media_Tensao_Old.AutoSize = True
        Lbl_Id_Segmento_Media_Tensao_Old.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Id_Segmento_Media_Tensao_Old.Location = New Point(6, 19)
        Lbl_Id_Segmento_Media_Tensao_Old.Name = "Lbl_Id_Segmento_Media_Tensao_Old"
        Lbl_Id_Segmento_Media_Tensao_Old.Size = New Size(49, 15)
        Lbl_Id_Segmento_Media_Tensao_Old.TabIndex = 0
        Lbl_Id_Segmento_Media_Tensao_Old.Text = "Código:"
        Lbl_Id_Segmento_Media_Tensao_Old.TextAlign = ContentAlignment.TopRight
        ' 
        'Gbx_Tipo_Pnt_Mov_Clas
        ' 
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Reg_Ult_Tipo_Motivo_Movimento)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Reg_Pri_Tipo_Motivo_Movimento)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Reg_Prox_Tipo_Motivo_Movimento)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Reg_Ant_Tipo_Motivo_Movimento)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Cadastro_Tipo_Motivo_Movimento)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Txt_Sg_Tipo_Motivo_Movimento)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Lbl_Tipo_Motivo_Movimento)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Txt_Ds_Tipo_Motivo_Movimento)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Localiza_Tipo_Motivo_Movimento)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Txt_Id_Tipo_Motivo_Movimento)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Reg_Ult_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Lbl_Observacao)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Reg_Pri_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Txt_Observacao)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Reg_Prox_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Reg_Ant_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Cadastro_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Txt_Sg_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Lbl_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Txt_Ds_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Localiza_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Txt_Id_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Location = New Point(6, 774)
        Gbx_Tipo_Pnt_Mov_Clas.Name = "Gbx_Tipo_Pnt_Mov_Clas"
        Gbx_Tipo_Pnt_Mov_Clas.Size = New Size(909, 95)
        Gbx_Tipo_Pnt_Mov_Clas.TabIndex = 6
        Gbx_Tipo_Pnt_Mov_Clas.TabStop = False
        Gbx_Tipo_Pnt_Mov_Clas.Text = "Outros"
        ' 
        'Btn_Reg_Ult_Tipo_Motivo_Movimento
        ' 
        Btn_Reg_Ult_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Tipo_Motivo_Movimento.Location = New Point(297, 16)
        Btn_Reg_Ult_Tipo_Motivo_Movimento.Name = "Btn_Reg_Ult_Tipo_Motivo_Movimento"
        Btn_Reg_Ult_Tipo_Motivo_Movimento.Size = New Size(23, 23)
        Btn_Reg_Ult_Tipo_Motivo_Movimento.TabIndex = 6
        Btn_Reg_Ult_Tipo_Motivo_Movimento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Tipo_Motivo_Movimento, "Último Registro")
        Btn_Reg_Ult_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        ' 
        'Btn_Reg_Pri_Tipo_Motivo_Movimento
        ' 
        Btn_Reg_Pri_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_primeiro
        Btn_Reg_Pri_Tipo_Motivo_Movimento.Location = New Point(228, 16)
        Btn_Reg_Pri_Tipo_Motivo_Movimento.Name = "Btn_Reg_Pri_Tipo_Motivo_Movimento"
        Btn_Reg_Pri_Tipo_Motivo_Movimento.Size = New Size(23, 23)
        Btn_Reg_Pri_Tipo_Motivo_Movimento.TabIndex = 3
        Btn_Reg_Pri_Tipo_Motivo_Movimento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Tipo_Motivo_Movimento, "Primeiro Registro")
        Btn_Reg_Pri_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        ' 
        'Btn_Reg_Prox_Tipo_Motivo_Movimento
        ' 
        Btn_Reg_Prox_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_proximo
        Btn_Reg_Prox_Tipo_Motivo_Movimento.Location = New Point(274, 16)
        Btn_Reg_Prox_Tipo_Motivo_Movimento.Name = "Btn_Reg_Prox_Tipo_Motivo_Movimento"
        Btn_Reg_Prox_Tipo_Motivo_Movimento.Size = New Size(23, 23)
        Btn_Reg_Prox_Tipo_Motivo_Movimento.TabIndex = 5
        Btn_Reg_Prox_Tipo_Motivo_Movimento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Tipo_Motivo_Movimento, "Próximo Registro")
        Btn_Reg_Prox_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        ' 
        'Btn_Reg_Ant_Tipo_Motivo_Movimento
        ' 
        Btn_Reg_Ant_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Tipo_Motivo_Movimento.Location = New Point(251, 16)
        Btn_Reg_Ant_Tipo_Motivo_Movimento.Name = "Btn_Reg_Ant_Tipo_Motivo_Movimento"
        Btn_Reg_Ant_Tipo_Motivo_Movimento.Size = New Size(23, 23)
        Btn_Reg_Ant_Tipo_Motivo_Movimento.TabIndex = 4
        Btn_Reg_Ant_Tipo_Motivo_Movimento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Tipo_Motivo_Movimento, "Registro Anterior")
        Btn_Reg_Ant_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        ' 
        'Btn_Cadastro_Tipo_Motivo_Movimento
        ' 
        Btn_Cadastro_Tipo_Motivo_Movimento.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_Cadastro_Tipo_Motivo_Movimento.Image = My.Resources.Resources.add1
        Btn_Cadastro_Tipo_Motivo_Movimento.Location = New Point(320, 16)
        Btn_Cadastro_Tipo_Motivo_Movimento.Name = "Btn_Cadastro_Tipo_Motivo_Movimento"
        Btn_Cadastro_Tipo_Motivo_Movimento.Size = New Size(23, 23)
        Btn_Cadastro_Tipo_Motivo_Movimento.TabIndex = 7
        Btn_Cadastro_Tipo_Motivo_Movimento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Tipo_Motivo_Movimento, "Cadastro")
        Btn_Cadastro_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        ' 
        'Txt_Sg_Tipo_Motivo_Movimento
        ' 
        Txt_Sg_Tipo_Motivo_Movimento.BackColor = SystemColors.Control
        Txt_Sg_Tipo_Motivo_Movimento.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Sg_Tipo_Motivo_Movimento.Location = New Point(344, 16)
        Txt_Sg_Tipo_Motivo_Movimento.MaxLength = 2
        Txt_Sg_Tipo_Motivo_Movimento.Name = "Txt_Sg_Tipo_Motivo_Movimento"
        Txt_Sg_Tipo_Motivo_Movimento.ReadOnly = True
        Txt_Sg_Tipo_Motivo_Movimento.Size = New Size(36, 23)
        Txt_Sg_Tipo_Motivo_Movimento.TabIndex = 8
        Txt_Sg_Tipo_Motivo_Movimento.TabStop = False
        Txt_Sg_Tipo_Motivo_Movimento.TextAlign = HorizontalAlignment.Center
        ' 
        'Lbl_Tipo_Motivo_Movimento
        ' 
        Lbl_Tipo_Motivo_Movimento.AutoSize = True
        Lbl_Tipo_Motivo_Movimento.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Tipo_Motivo_Movimento.Location = New Point(6, 20)
        Lbl_Tipo_Motivo_Movimento.Name = "Lbl_Tipo_Motivo_Movimento"
        Lbl_Tipo_Motivo_Movimento.Size = New Size(48, 15)
        Lbl_Tipo_Motivo_Movimento.TabIndex = 0
        Lbl_Tipo_Motivo_Movimento.Text = "Motivo:"
        Lbl_Tipo_Motivo_Movimento.TextAlign = ContentAlignment.TopRight
        ' 
        'Txt_Ds_Tipo_Motivo_Movimento
        ' 
        Txt_Ds_Tipo_Motivo_Movimento.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Tipo_Motivo_Movimento.BackColor = SystemColors.Control
        Txt_Ds_Tipo_Motivo_Movimento.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Ds_Tipo_Motivo_Movimento.Location = New Point(381, 16)
        Txt_Ds_Tipo_Motivo_Movimento.MaxLength = 255
        Txt_Ds_Tipo_Motivo_Movimento.Name = "Txt_Ds_Tipo_Motivo_Movimento"
        Txt_Ds_Tipo_Motivo_Movimento.ReadOnly = True
        Txt_Ds_Tipo_Motivo_Movimento.Size = New Size(520, 23)
        Txt_Ds_Tipo_Motivo_Movimento.TabIndex = 9
        Txt_Ds_Tipo_Motivo_Movimento.TabStop = False
        ' 
        'Btn_Localiza_Tipo_Motivo_Movimento
        ' 
        Btn_Localiza_Tipo_Motivo_Movimento.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_Localiza_Tipo_Motivo_Movimento.Image = My.Resources.Resources.search1
        Btn_Localiza_Tipo_Motivo_Movimento.Location = New Point(205, 16)
        Btn_Localiza_Tipo_Motivo_Movimento.Name = "Btn_Localiza_Tipo_Motivo_Movimento"
        Btn_Localiza_Tipo_Motivo_Movimento.Size = New Size(23, 23)
        Btn_Localiza_Tipo_Motivo_Movimento.TabIndex = 2
        Btn_Localiza_Tipo_Motivo_Movimento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Tipo_Motivo_Movimento, "Localiza")
        Btn_Localiza_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        ' 
        'Txt_Id_Tipo_Motivo_Movimento
        ' 
        Txt_Id_Tipo_Motivo_Movimento.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Id_Tipo_Motivo_Movimento.Location = New Point(73, 16)
        Txt_Id_Tipo_Motivo_Movimento.MaxLength = 20
        Txt_Id_Tipo_Motivo_Movimento.Name = "Txt_Id_Tipo_Motivo_Movimento"
        Txt_Id_Tipo_Motivo_Movimento.Size = New Size(130, 23)
        Txt_Id_Tipo_Motivo_Movimento.TabIndex = 1
        Txt_Id_Tipo_Motivo_Movimento.Text = "0"
        Txt_Id_Tipo_Motivo_Movimento.TextAlign = HorizontalAlignment.Right
        ' 
        'Btn_Reg_Ult_Tipo_Pnt_Mov_Clas
        ' 
        Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Location = New Point(297, 40)
        Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Ult_Tipo_Pnt_Mov_Clas"
        Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Size = New Size(23, 23)
        Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.TabIndex = 16
        Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Tipo_Pnt_Mov_Clas, "Último Registro")
        Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        ' 
        'Lbl_Observacao
        ' 
        Lbl_Observacao.AutoSize = True
        Lbl_Observacao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Observacao.Location = New Point(6, 68)
        Lbl_Observacao.Name = "Lbl_Observacao"
        Lbl_Observacao.Size = New Size(34, 15)
        Lbl_Observacao.TabIndex = 20
        Lbl_Observacao.Text = "Obs.:"
        Lbl_Observacao.TextAlign = ContentAlignment.TopRight
        ' 
        'Btn_Reg_Pri_Tipo_Pnt_Mov_Clas
        ' 
        Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_primeiro
        Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Location = New Point(228, 40)
        Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Pri_Tipo_Pnt_Mov_Clas"
        Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Size = New Size(23, 23)
        Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.TabIndex = 13
        Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Tipo_Pnt_Mov_Clas, "Primeiro Registro")
        Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        ' 
        'Txt_Observacao
        ' 
        Txt_Observacao.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Observacao.Location = New Point(73, 64)
        Txt_Observacao.MaxLength = 255
        Txt_Observacao.Multiline = True
        Txt_Observacao.Name = "Txt_Observacao"
        Txt_Observacao.ScrollBars = ScrollBars.Vertical
        Txt_Observacao.Size = New Size(828, 26)
        Txt_Observacao.TabIndex = 21
        ' 
        'Btn_Reg_Prox_Tipo_Pnt_Mov_Clas
        ' 
        Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_proximo
        Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Location = New Point(274, 40)
        Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Prox_Tipo_Pnt_Mov_Clas"
        Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Size = New Size(23, 23)
        Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.TabIndex = 15
        Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Tipo_Pnt_Mov_Clas, "Próximo Registro")
        Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        ' 
        'Btn_Reg_Ant_Tipo_Pnt_Mov_Clas
        ' 
        Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Location = New Point(251, 40)
        Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Ant_Tipo_Pnt_Mov_Clas"
        Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Size = New Size(23, 23)
        Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.TabIndex = 14
        Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Tipo_Pnt_Mov_Clas, "Registro Anterior")
        Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        ' 
        'Btn_Cadastro_Tipo_Pnt_Mov_Clas
        ' 
        Btn_Cadastro_Tipo_Pnt_Mov_Clas.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_Cadastro_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.add1
        Btn_Cadastro_Tipo_Pnt_Mov_Clas.Location = New Point(320, 40)
        Btn_Cadastro_Tipo_Pnt_Mov_Clas.Name = "Btn_Cadastro_Tipo_Pnt_Mov_Clas"
        Btn_Cadastro_Tipo_Pnt_Mov_Clas.Size = New Size(23, 23)
        Btn_Cadastro_Tipo_Pnt_Mov_Clas.TabIndex = 17
        Btn_Cadastro_Tipo_Pnt_Mov_Clas.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Tipo_Pnt_Mov_Clas, "Cadastro")
        Btn_Cadastro_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        ' 
        'Txt_Sg_Tipo_Pnt_Mov_Clas
        ' 
        Txt_Sg_Tipo_Pnt_Mov_Clas.BackColor = SystemColors.Control
        Txt_Sg_Tipo_Pnt_Mov_Clas.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Sg_Tipo_Pnt_Mov_Clas.Location = New Point(344, 40)
        Txt_Sg_Tipo_Pnt_Mov_Clas.MaxLength = 2
        Txt_Sg_Tipo_Pnt_Mov_Clas.Name = "Txt_Sg_Tipo_Pnt_Mov_Clas"
        Txt_Sg_Tipo_Pnt_Mov_Clas.ReadOnly = True
        Txt_Sg_Tipo_Pnt_Mov_Clas.Size = New Size(36, 23)
        Txt_Sg_Tipo_Pnt_Mov_Clas.TabIndex = 18
        Txt_Sg_Tipo_Pnt_Mov_Clas.TabStop = False
        Txt_Sg_Tipo_Pnt_Mov_Clas.TextAlign = HorizontalAlignment.Center
        ' 
        'Lbl_Tipo_Pnt_Mov_Clas
        ' 
        Lbl_Tipo_Pnt_Mov_Clas.AutoSize = True
        Lbl_Tipo_Pnt_Mov_Clas.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Tipo_Pnt_Mov_Clas.Location = New Point(6, 44)
        Lbl_Tipo_Pnt_Mov_Clas.Name = "Lbl_Tipo_Pnt_Mov_Clas"
        Lbl_Tipo_Pnt_Mov_Clas.Size = New Size(47, 15)
        Lbl_Tipo_Pnt_Mov_Clas.TabIndex = 10
        Lbl_Tipo_Pnt_Mov_Clas.Text = "Classif.:"
        Lbl_Tipo_Pnt_Mov_Clas.TextAlign = ContentAlignment.TopRight
        ' 
        'Txt_Ds_Tipo_Pnt_Mov_Clas
        ' 
        Txt_Ds_Tipo_Pnt_Mov_Clas.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Tipo_Pnt_Mov_Clas.BackColor = SystemColors.Control
        Txt_Ds_Tipo_Pnt_Mov_Clas.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Ds_Tipo_Pnt_Mov_Clas.Location = New Point(381, 40)
        Txt_Ds_Tipo_Pnt_Mov_Clas.MaxLength = 255
        Txt_Ds_Tipo_Pnt_Mov_Clas.Name = "Txt_Ds_Tipo_Pnt_Mov_Clas"
        Txt_Ds_Tipo_Pnt_Mov_Clas.ReadOnly = True
        Txt_Ds_Tipo_Pnt_Mov_Clas.Size = New Size(520, 23)
        Txt_Ds_Tipo_Pnt_Mov_Clas.TabIndex = 19
        Txt_Ds_Tipo_Pnt_Mov_Clas.TabStop = False
        ' 
        'Btn_Localiza_Tipo_Pnt_Mov_Clas
        ' 
        Btn_Localiza_Tipo_Pnt_Mov_Clas.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_Localiza_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.search1
        Btn_Localiza_Tipo_Pnt_Mov_Clas.Location = New Point(205, 40)
        Btn_Localiza_Tipo_Pnt_Mov_Clas.Name = "Btn_Localiza_Tipo_Pnt_Mov_Clas"
        Btn_Localiza_Tipo_Pnt_Mov_Clas.Size = New Size(23, 23)
        Btn_Localiza_Tipo_Pnt_Mov_Clas.TabIndex = 12
        Btn_Localiza_Tipo_Pnt_Mov_Clas.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Tipo_Pnt_Mov_Clas, "Localiza")
        Btn_Localiza_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        ' 
        'Txt_Id_Tipo_Pnt_Mov_Clas
        ' 
        Txt_Id_Tipo_Pnt_Mov_Clas.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Id_Tipo_Pnt_Mov_Clas.Location = New Point(73, 40)
        Txt_Id_Tipo_Pnt_Mov_Clas.MaxLength = 20
        Txt_Id_Tipo_Pnt_Mov_Clas.Name = "Txt_Id_Tipo_Pnt_Mov_Clas"
        Txt_Id_Tipo_Pnt_Mov_Clas.Size = New Size(130, 23)
        Txt_Id_Tipo_Pnt_Mov_Clas.TabIndex = 11
        Txt_Id_Tipo_Pnt_Mov_Clas.Text = "0"
        Txt_Id_Tipo_Pnt_Mov_Clas.TextAlign = HorizontalAlignment.Right
        ' 
        'Gbx_Segmento_Media_Tensao_Instalar
        ' 
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Lbl_Saida)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Txt_Ds_Saida_Almox)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Txt_Id_Saida_Almox)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Txt_Pat_Det_Sub_Ordem_Bd_Vida)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Lbl_Pat_Det)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Txt_Id_Pat_Det)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Txt_Pat_Det_Modelo_Ordem_Bd_Vida)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Txt_Pat_Det_Cod_Ordem_Bd_Vida)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Lbl_Regiao)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Txt_Id_Regiao)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Txt_Sg_Regiao)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Txt_Ds_Regiao)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Txt_Sg_Segmento_Media_Tensao)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Lbl_Sg_Segmento_Media_Tensao)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Lbl_Dt_Instalacao)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Dtp_Dt_Instalacao)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Btn_Cadastro_Segmento_Media_Tensao)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Btn_Localiza_Segmento_Media_Tensao)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Txt_Ds_Segmento_Media_Tensao)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Lbl_Ds_Segmento_Media_Tensao)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Txt_Id_Segmento_Media_Tensao)
        Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Lbl_Id_Segmento_Media_Tensao)
        Gbx_Segmento_Media_Tensao_Instalar.Location = New Point(6, 635)
        Gbx_Segmento_Media_Tensao_Instalar.Name = "Gbx_Segmento_Media_Tensao_Instalar"
        Gbx_Segmento_Media_Tensao_Instalar.Size = New Size(909, 139)
        Gbx_Segmento_Media_Tensao_Instalar.TabIndex = 5
        Gbx_Segmento_Media_Tensao_Instalar.TabStop = False
        Gbx_Segmento_Media_Tensao_Instalar.Text = "Segmento de Média Tensão - Instalar"
        ' 
        'Lbl_Saida
        ' 
        Lbl_Saida.AutoSize = True
        Lbl_Saida.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Saida.Location = New Point(6, 116)
        Lbl_Saida.Name = "Lbl_Saida"
        Lbl_Saida.Size = New Size(67, 15)
        Lbl_Saida.TabIndex = 19
        Lbl_Saida.Text = "Requisição:"
        Lbl_Saida.TextAlign = ContentAlignment.TopRight
        ' 
        'Txt_Ds_Saida_Almox
        ' 
        Txt_Ds_Saida_Almox.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Saida_Almox.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Ds_Saida_Almox.Location = New Point(205, 112)
        Txt_Ds_Saida_Almox.MaxLength = 255
        Txt_Ds_Saida_Almox.Name = "Txt_Ds_Saida_Almox"
        Txt_Ds_Saida_Almox.ReadOnly = True
        Txt_Ds_Saida_Almox.Size = New Size(696, 23)
        Txt_Ds_Saida_Almox.TabIndex = 21
        Txt_Ds_Saida_Almox.TabStop = False
        ' 
        'Txt_Id_Saida_Almox
        ' 
        Txt_Id_Saida_Almox.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Id_Saida_Almox.Location = New Point(73, 112)
        Txt_Id_Saida_Almox.MaxLength = 20
        Txt_Id_Saida_Almox.Name = "Txt_Id_Saida_Almox"
        Txt_Id_Saida_Almox.Size = New Size(130, 23)
        Txt_Id_Saida_Almox.TabIndex = 20
        Txt_Id_Saida_Almox.Text = "0"
        Txt_Id_Saida_Almox.TextAlign = HorizontalAlignment.Right
        ' 
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida
        ' 
        Txt_Pat_Det_Sub_Ordem_Bd_Vida.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Pat_Det_Sub_Ordem_Bd_Vida.BackColor = SystemColors.Control
        Txt_Pat_Det_Sub_Ordem_Bd_Vida.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Pat_Det_Sub_Ordem_Bd_Vida.Location = New Point(376, 88)
        Txt_Pat_Det_Sub_Ordem_Bd_Vida.MaxLength = 255
        Txt_Pat_Det_Sub_Ordem_Bd_Vida.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida"
        Txt_Pat_Det_Sub_Ordem_Bd_Vida.ReadOnly = True
        Txt_Pat_Det_Sub_Ordem_Bd_Vida.Size = New Size(525, 23)
        Txt_Pat_Det_Sub_Ordem_Bd_Vida.TabIndex = 18
        Txt_Pat_Det_Sub_Ordem_Bd_Vida.TabStop = False
        ' 
        'Lbl_Pat_Det
        ' 
        Lbl_Pat_Det.AutoSize = True
        Lbl_Pat_Det.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Pat_Det.Location = New Point(6, 92)
        Lbl_Pat_Det.Name = "Lbl_Pat_Det"
        Lbl_Pat_Det.Size = New Size(33, 15)
        Lbl_Pat_Det.TabIndex = 14
        Lbl_Pat_Det.Text = "Vida:"
        Lbl_Pat_Det.TextAlign = ContentAlignment.TopRight
        ' 
        'Txt_Id_Pat_Det
        ' 
        Txt_Id_Pat_Det.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Id_Pat_Det.Location = New Point(73, 88)
        Txt_Id_Pat_Det.MaxLength = 20
        Txt_Id_Pat_Det.Name = "Txt_Id_Pat_Det"
        Txt_Id_Pat_Det.ReadOnly = True
        Txt_Id_Pat_Det.Size = New Size(130, 23)
        Txt_Id_Pat_Det.TabIndex = 15
        Txt_Id_Pat_Det.TabStop = False
        Txt_Id_Pat_Det.Text = "0"
        Txt_Id_Pat_Det.TextAlign = HorizontalAlignment.Right
        ' 
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida
        ' 
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida.BackColor = SystemColors.Control
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida.Location = New Point(205, 88)
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida.MaxLength = 10
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida"
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida.ReadOnly = True
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida.Size = New Size(33, 23)
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida.TabIndex = 16
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida.TabStop = False
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida.TextAlign = HorizontalAlignment.Right
        ' 
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida
        ' 
        Txt_Pat_Det_Cod_Ordem_Bd_Vida.BackColor = SystemColors.Control
        Txt_Pat_Det_Cod_Ordem_Bd_Vida.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Pat_Det_Cod_Ordem_Bd_Vida.Location = New Point(239, 88)
        Txt_Pat_Det_Cod_Ordem_Bd_Vida.MaxLength = 255
        Txt_Pat_Det_Cod_Ordem_Bd_Vida.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida"
        Txt_Pat_Det_Cod_Ordem_Bd_Vida.ReadOnly = True
        Txt_Pat_Det_Cod_Ordem_Bd_Vida.Size = New Size(136, 23)
        Txt_Pat_Det_Cod_Ordem_Bd_Vida.TabIndex = 17
        Txt_Pat_Det_Cod_Ordem_Bd_Vida.TabStop = False
        ' 
        'Lbl_Regiao
        ' 
        Lbl_Regiao.AutoSize = True
        Lbl_Regiao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Regiao.Location = New Point(6, 68)
        Lbl_Regiao.Name = "Lbl_Regiao"
        Lbl_Regiao.Size = New Size(46, 15)
        Lbl_Regiao.TabIndex = 10
        Lbl_Regiao.Text = "Região:"
        Lbl_Regiao.TextAlign = ContentAlignment.TopRight
        ' 
        'Txt_Id_Regiao
        ' 
        Txt_Id_Regiao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Id_Regiao.Location = New Point(73, 64)
        Txt_Id_Regiao.MaxLength = 20
        Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Txt_Id_Regiao.ReadOnly = True
        Txt_Id_Regiao.Size = New Size(130, 23)
        Txt_Id_Regiao.TabIndex = 11
        Txt_Id_Regiao.TabStop = False
        Txt_Id_Regiao.Text = "0"
        Txt_Id_Regiao.TextAlign = HorizontalAlignment.Right
        ' 
        'Txt_Sg_Regiao
        ' 
        Txt_Sg_Regiao.BackColor = SystemColors.Control
        Txt_Sg_Regiao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Sg_Regiao.Location = New Point(205, 64)
        Txt_Sg_Regiao.MaxLength = 2
        Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Txt_Sg_Regiao.ReadOnly = True
        Txt_Sg_Regiao.Size = New Size(33, 23)
        Txt_Sg_Regiao.TabIndex = 12
        Txt_Sg_Regiao.TabStop = False
        Txt_Sg_Regiao.TextAlign = HorizontalAlignment.Right
        ' 
        'Txt_Ds_Regiao
        ' 
        Txt_Ds_Regiao.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Regiao.BackColor = SystemColors.Control
        Txt_Ds_Regiao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Ds_Regiao.Location = New Point(239, 64)
        Txt_Ds_Regiao.MaxLength = 255
        Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Txt_Ds_Regiao.ReadOnly = True
        Txt_Ds_Regiao.Size = New Size(662, 23)
        Txt_Ds_Regiao.TabIndex = 13
        Txt_Ds_Regiao.TabStop = False
        ' 
        'Txt_Sg_Segmento_Media_Tensao
        ' 
        Txt_Sg_Segmento_Media_Tensao.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Sg_Segmento_Media_Tensao.CharacterCasing = CharacterCasing.Upper
        Txt_Sg_Segmento_Media_Tensao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Sg_Segmento_Media_Tensao.Location = New Point(288, 16)
        Txt_Sg_Segmento_Media_Tensao.MaxLength = 30
        Txt_Sg_Segmento_Media_Tensao.Name = "Txt_Sg_Segmento_Media_Tensao"
        Txt_Sg_Segmento_Media_Tensao.ReadOnly = True
        Txt_Sg_Segmento_Media_Tensao.Size = New Size(430, 23)
        Txt_Sg_Segmento_Media_Tensao.TabIndex = 5
        Txt_Sg_Segmento_Media_Tensao.TabStop = False
        ' 
        'Lbl_Sg_Segmento_Media_Tensao
        ' 
        Lbl_Sg_Segmento_Media_Tensao.AutoSize = True
        Lbl_Sg_Segmento_Media_Tensao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Sg_Segmento_Media_Tensao.Location = New Point(252, 20)
        Lbl_Sg_Segmento_Media_Tensao.Name = "Lbl_Sg_Segmento_Media_Tensao"
        Lbl_Sg_Segmento_Media_Tensao.Size = New Size(35, 15)
        Lbl_Sg_Segmento_Media_Tensao.TabIndex = 4
        Lbl_Sg_Segmento_Media_Tensao.Text = "Sigla:"
        Lbl_Sg_Segmento_Media_Tensao.TextAlign = ContentAlignment.TopRight
        ' 
        'Lbl_Dt_Instalacao
        ' 
        Lbl_Dt_Instalacao.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Lbl_Dt_Instalacao.AutoSize = True
        Lbl_Dt_Instalacao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Dt_Instalacao.Location = New Point(724, 20)
        Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Lbl_Dt_Instalacao.Size = New Size(78, 15)
        Lbl_Dt_Instalacao.TabIndex = 6
        Lbl_Dt_Instalacao.Text = "Instalado em:"
        Lbl_Dt_Instalacao.TextAlign = ContentAlignment.TopRight
        ' 
        'Dtp_Dt_Instalacao
        ' 
        Dtp_Dt_Instalacao.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Dtp_Dt_Instalacao.Format = DateTimePickerFormat.[Short]
        Dtp_Dt_Instalacao.Location = New Point(806, 16)
        Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Dtp_Dt_Instalacao.Size = New Size(95, 23)
        Dtp_Dt_Instalacao.TabIndex = 7
        ' 
        'Btn_Cadastro_Segmento_Media_Tensao
        ' 
        Btn_Cadastro_Segmento_Media_Tensao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_Cadastro_Segmento_Media_Tensao.Image = My.Resources.Resources.add1
        Btn_Cadastro_Segmento_Media_Tensao.Location = New Point(228, 16)
        Btn_Cadastro_Segmento_Media_Tensao.Name = "Btn_Cadastro_Segmento_Media_Tensao"
        Btn_Cadastro_Segmento_Media_Tensao.Size = New Size(23, 23)
        Btn_Cadastro_Segmento_Media_Tensao.TabIndex = 3
        Btn_Cadastro_Segmento_Media_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Segmento_Media_Tensao, "Cadastro")
        Btn_Cadastro_Segmento_Media_Tensao.UseVisualStyleBackColor = True
        ' 
        'Btn_Localiza_Segmento_Media_Tensao
        ' 
        Btn_Localiza_Segmento_Media_Tensao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_Localiza_Segmento_Media_Tensao.Image = My.Resources.Resources.search1
        Btn_Localiza_Segmento_Media_Tensao.Location = New Point(205, 16)
        Btn_Localiza_Segmento_Media_Tensao.Name = "Btn_Localiza_Segmento_Media_Tensao"
        Btn_Localiza_Segmento_Media_Tensao.Size = New Size(23, 23)
        Btn_Localiza_Segmento_Media_Tensao.TabIndex = 2
        Btn_Localiza_Segmento_Media_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Segmento_Media_Tensao, "Localiza")
        Btn_Localiza_Segmento_Media_Tensao.UseVisualStyleBackColor = True
        ' 
        'Txt_Ds_Segmento_Media_Tensao
        ' 
        Txt_Ds_Segmento_Media_Tensao.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Segmento_Media_Tensao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Ds_Segmento_Media_Tensao.Location = New Point(73, 40)
        Txt_Ds_Segmento_Media_Tensao.MaxLength = 255
        Txt_Ds_Segmento_Media_Tensao.Name = "Txt_Ds_Segmento_Media_Tensao"
        Txt_Ds_Segmento_Media_Tensao.ReadOnly = True
        Txt_Ds_Segmento_Media_Tensao.Size = New Size(828, 23)
        Txt_Ds_Segmento_Media_Tensao.TabIndex = 9
        Txt_Ds_Segmento_Media_Tensao.TabStop = False
        ' 
        'Lbl_Ds_Segmento_Media_Tensao
        ' 
        Lbl_Ds_Segmento_Media_Tensao.AutoSize = True
        Lbl_Ds_Segmento_Media_Tensao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Lbl_Ds_Segmento_Media_Tensao.Location = New Point(6, 44)
        Lbl_Ds_Segmento_Media_Tensao.Name = "Lbl_Ds_Segmento_Media_Tensao"
        Lbl_Ds_Segmento_Media_Tensao.Size = New Size(61, 15)
        Lbl_Ds_Segmento_Media_Tensao.TabIndex = 8
        Lbl_Ds_Segmento_Media_Tensao.Text = "Descrição:"
        Lbl_Ds_Segmento_Media_Tensao.TextAlign = ContentAlignment.TopRight
        ' 
        'Txt_Id_Segmento_Media_Tensao
        ' 
        Txt_Id_Segmento_Media_Tensao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_Id_Segmento_Media_Tensao.Location = New Point(73, 16)
        Txt_Id_Segmento_Media_Tensao.MaxLength = 20
        Txt_Id_Segmento_Media_Tensao.Name = "Txt_Id_Segmento_Media_Tensao"
        Txt_Id_Segmento_Media_Tensao.Size = New Size(130, 23)
        Txt_Id_Segmento_Media_Tensao.TabIndex = 1
        Txt_Id_Segmento_Media_Tensao.TabStop = False
        Txt_Id_Segmento_Media_Tensao.Text = "0"
        Txt_Id_Segmento_Media_Tensao.TextAlign = HorizontalAlignment.Right
        ' 
        'Lbl_Id_Segmento_Media_Tensao
        ' 
        Lbl_Id_Segmento_Media_Tensao.AutoSize = True
        Lbl_Id_Segmento_Media_Tensao.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
    End Sub
End Class
