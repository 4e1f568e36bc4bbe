Partial Class Frm_Cadastro_Ponto_Notavel
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Txt_Ds_Tuc
        '
        Me.Txt_Ds_Tuc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tuc.Location = New System.Drawing.Point(89, 6)
        Me.Txt_Ds_Tuc.MaxLength = 255
        Me.Txt_Ds_Tuc.Name = "Txt_Ds_Tuc"
        Me.Txt_Ds_Tuc.ReadOnly = True
        Me.Txt_Ds_Tuc.Size = New System.Drawing.Size(382, 23)
        Me.Txt_Ds_Tuc.TabIndex = 2
        Me.Txt_Ds_Tuc.TabStop = False
        '
        'Pnl_Mcpse
        '
        Me.Pnl_Mcpse.Controls.Add(Me.Dtp_Dt_Desativacao)
        Me.Pnl_Mcpse.Controls.Add(Me.Btn_Refresh_Mcpse)
        Me.Pnl_Mcpse.Controls.Add(Me.Lbl_Dt_Desativacao)
        Me.Pnl_Mcpse.Controls.Add(Me.Txt_Odi)
        Me.Pnl_Mcpse.Controls.Add(Me.Dtp_Dt_Imobilizacao)
        Me.Pnl_Mcpse.Controls.Add(Me.Lbl_Dt_Imobilizacao)
        Me.Pnl_Mcpse.Controls.Add(Me.Lbl_Odi)
        Me.Pnl_Mcpse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Mcpse.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Mcpse.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Mcpse.Name = "Pnl_Mcpse"
        Me.Pnl_Mcpse.Size = New System.Drawing.Size(957, 40)
        Me.Pnl_Mcpse.TabIndex = 0
        '
        'Dtp_Dt_Desativacao
        '
        Me.Dtp_Dt_Desativacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Desativacao.Enabled = False
        Me.Dtp_Dt_Desativacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Desativacao.Location = New System.Drawing.Point(853, 6)
        Me.Dtp_Dt_Desativacao.Name = "Dtp_Dt_Desativacao"
        Me.Dtp_Dt_Desativacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Desativacao.TabIndex = 6
        '
        'Lbl_Dt_Desativacao
        '
        Me.Lbl_Dt_Desativacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Desativacao.AutoSize = True
        Me.Lbl_Dt_Desativacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Desativacao.Location = New System.Drawing.Point(777, 10)
        Me.Lbl_Dt_Desativacao.Name = "Lbl_Dt_Desativacao"
        Me.Lbl_Dt_Desativacao.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Dt_Desativacao.TabIndex = 5
        Me.Lbl_Dt_Desativacao.Text = "Desativação:"
        Me.Lbl_Dt_Desativacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Odi
        '
        Me.Txt_Odi.Location = New System.Drawing.Point(47, 6)
        Me.Txt_Odi.MaxLength = 99
        Me.Txt_Odi.Name = "Txt_Odi"
        Me.Txt_Odi.ReadOnly = True
        Me.Txt_Odi.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Odi.TabIndex = 1
        Me.Txt_Odi.TabStop = False
        '
        'Dtp_Dt_Imobilizacao
        '
        Me.Dtp_Dt_Imobilizacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Imobilizacao.Enabled = False
        Me.Dtp_Dt_Imobilizacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Imobilizacao.Location = New System.Drawing.Point(674, 6)
        Me.Dtp_Dt_Imobilizacao.Name = "Dtp_Dt_Imobilizacao"
        Me.Dtp_Dt_Imobilizacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Imobilizacao.TabIndex = 4
        '
        'Lbl_Dt_Imobilizacao
        '
        Me.Lbl_Dt_Imobilizacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Imobilizacao.AutoSize = True
        Me.Lbl_Dt_Imobilizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Imobilizacao.Location = New System.Drawing.Point(594, 10)
        Me.Lbl_Dt_Imobilizacao.Name = "Lbl_Dt_Imobilizacao"
        Me.Lbl_Dt_Imobilizacao.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Dt_Imobilizacao.TabIndex = 3
        Me.Lbl_Dt_Imobilizacao.Text = "Imobilizacao:"
        Me.Lbl_Dt_Imobilizacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Odi
        '
        Me.Lbl_Odi.AutoSize = True
        Me.Lbl_Odi.Location = New System.Drawing.Point(11, 10)
        Me.Lbl_Odi.Name = "Lbl_Odi"
        Me.Lbl_Odi.Size = New System.Drawing.Size(30, 15)
        Me.Lbl_Odi.TabIndex = 0
        Me.Lbl_Odi.Text = "ODI:"
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor, Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao, Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao, Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao, Me.Tsp_Barra_Opcoes_Tsb_Un_Transformador, Me.Tsp_Barra_Opcoes_Tsb_Un_Seccionador, Me.Tsp_Barra_Opcoes_Tsb_Un_Regulador, Me.Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas, Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes, Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo, Me.Tsp_Barra_Opcoes_Tsb_Atualizar})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(1039, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
        '
        'Tsp_Barra_Opcoes_Tsb_Novo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Image = My.Resources.Resources.add
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Name = "Tsp_Barra_Opcoes_Tsb_Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Size = New System.Drawing.Size(40, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Text = "&Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Salvar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = False
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Image = My.Resources.Resources.accept
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Name = "Tsp_Barra_Opcoes_Tsb_Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Size = New System.Drawing.Size(42, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text = "&Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Excluir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = False
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Image = My.Resources.Resources.remove
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Name = "Tsp_Barra_Opcoes_Tsb_Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text = "&Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Localizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Image = My.Resources.Resources.search
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Name = "Tsp_Barra_Opcoes_Tsb_Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text = "&Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Imprimir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Image = My.Resources.Resources.Impressora32x32
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Name = "Tsp_Barra_Opcoes_Tsb_Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Text = "&Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Primeiro
        '
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Image = My.Resources.Resources.seta_primeiro32x32
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Name = "Tsp_Barra_Opcoes_Tsb_Primeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Text = "P&rimeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Anterior
        '
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Image = My.Resources.Resources.seta_anterior32x32
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Name = "Tsp_Barra_Opcoes_Tsb_Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Text = "&Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Proximo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Image = My.Resources.Resources.seta_proximo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Name = "Tsp_Barra_Opcoes_Tsb_Proximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Text = "Pró&ximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Ultimo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Image = My.Resources.Resources.seta_ultimo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Name = "Tsp_Barra_Opcoes_Tsb_Ultimo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Text = "Úl&timo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Fechar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Image = My.Resources.Resources.home
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Name = "Tsp_Barra_Opcoes_Tsb_Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Text = "&Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Un_Consumidor
        '
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.Image = My.Resources.Resources.consumidor32x32
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.Name = "Tsp_Barra_Opcoes_Tsb_Un_Consumidor"
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.Size = New System.Drawing.Size(41, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.Text = "Cons."
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.ToolTipText = "Consumidores"
        '
        'Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao.Image = My.Resources.Resources.iluminacao32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao.Name = "Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao"
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao.Text = "I.P."
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao.ToolTipText = "Ponto de Iluminação"
        '
        'Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.Image = My.Resources.Resources.seg_mt32x32
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.Name = "Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao"
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.Text = "M.T."
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.ToolTipText = "Segmento Média Tensão"
        '
        'Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.Image = My.Resources.Resources.seg_bt32x32
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.Name = "Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao"
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.Text = "B.T."
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.ToolTipText = "Segmento Baixa Tensão"
        '
        'Tsp_Barra_Opcoes_Tsb_Un_Transformador
        '
        Me.Tsp_Barra_Opcoes_Tsb_Un_Transformador.Image = My.Resources.Resources.Un_Transformador32x32
        Me.Tsp_Barra_Opcoes_Tsb_Un_Transformador.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Un_Transformador.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Un_Transformador.Name = "Tsp_Barra_Opcoes_Tsb_Un_Transformador"
        Me.Tsp_Barra_Opcoes_Tsb_Un_Transformador.Size = New System.Drawing.Size(41, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Un_Transformador.Text = "Trans."
        Me.Tsp_Barra_Opcoes_Tsb_Un_Transformador.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Un_Transformador.ToolTipText = "Transformadores"
        '
        'Tsp_Barra_Opcoes_Tsb_Un_Seccionador
        '
        Me.Tsp_Barra_Opcoes_Tsb_Un_Seccionador.Image = My.Resources.Resources.Un_Seccionador32x32
        Me.Tsp_Barra_Opcoes_Tsb_Un_Seccionador.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Un_Seccionador.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Un_Seccionador.Name = "Tsp_Barra_Opcoes_Tsb_Un_Seccionador"
        Me.Tsp_Barra_Opcoes_Tsb_Un_Seccionador.Size = New System.Drawing.Size(38, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Un_Seccionador.Text = "Secc."
        Me.Tsp_Barra_Opcoes_Tsb_Un_Seccionador.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Un_Seccionador.ToolTipText = "Seccionadores"
        '
        'Tsp_Barra_Opcoes_Tsb_Un_Regulador
        '
        Me.Tsp_Barra_Opcoes_Tsb_Un_Regulador.Image = My.Resources.Resources.Regulador32x32
        Me.Tsp_Barra_Opcoes_Tsb_Un_Regulador.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Un_Regulador.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Un_Regulador.Name = "Tsp_Barra_Opcoes_Tsb_Un_Regulador"
        Me.Tsp_Barra_Opcoes_Tsb_Un_Regulador.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Un_Regulador.Text = "Reg."
        Me.Tsp_Barra_Opcoes_Tsb_Un_Regulador.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Un_Regulador.ToolTipText = "Reguladores"
        '
        'Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo.Image = My.Resources.Resources.Capacitor32x32
        Me.Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo.Name = "Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo"
        Me.Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo.Size = New System.Drawing.Size(37, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo.Text = "Reat."
        Me.Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo.ToolTipText = "Compensadores"
        '
        'Tsp_Barra_Opcoes_Tss_Separator4
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Name = "Tsp_Barra_Opcoes_Tss_Separator4"
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas.Image = My.Resources.Resources.poste32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas.Name = "Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas"
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas.Size = New System.Drawing.Size(63, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas.Text = "Estruturas"
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas.ToolTipText = "Compensadores"
        '
        'Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes.Image = My.Resources.Resources.posteprotecoes32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes.Name = "Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes"
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes.Size = New System.Drawing.Size(63, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes.Text = "Proteções"
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes.ToolTipText = "Compensadores"
        '
        'Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo.Image = My.Resources.Resources.posteusomutuo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo.Name = "Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo"
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo.Size = New System.Drawing.Size(58, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo.Text = "U.Mútuo"
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo.ToolTipText = "Compensadores"
        '
        'Pnl_Margin
        '
        Me.Pnl_Margin.Controls.Add(Me.Gbx_Dados)
        Me.Pnl_Margin.Controls.Add(Me.Tcl_Dados)
        Me.Pnl_Margin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Margin.Location = New System.Drawing.Point(0, 54)
        Me.Pnl_Margin.Name = "Pnl_Margin"
        Me.Pnl_Margin.Padding = New System.Windows.Forms.Padding(3)
        Me.Pnl_Margin.Size = New System.Drawing.Size(1039, 360)
        Me.Pnl_Margin.TabIndex = 1
        '
        'Tsp_Barra_Opcoes_Tsb_Atualizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Image = My.Resources.Resources.Refresh32x32
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Name = "Tsp_Barra_Opcoes_Tsb_Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Text = "&Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ToolTipText = "Atualizar (Alt + A ou F5)"
        '
        'Frm_Cadastro_Ponto_Notavel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1039, 436)
        Me.Controls.Add(Me.Pnl_Margin)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(995, 475)
        Me.Name = "Frm_Cadastro_Ponto_Notavel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Ponto Notável"
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.PerformLayout()
        Me.Tcl_Dados_Tpg_Caracteristica.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Caracteristica.PerformLayout()
        Me.Tcl_Dados_Tpg_Localizacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Localizacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Estruturas.ResumeLayout(False)
        CType(Me.Dwg_Ponto_Notavel_Estruturas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Estruturas_Mat_Car.ResumeLayout(False)
        CType(Me.Dwg_Pn_Estruturas_Mat_Car, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Protecoes.ResumeLayout(False)
        CType(Me.Dwg_Ponto_Notavel_Protecoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_UsuoMutuo.ResumeLayout(False)
        CType(Me.Dwg_Ponto_Notavel_Usuo_Mutuo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_PontosApoio.ResumeLayout(False)
        CType(Me.Dwg_Ponto_Notavel_Rel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Coordenadas.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Coordenadas.PerformLayout()
        Me.Tcl_Dados_Tpg_MCPSE.ResumeLayout(False)
        Me.Tlp_Mcpse.ResumeLayout(False)
        Me.Tlp_Mcpse_Atributos.ResumeLayout(False)
        Me.Pnl_Mcpse_Atributos.ResumeLayout(False)
        Me.Pnl_Mcpse_Atributos.PerformLayout()
        Me.Pnl_Mcpse_Tipo.ResumeLayout(False)
        Me.Pnl_Mcpse_Tipo.PerformLayout()
        Me.Pnl_Mcpse.ResumeLayout(False)
        Me.Pnl_Mcpse.PerformLayout()
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Pnl_Margin.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
