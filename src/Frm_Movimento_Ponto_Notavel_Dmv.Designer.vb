Partial Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Tsp_Barra_Opcoes_Tsb_Novo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Name = "Tsp_Barra_Opcoes_Tsb_Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Size = New System.Drawing.Size(40, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Text = "&Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Salvar
        '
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
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Visible = False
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
        'Tsp_Barra_Opcoes_Tss_Separator4
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Name = "Tsp_Barra_Opcoes_Tss_Separator4"
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Padrao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Image = My.Resources.Resources.start32x32
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Name = "Tsp_Barra_Opcoes_Tsb_Padrao"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Size = New System.Drawing.Size(48, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Text = "Padrão"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = False
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 649)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(954, 22)
        Me.Sts_Barra_Situacao.TabIndex = 2
        Me.Sts_Barra_Situacao.Text = "StatusStrip1"
        '
        'Sts_Barra_Situacao_Tssl_Data_Cadastro
        '
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Name = "Sts_Barra_Situacao_Tssl_Data_Cadastro"
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Size = New System.Drawing.Size(140, 17)
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Text = "Cadastrado em:__/__/____"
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
        'Gbx_Ponto_Notavel_Retirar
        '
        Me.Gbx_Ponto_Notavel_Retirar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Id_Caracteristica_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Sg_Caracteristica_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Id_Situacao_Ponto_Notavel_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Ds_Caracteristica_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Sg_Situacao_Ponto_Notavel_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Id_Estrutura_Tipo_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Situacao_Ponto_Notavel_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Sg_Estrutura_Tipo_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Ds_Situacao_Ponto_Notavel_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Ds_Estrutura_Tipo_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Dt_Instalacao_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Id_Estrutura_Material_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Dt_Instalacao_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Sg_Estrutura_Material_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Dt_Retirado_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Ds_Estrutura_Material_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Dt_Retirado_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Id_Estrutura_Altura_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Btn_Localiza_Ponto_Notavel_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Vl_Estrutura_Altura_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Ds_Estrutura_Altura_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Pat_Det_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Id_Estrutura_Esforco_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Id_Pat_Det_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Vl_Estrutura_Esforco_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Ds_Estrutura_Esforco_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Id_Material_Almox_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Regiao_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Ds_Material_Almox_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Id_Regiao_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Material_Almox_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Sg_Regiao_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Estrutura_Esforco_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Ds_Regiao_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Estrutura_Altura_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Sg_Ponto_Notavel_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Estrutura_Material_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Sg_Ponto_Notavel_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Estrutura_Tipo_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Dt_Retirada)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Caracteristica_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Dtp_Dt_Retirada)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Ds_Ponto_Notavel_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Ds_Ponto_Notavel_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Txt_Id_Ponto_Notavel_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Controls.Add(Me.Lbl_Id_Ponto_Notavel_Old)
        Me.Gbx_Ponto_Notavel_Retirar.Location = New System.Drawing.Point(6, 135)
        Me.Gbx_Ponto_Notavel_Retirar.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Gbx_Ponto_Notavel_Retirar.MinimumSize = New System.Drawing.Size(912, 261)
        Me.Gbx_Ponto_Notavel_Retirar.Name = "Gbx_Ponto_Notavel_Retirar"
        Me.Gbx_Ponto_Notavel_Retirar.Size = New System.Drawing.Size(912, 261)
        Me.Gbx_Ponto_Notavel_Retirar.TabIndex = 3
        Me.Gbx_Ponto_Notavel_Retirar.TabStop = False
        Me.Gbx_Ponto_Notavel_Retirar.Text = "Ponto Notável - Retirar"
        '
        'Txt_Id_Caracteristica_Old
        '
        Me.Txt_Id_Caracteristica_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Caracteristica_Old.Location = New System.Drawing.Point(73, 104)
        Me.Txt_Id_Caracteristica_Old.MaxLength = 20
        Me.Txt_Id_Caracteristica_Old.Name = "Txt_Id_Caracteristica_Old"
        Me.Txt_Id_Caracteristica_Old.ReadOnly = True
        Me.Txt_Id_Caracteristica_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Caracteristica_Old.TabIndex = 23
        Me.Txt_Id_Caracteristica_Old.TabStop = False
        Me.Txt_Id_Caracteristica_Old.Text = "0"
        Me.Txt_Id_Caracteristica_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Caracteristica_Old
        '
        Me.Txt_Sg_Caracteristica_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Caracteristica_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Caracteristica_Old.Location = New System.Drawing.Point(202, 104)
        Me.Txt_Sg_Caracteristica_Old.MaxLength = 50
        Me.Txt_Sg_Caracteristica_Old.Name = "Txt_Sg_Caracteristica_Old"
        Me.Txt_Sg_Caracteristica_Old.ReadOnly = True
        Me.Txt_Sg_Caracteristica_Old.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Caracteristica_Old.TabIndex = 24
        Me.Txt_Sg_Caracteristica_Old.TabStop = False
        Me.Txt_Sg_Caracteristica_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Situacao_Ponto_Notavel_Old
        '
        Me.Txt_Id_Situacao_Ponto_Notavel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Ponto_Notavel_Old.Location = New System.Drawing.Point(73, 232)
        Me.Txt_Id_Situacao_Ponto_Notavel_Old.MaxLength = 20
        Me.Txt_Id_Situacao_Ponto_Notavel_Old.Name = "Txt_Id_Situacao_Ponto_Notavel_Old"
        Me.Txt_Id_Situacao_Ponto_Notavel_Old.ReadOnly = True
        Me.Txt_Id_Situacao_Ponto_Notavel_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Ponto_Notavel_Old.TabIndex = 46
        Me.Txt_Id_Situacao_Ponto_Notavel_Old.TabStop = False
        Me.Txt_Id_Situacao_Ponto_Notavel_Old.Text = "0"
        Me.Txt_Id_Situacao_Ponto_Notavel_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Caracteristica_Old
        '
        Me.Txt_Ds_Caracteristica_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Caracteristica_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Caracteristica_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Caracteristica_Old.Location = New System.Drawing.Point(302, 104)
        Me.Txt_Ds_Caracteristica_Old.MaxLength = 255
        Me.Txt_Ds_Caracteristica_Old.Name = "Txt_Ds_Caracteristica_Old"
        Me.Txt_Ds_Caracteristica_Old.ReadOnly = True
        Me.Txt_Ds_Caracteristica_Old.Size = New System.Drawing.Size(604, 23)
        Me.Txt_Ds_Caracteristica_Old.TabIndex = 25
        Me.Txt_Ds_Caracteristica_Old.TabStop = False
        '
        'Txt_Sg_Situacao_Ponto_Notavel_Old
        '
        Me.Txt_Sg_Situacao_Ponto_Notavel_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Ponto_Notavel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Ponto_Notavel_Old.Location = New System.Drawing.Point(202, 232)
        Me.Txt_Sg_Situacao_Ponto_Notavel_Old.MaxLength = 2
        Me.Txt_Sg_Situacao_Ponto_Notavel_Old.Name = "Txt_Sg_Situacao_Ponto_Notavel_Old"
        Me.Txt_Sg_Situacao_Ponto_Notavel_Old.ReadOnly = True
        Me.Txt_Sg_Situacao_Ponto_Notavel_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Ponto_Notavel_Old.TabIndex = 47
        Me.Txt_Sg_Situacao_Ponto_Notavel_Old.TabStop = False
        Me.Txt_Sg_Situacao_Ponto_Notavel_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Estrutura_Tipo_Old
        '
        Me.Txt_Id_Estrutura_Tipo_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Tipo_Old.Location = New System.Drawing.Point(73, 126)
        Me.Txt_Id_Estrutura_Tipo_Old.MaxLength = 20
        Me.Txt_Id_Estrutura_Tipo_Old.Name = "Txt_Id_Estrutura_Tipo_Old"
        Me.Txt_Id_Estrutura_Tipo_Old.ReadOnly = True
        Me.Txt_Id_Estrutura_Tipo_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Tipo_Old.TabIndex = 27
        Me.Txt_Id_Estrutura_Tipo_Old.TabStop = False
        Me.Txt_Id_Estrutura_Tipo_Old.Text = "0"
        Me.Txt_Id_Estrutura_Tipo_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Situacao_Ponto_Notavel_Old
        '
        Me.Lbl_Situacao_Ponto_Notavel_Old.AutoSize = True
        Me.Lbl_Situacao_Ponto_Notavel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Ponto_Notavel_Old.Location = New System.Drawing.Point(6, 236)
        Me.Lbl_Situacao_Ponto_Notavel_Old.Name = "Lbl_Situacao_Ponto_Notavel_Old"
        Me.Lbl_Situacao_Ponto_Notavel_Old.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Ponto_Notavel_Old.TabIndex = 45
        Me.Lbl_Situacao_Ponto_Notavel_Old.Text = "Situação:"
        Me.Lbl_Situacao_Ponto_Notavel_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Estrutura_Tipo_Old
        '
        Me.Txt_Sg_Estrutura_Tipo_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Estrutura_Tipo_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Estrutura_Tipo_Old.Location = New System.Drawing.Point(202, 126)
        Me.Txt_Sg_Estrutura_Tipo_Old.MaxLength = 2
        Me.Txt_Sg_Estrutura_Tipo_Old.Name = "Txt_Sg_Estrutura_Tipo_Old"
        Me.Txt_Sg_Estrutura_Tipo_Old.ReadOnly = True
        Me.Txt_Sg_Estrutura_Tipo_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Estrutura_Tipo_Old.TabIndex = 28
        Me.Txt_Sg_Estrutura_Tipo_Old.TabStop = False
        Me.Txt_Sg_Estrutura_Tipo_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Situacao_Ponto_Notavel_Old
        '
        Me.Txt_Ds_Situacao_Ponto_Notavel_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Ponto_Notavel_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Ponto_Notavel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Ponto_Notavel_Old.Location = New System.Drawing.Point(234, 232)
        Me.Txt_Ds_Situacao_Ponto_Notavel_Old.MaxLength = 255
        Me.Txt_Ds_Situacao_Ponto_Notavel_Old.Name = "Txt_Ds_Situacao_Ponto_Notavel_Old"
        Me.Txt_Ds_Situacao_Ponto_Notavel_Old.ReadOnly = True
        Me.Txt_Ds_Situacao_Ponto_Notavel_Old.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Situacao_Ponto_Notavel_Old.TabIndex = 48
        Me.Txt_Ds_Situacao_Ponto_Notavel_Old.TabStop = False
        '
        'Txt_Ds_Estrutura_Tipo_Old
        '
        Me.Txt_Ds_Estrutura_Tipo_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Estrutura_Tipo_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Tipo_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Tipo_Old.Location = New System.Drawing.Point(234, 126)
        Me.Txt_Ds_Estrutura_Tipo_Old.MaxLength = 255
        Me.Txt_Ds_Estrutura_Tipo_Old.Name = "Txt_Ds_Estrutura_Tipo_Old"
        Me.Txt_Ds_Estrutura_Tipo_Old.ReadOnly = True
        Me.Txt_Ds_Estrutura_Tipo_Old.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Estrutura_Tipo_Old.TabIndex = 29
        Me.Txt_Ds_Estrutura_Tipo_Old.TabStop = False
        '
        'Txt_Dt_Instalacao_Old
        '
        Me.Txt_Dt_Instalacao_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Instalacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Instalacao_Old.Location = New System.Drawing.Point(834, 60)
        Me.Txt_Dt_Instalacao_Old.MaxLength = 255
        Me.Txt_Dt_Instalacao_Old.Name = "Txt_Dt_Instalacao_Old"
        Me.Txt_Dt_Instalacao_Old.ReadOnly = True
        Me.Txt_Dt_Instalacao_Old.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Instalacao_Old.TabIndex = 16
        Me.Txt_Dt_Instalacao_Old.TabStop = False
        Me.Txt_Dt_Instalacao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Estrutura_Material_Old
        '
        Me.Txt_Id_Estrutura_Material_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Material_Old.Location = New System.Drawing.Point(73, 147)
        Me.Txt_Id_Estrutura_Material_Old.MaxLength = 20
        Me.Txt_Id_Estrutura_Material_Old.Name = "Txt_Id_Estrutura_Material_Old"
        Me.Txt_Id_Estrutura_Material_Old.ReadOnly = True
        Me.Txt_Id_Estrutura_Material_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Material_Old.TabIndex = 31
        Me.Txt_Id_Estrutura_Material_Old.TabStop = False
        Me.Txt_Id_Estrutura_Material_Old.Text = "0"
        Me.Txt_Id_Estrutura_Material_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Dt_Instalacao_Old
        '
        Me.Lbl_Dt_Instalacao_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao_Old.AutoSize = True
        Me.Lbl_Dt_Instalacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao_Old.Location = New System.Drawing.Point(747, 64)
        Me.Lbl_Dt_Instalacao_Old.Name = "Lbl_Dt_Instalacao_Old"
        Me.Lbl_Dt_Instalacao_Old.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Dt_Instalacao_Old.TabIndex = 15
        Me.Lbl_Dt_Instalacao_Old.Text = "Últ.Instalação:"
        Me.Lbl_Dt_Instalacao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Estrutura_Material_Old
        '
        Me.Txt_Sg_Estrutura_Material_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Estrutura_Material_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Estrutura_Material_Old.Location = New System.Drawing.Point(202, 147)
        Me.Txt_Sg_Estrutura_Material_Old.MaxLength = 2
        Me.Txt_Sg_Estrutura_Material_Old.Name = "Txt_Sg_Estrutura_Material_Old"
        Me.Txt_Sg_Estrutura_Material_Old.ReadOnly = True
        Me.Txt_Sg_Estrutura_Material_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Estrutura_Material_Old.TabIndex = 32
        Me.Txt_Sg_Estrutura_Material_Old.TabStop = False
        Me.Txt_Sg_Estrutura_Material_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Dt_Retirado_Old
        '
        Me.Txt_Dt_Retirado_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Retirado_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Retirado_Old.Location = New System.Drawing.Point(655, 60)
        Me.Txt_Dt_Retirado_Old.MaxLength = 255
        Me.Txt_Dt_Retirado_Old.Name = "Txt_Dt_Retirado_Old"
        Me.Txt_Dt_Retirado_Old.ReadOnly = True
        Me.Txt_Dt_Retirado_Old.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Retirado_Old.TabIndex = 14
        Me.Txt_Dt_Retirado_Old.TabStop = False
        Me.Txt_Dt_Retirado_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Estrutura_Material_Old
        '
        Me.Txt_Ds_Estrutura_Material_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Estrutura_Material_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Material_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Material_Old.Location = New System.Drawing.Point(234, 147)
        Me.Txt_Ds_Estrutura_Material_Old.MaxLength = 255
        Me.Txt_Ds_Estrutura_Material_Old.Name = "Txt_Ds_Estrutura_Material_Old"
        Me.Txt_Ds_Estrutura_Material_Old.ReadOnly = True
        Me.Txt_Ds_Estrutura_Material_Old.Size = New System.Drawing.Size(672, 23)
        Me.Txt_Ds_Estrutura_Material_Old.TabIndex = 33
        Me.Txt_Ds_Estrutura_Material_Old.TabStop = False
        '
        'Lbl_Dt_Retirado_Old
        '
        Me.Lbl_Dt_Retirado_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado_Old.AutoSize = True
        Me.Lbl_Dt_Retirado_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado_Old.Location = New System.Drawing.Point(578, 64)
        Me.Lbl_Dt_Retirado_Old.Name = "Lbl_Dt_Retirado_Old"
        Me.Lbl_Dt_Retirado_Old.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Dt_Retirado_Old.TabIndex = 13
        Me.Lbl_Dt_Retirado_Old.Text = "Últ.Retirada:"
        Me.Lbl_Dt_Retirado_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Estrutura_Altura_Old
        '
        Me.Txt_Id_Estrutura_Altura_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Altura_Old.Location = New System.Drawing.Point(73, 168)
        Me.Txt_Id_Estrutura_Altura_Old.MaxLength = 20
        Me.Txt_Id_Estrutura_Altura_Old.Name = "Txt_Id_Estrutura_Altura_Old"
        Me.Txt_Id_Estrutura_Altura_Old.ReadOnly = True
        Me.Txt_Id_Estrutura_Altura_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Altura_Old.TabIndex = 35
        Me.Txt_Id_Estrutura_Altura_Old.TabStop = False
        Me.Txt_Id_Estrutura_Altura_Old.Text = "0"
        Me.Txt_Id_Estrutura_Altura_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Estrutura_Altura_Old
        '
        Me.Txt_Vl_Estrutura_Altura_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Estrutura_Altura_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Estrutura_Altura_Old.Location = New System.Drawing.Point(202, 168)
        Me.Txt_Vl_Estrutura_Altura_Old.MaxLength = 18
        Me.Txt_Vl_Estrutura_Altura_Old.Name = "Txt_Vl_Estrutura_Altura_Old"
        Me.Txt_Vl_Estrutura_Altura_Old.ReadOnly = True
        Me.Txt_Vl_Estrutura_Altura_Old.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Estrutura_Altura_Old.TabIndex = 36
        Me.Txt_Vl_Estrutura_Altura_Old.TabStop = False
        Me.Txt_Vl_Estrutura_Altura_Old.Text = "0,00"
        Me.Txt_Vl_Estrutura_Altura_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(369, 82)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(537, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabIndex = 21
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Txt_Ds_Estrutura_Altura_Old
        '
        Me.Txt_Ds_Estrutura_Altura_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Estrutura_Altura_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Altura_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Altura_Old.Location = New System.Drawing.Point(302, 168)
        Me.Txt_Ds_Estrutura_Altura_Old.MaxLength = 255
        Me.Txt_Ds_Estrutura_Altura_Old.Name = "Txt_Ds_Estrutura_Altura_Old"
        Me.Txt_Ds_Estrutura_Altura_Old.ReadOnly = True
        Me.Txt_Ds_Estrutura_Altura_Old.Size = New System.Drawing.Size(604, 23)
        Me.Txt_Ds_Estrutura_Altura_Old.TabIndex = 37
        Me.Txt_Ds_Estrutura_Altura_Old.TabStop = False
        '
        'Lbl_Pat_Det_Old
        '
        Me.Lbl_Pat_Det_Old.AutoSize = True
        Me.Lbl_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Det_Old.Location = New System.Drawing.Point(6, 86)
        Me.Lbl_Pat_Det_Old.Name = "Lbl_Pat_Det_Old"
        Me.Lbl_Pat_Det_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Pat_Det_Old.TabIndex = 17
        Me.Lbl_Pat_Det_Old.Text = "Vida:"
        Me.Lbl_Pat_Det_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Estrutura_Esforco_Old
        '
        Me.Txt_Id_Estrutura_Esforco_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Esforco_Old.Location = New System.Drawing.Point(73, 189)
        Me.Txt_Id_Estrutura_Esforco_Old.MaxLength = 20
        Me.Txt_Id_Estrutura_Esforco_Old.Name = "Txt_Id_Estrutura_Esforco_Old"
        Me.Txt_Id_Estrutura_Esforco_Old.ReadOnly = True
        Me.Txt_Id_Estrutura_Esforco_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Esforco_Old.TabIndex = 39
        Me.Txt_Id_Estrutura_Esforco_Old.TabStop = False
        Me.Txt_Id_Estrutura_Esforco_Old.Text = "0"
        Me.Txt_Id_Estrutura_Esforco_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Pat_Det_Old
        '
        Me.Txt_Id_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat_Det_Old.Location = New System.Drawing.Point(73, 82)
        Me.Txt_Id_Pat_Det_Old.MaxLength = 20
        Me.Txt_Id_Pat_Det_Old.Name = "Txt_Id_Pat_Det_Old"
        Me.Txt_Id_Pat_Det_Old.ReadOnly = True
        Me.Txt_Id_Pat_Det_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat_Det_Old.TabIndex = 18
        Me.Txt_Id_Pat_Det_Old.TabStop = False
        Me.Txt_Id_Pat_Det_Old.Text = "0"
        Me.Txt_Id_Pat_Det_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Estrutura_Esforco_Old
        '
        Me.Txt_Vl_Estrutura_Esforco_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Estrutura_Esforco_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Estrutura_Esforco_Old.Location = New System.Drawing.Point(202, 189)
        Me.Txt_Vl_Estrutura_Esforco_Old.MaxLength = 11
        Me.Txt_Vl_Estrutura_Esforco_Old.Name = "Txt_Vl_Estrutura_Esforco_Old"
        Me.Txt_Vl_Estrutura_Esforco_Old.ReadOnly = True
        Me.Txt_Vl_Estrutura_Esforco_Old.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Estrutura_Esforco_Old.TabIndex = 40
        Me.Txt_Vl_Estrutura_Esforco_Old.TabStop = False
        Me.Txt_Vl_Estrutura_Esforco_Old.Text = "0,00"
        Me.Txt_Vl_Estrutura_Esforco_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(202, 82)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.MaxLength = 10
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabIndex = 19
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Estrutura_Esforco_Old
        '
        Me.Txt_Ds_Estrutura_Esforco_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Estrutura_Esforco_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Esforco_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Esforco_Old.Location = New System.Drawing.Point(302, 189)
        Me.Txt_Ds_Estrutura_Esforco_Old.MaxLength = 255
        Me.Txt_Ds_Estrutura_Esforco_Old.Name = "Txt_Ds_Estrutura_Esforco_Old"
        Me.Txt_Ds_Estrutura_Esforco_Old.ReadOnly = True
        Me.Txt_Ds_Estrutura_Esforco_Old.Size = New System.Drawing.Size(604, 23)
        Me.Txt_Ds_Estrutura_Esforco_Old.TabIndex = 41
        Me.Txt_Ds_Estrutura_Esforco_Old.TabStop = False
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(234, 82)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabIndex = 20
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Txt_Id_Material_Almox_Old
        '
        Me.Txt_Id_Material_Almox_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Old.Location = New System.Drawing.Point(73, 210)
        Me.Txt_Id_Material_Almox_Old.MaxLength = 20
        Me.Txt_Id_Material_Almox_Old.Name = "Txt_Id_Material_Almox_Old"
        Me.Txt_Id_Material_Almox_Old.ReadOnly = True
        Me.Txt_Id_Material_Almox_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Old.TabIndex = 43
        Me.Txt_Id_Material_Almox_Old.TabStop = False
        Me.Txt_Id_Material_Almox_Old.Text = "0"
        Me.Txt_Id_Material_Almox_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Regiao_Old
        '
        Me.Lbl_Regiao_Old.AutoSize = True
        Me.Lbl_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao_Old.Location = New System.Drawing.Point(6, 64)
        Me.Lbl_Regiao_Old.Name = "Lbl_Regiao_Old"
        Me.Lbl_Regiao_Old.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao_Old.TabIndex = 9
        Me.Lbl_Regiao_Old.Text = "Região:"
        Me.Lbl_Regiao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Old
        '
        Me.Txt_Ds_Material_Almox_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Old.Enabled = False
        Me.Txt_Ds_Material_Almox_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Old.Location = New System.Drawing.Point(202, 210)
        Me.Txt_Ds_Material_Almox_Old.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Old.Name = "Txt_Ds_Material_Almox_Old"
        Me.Txt_Ds_Material_Almox_Old.Size = New System.Drawing.Size(704, 23)
        Me.Txt_Ds_Material_Almox_Old.TabIndex = 44
        '
        'Txt_Id_Regiao_Old
        '
        Me.Txt_Id_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao_Old.Location = New System.Drawing.Point(73, 60)
        Me.Txt_Id_Regiao_Old.MaxLength = 20
        Me.Txt_Id_Regiao_Old.Name = "Txt_Id_Regiao_Old"
        Me.Txt_Id_Regiao_Old.ReadOnly = True
        Me.Txt_Id_Regiao_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao_Old.TabIndex = 10
        Me.Txt_Id_Regiao_Old.TabStop = False
        Me.Txt_Id_Regiao_Old.Text = "0"
        Me.Txt_Id_Regiao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox_Old
        '
        Me.Lbl_Material_Almox_Old.AutoSize = True
        Me.Lbl_Material_Almox_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Old.Location = New System.Drawing.Point(6, 214)
        Me.Lbl_Material_Almox_Old.Name = "Lbl_Material_Almox_Old"
        Me.Lbl_Material_Almox_Old.Size = New System.Drawing.Size(45, 15)
        Me.Lbl_Material_Almox_Old.TabIndex = 42
        Me.Lbl_Material_Almox_Old.Text = "Almox:"
        Me.Lbl_Material_Almox_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Regiao_Old
        '
        Me.Txt_Sg_Regiao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao_Old.Location = New System.Drawing.Point(202, 60)
        Me.Txt_Sg_Regiao_Old.MaxLength = 2
        Me.Txt_Sg_Regiao_Old.Name = "Txt_Sg_Regiao_Old"
        Me.Txt_Sg_Regiao_Old.ReadOnly = True
        Me.Txt_Sg_Regiao_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao_Old.TabIndex = 11
        Me.Txt_Sg_Regiao_Old.TabStop = False
        Me.Txt_Sg_Regiao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Estrutura_Esforco_Old
        '
        Me.Lbl_Estrutura_Esforco_Old.AutoSize = True
        Me.Lbl_Estrutura_Esforco_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Esforco_Old.Location = New System.Drawing.Point(6, 193)
        Me.Lbl_Estrutura_Esforco_Old.Name = "Lbl_Estrutura_Esforco_Old"
        Me.Lbl_Estrutura_Esforco_Old.Size = New System.Drawing.Size(28, 15)
        Me.Lbl_Estrutura_Esforco_Old.TabIndex = 38
        Me.Lbl_Estrutura_Esforco_Old.Text = "Esf.:"
        Me.Lbl_Estrutura_Esforco_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Regiao_Old
        '
        Me.Txt_Ds_Regiao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao_Old.Location = New System.Drawing.Point(234, 60)
        Me.Txt_Ds_Regiao_Old.MaxLength = 255
        Me.Txt_Ds_Regiao_Old.Name = "Txt_Ds_Regiao_Old"
        Me.Txt_Ds_Regiao_Old.ReadOnly = True
        Me.Txt_Ds_Regiao_Old.Size = New System.Drawing.Size(338, 23)
        Me.Txt_Ds_Regiao_Old.TabIndex = 12
        Me.Txt_Ds_Regiao_Old.TabStop = False
        '
        'Lbl_Estrutura_Altura_Old
        '
        Me.Lbl_Estrutura_Altura_Old.AutoSize = True
        Me.Lbl_Estrutura_Altura_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Altura_Old.Location = New System.Drawing.Point(6, 172)
        Me.Lbl_Estrutura_Altura_Old.Name = "Lbl_Estrutura_Altura_Old"
        Me.Lbl_Estrutura_Altura_Old.Size = New System.Drawing.Size(28, 15)
        Me.Lbl_Estrutura_Altura_Old.TabIndex = 34
        Me.Lbl_Estrutura_Altura_Old.Text = "Alt.:"
        Me.Lbl_Estrutura_Altura_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Ponto_Notavel_Old
        '
        Me.Txt_Sg_Ponto_Notavel_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Ponto_Notavel_Old.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sg_Ponto_Notavel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel_Old.Location = New System.Drawing.Point(288, 16)
        Me.Txt_Sg_Ponto_Notavel_Old.MaxLength = 30
        Me.Txt_Sg_Ponto_Notavel_Old.Name = "Txt_Sg_Ponto_Notavel_Old"
        Me.Txt_Sg_Ponto_Notavel_Old.ReadOnly = True
        Me.Txt_Sg_Ponto_Notavel_Old.Size = New System.Drawing.Size(422, 23)
        Me.Txt_Sg_Ponto_Notavel_Old.TabIndex = 4
        Me.Txt_Sg_Ponto_Notavel_Old.TabStop = False
        '
        'Lbl_Estrutura_Material_Old
        '
        Me.Lbl_Estrutura_Material_Old.AutoSize = True
        Me.Lbl_Estrutura_Material_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Material_Old.Location = New System.Drawing.Point(6, 151)
        Me.Lbl_Estrutura_Material_Old.Name = "Lbl_Estrutura_Material_Old"
        Me.Lbl_Estrutura_Material_Old.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Estrutura_Material_Old.TabIndex = 30
        Me.Lbl_Estrutura_Material_Old.Text = "Mat.:"
        Me.Lbl_Estrutura_Material_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Sg_Ponto_Notavel_Old
        '
        Me.Lbl_Sg_Ponto_Notavel_Old.AutoSize = True
        Me.Lbl_Sg_Ponto_Notavel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sg_Ponto_Notavel_Old.Location = New System.Drawing.Point(252, 20)
        Me.Lbl_Sg_Ponto_Notavel_Old.Name = "Lbl_Sg_Ponto_Notavel_Old"
        Me.Lbl_Sg_Ponto_Notavel_Old.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Sg_Ponto_Notavel_Old.TabIndex = 3
        Me.Lbl_Sg_Ponto_Notavel_Old.Text = "Sigla:"
        Me.Lbl_Sg_Ponto_Notavel_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Estrutura_Tipo_Old
        '
        Me.Lbl_Estrutura_Tipo_Old.AutoSize = True
        Me.Lbl_Estrutura_Tipo_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Tipo_Old.Location = New System.Drawing.Point(6, 130)
        Me.Lbl_Estrutura_Tipo_Old.Name = "Lbl_Estrutura_Tipo_Old"
        Me.Lbl_Estrutura_Tipo_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Estrutura_Tipo_Old.TabIndex = 26
        Me.Lbl_Estrutura_Tipo_Old.Text = "Tipo:"
        Me.Lbl_Estrutura_Tipo_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Lbl_Caracteristica_Old
        '
        Me.Lbl_Caracteristica_Old.AutoSize = True
        Me.Lbl_Caracteristica_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Caracteristica_Old.Location = New System.Drawing.Point(6, 108)
        Me.Lbl_Caracteristica_Old.Name = "Lbl_Caracteristica_Old"
        Me.Lbl_Caracteristica_Old.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Caracteristica_Old.TabIndex = 22
        Me.Lbl_Caracteristica_Old.Text = "Carac.:"
        Me.Lbl_Caracteristica_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Retirada
        '
        Me.Dtp_Dt_Retirada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Retirada.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirada.Location = New System.Drawing.Point(811, 16)
        Me.Dtp_Dt_Retirada.Name = "Dtp_Dt_Retirada"
        Me.Dtp_Dt_Retirada.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Retirada.TabIndex = 6
        '
        'Txt_Ds_Ponto_Notavel_Old
        '
        Me.Txt_Ds_Ponto_Notavel_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Ponto_Notavel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Ponto_Notavel_Old.Location = New System.Drawing.Point(73, 38)
        Me.Txt_Ds_Ponto_Notavel_Old.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel_Old.Name = "Txt_Ds_Ponto_Notavel_Old"
        Me.Txt_Ds_Ponto_Notavel_Old.ReadOnly = True
        Me.Txt_Ds_Ponto_Notavel_Old.Size = New System.Drawing.Size(833, 23)
        Me.Txt_Ds_Ponto_Notavel_Old.TabIndex = 8
        Me.Txt_Ds_Ponto_Notavel_Old.TabStop = False
        '
        'Lbl_Ds_Ponto_Notavel_Old
        '
        Me.Lbl_Ds_Ponto_Notavel_Old.AutoSize = True
        Me.Lbl_Ds_Ponto_Notavel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Ponto_Notavel_Old.Location = New System.Drawing.Point(6, 41)
        Me.Lbl_Ds_Ponto_Notavel_Old.Name = "Lbl_Ds_Ponto_Notavel_Old"
        Me.Lbl_Ds_Ponto_Notavel_Old.Size = New System.Drawing.Size(61, 15)
    End Sub
End Class
