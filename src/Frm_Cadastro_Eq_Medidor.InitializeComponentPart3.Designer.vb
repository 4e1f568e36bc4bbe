Partial Class Frm_Cadastro_Eq_Medidor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Conjunto_Eletrico, "Primeiro Registro")
        Me.Btn_Reg_Pri_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Conjunto_Eletrico
        '
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Enabled = False
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Name = "Btn_Reg_Ant_Conjunto_Eletrico"
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabIndex = 4
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Conjunto_Eletrico, "Registro Anterior")
        Me.Btn_Reg_Ant_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Conjunto_Eletrico
        '
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Enabled = False
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Name = "Btn_Reg_Prox_Conjunto_Eletrico"
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabIndex = 5
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Conjunto_Eletrico, "Próximo Registro")
        Me.Btn_Reg_Prox_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Conjunto_Eletrico
        '
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Enabled = False
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Name = "Btn_Reg_Ult_Conjunto_Eletrico"
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabIndex = 6
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Conjunto_Eletrico, "Último Registro")
        Me.Btn_Reg_Ult_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Conjunto_Eletrico
        '
        Me.Btn_Cadastro_Conjunto_Eletrico.Enabled = False
        Me.Btn_Cadastro_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Conjunto_Eletrico.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Conjunto_Eletrico.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Conjunto_Eletrico.Name = "Btn_Cadastro_Conjunto_Eletrico"
        Me.Btn_Cadastro_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Conjunto_Eletrico.TabIndex = 7
        Me.Btn_Cadastro_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Conjunto_Eletrico, "Cadastro")
        Me.Btn_Cadastro_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Subestacao
        '
        Me.Btn_Localiza_Subestacao.Enabled = False
        Me.Btn_Localiza_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Subestacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Subestacao.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Subestacao.Name = "Btn_Localiza_Subestacao"
        Me.Btn_Localiza_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Subestacao.TabIndex = 12
        Me.Btn_Localiza_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Subestacao, "Localiza")
        Me.Btn_Localiza_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Subestacao
        '
        Me.Btn_Reg_Pri_Subestacao.Enabled = False
        Me.Btn_Reg_Pri_Subestacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Subestacao.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Subestacao.Name = "Btn_Reg_Pri_Subestacao"
        Me.Btn_Reg_Pri_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Subestacao.TabIndex = 13
        Me.Btn_Reg_Pri_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Subestacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Subestacao
        '
        Me.Btn_Reg_Ant_Subestacao.Enabled = False
        Me.Btn_Reg_Ant_Subestacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Subestacao.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Subestacao.Name = "Btn_Reg_Ant_Subestacao"
        Me.Btn_Reg_Ant_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Subestacao.TabIndex = 14
        Me.Btn_Reg_Ant_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Subestacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Subestacao
        '
        Me.Btn_Reg_Prox_Subestacao.Enabled = False
        Me.Btn_Reg_Prox_Subestacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Subestacao.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Subestacao.Name = "Btn_Reg_Prox_Subestacao"
        Me.Btn_Reg_Prox_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Subestacao.TabIndex = 15
        Me.Btn_Reg_Prox_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Subestacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Subestacao
        '
        Me.Btn_Reg_Ult_Subestacao.Enabled = False
        Me.Btn_Reg_Ult_Subestacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Subestacao.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Subestacao.Name = "Btn_Reg_Ult_Subestacao"
        Me.Btn_Reg_Ult_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Subestacao.TabIndex = 16
        Me.Btn_Reg_Ult_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Subestacao, "Último Registro")
        Me.Btn_Reg_Ult_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Subestacao
        '
        Me.Btn_Cadastro_Subestacao.Enabled = False
        Me.Btn_Cadastro_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Subestacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Subestacao.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Subestacao.Name = "Btn_Cadastro_Subestacao"
        Me.Btn_Cadastro_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Subestacao.TabIndex = 17
        Me.Btn_Cadastro_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Subestacao, "Cadastro")
        Me.Btn_Cadastro_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Regiao
        '
        Me.Btn_Localiza_Regiao.Enabled = False
        Me.Btn_Localiza_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Regiao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Regiao.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Regiao.Name = "Btn_Localiza_Regiao"
        Me.Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Regiao.TabIndex = 42
        Me.Btn_Localiza_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Regiao, "Localiza")
        Me.Btn_Localiza_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Regiao
        '
        Me.Btn_Reg_Pri_Regiao.Enabled = False
        Me.Btn_Reg_Pri_Regiao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Regiao.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Regiao.Name = "Btn_Reg_Pri_Regiao"
        Me.Btn_Reg_Pri_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Regiao.TabIndex = 43
        Me.Btn_Reg_Pri_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Regiao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Regiao
        '
        Me.Btn_Reg_Ant_Regiao.Enabled = False
        Me.Btn_Reg_Ant_Regiao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Regiao.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Regiao.Name = "Btn_Reg_Ant_Regiao"
        Me.Btn_Reg_Ant_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Regiao.TabIndex = 44
        Me.Btn_Reg_Ant_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Regiao, "Registro Anterior")
        Me.Btn_Reg_Ant_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Regiao
        '
        Me.Btn_Reg_Prox_Regiao.Enabled = False
        Me.Btn_Reg_Prox_Regiao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Regiao.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Regiao.Name = "Btn_Reg_Prox_Regiao"
        Me.Btn_Reg_Prox_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Regiao.TabIndex = 45
        Me.Btn_Reg_Prox_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Regiao, "Próximo Registro")
        Me.Btn_Reg_Prox_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Regiao
        '
        Me.Btn_Reg_Ult_Regiao.Enabled = False
        Me.Btn_Reg_Ult_Regiao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Regiao.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Regiao.Name = "Btn_Reg_Ult_Regiao"
        Me.Btn_Reg_Ult_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Regiao.TabIndex = 46
        Me.Btn_Reg_Ult_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Regiao, "Último Registro")
        Me.Btn_Reg_Ult_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Regiao
        '
        Me.Btn_Cadastro_Regiao.Enabled = False
        Me.Btn_Cadastro_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Regiao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Regiao.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Regiao.Name = "Btn_Cadastro_Regiao"
        Me.Btn_Cadastro_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Regiao.TabIndex = 47
        Me.Btn_Cadastro_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Regiao, "Cadastro")
        Me.Btn_Cadastro_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Refresh_Mcpse
        '
        Me.Btn_Refresh_Mcpse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Refresh_Mcpse.Image = My.Resources.Resources._22
        Me.Btn_Refresh_Mcpse.Location = New System.Drawing.Point(265, 155)
        Me.Btn_Refresh_Mcpse.Name = "Btn_Refresh_Mcpse"
        Me.Btn_Refresh_Mcpse.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Refresh_Mcpse.TabIndex = 54
        Me.Btn_Refresh_Mcpse.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Refresh_Mcpse, "Localiza")
        Me.Btn_Refresh_Mcpse.UseVisualStyleBackColor = True
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao, Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(973, 54)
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
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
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
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 411)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(973, 22)
        Me.Sts_Barra_Situacao.TabIndex = 3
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
        'Gbx_Dados
        '
        Me.Gbx_Dados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Location = New System.Drawing.Point(8, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(952, 108)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados do Equipamento Medidor"
        '
        'Txt_Id_Distribuidora
        '
        Me.Txt_Id_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Distribuidora.Location = New System.Drawing.Point(73, 78)
        Me.Txt_Id_Distribuidora.MaxLength = 20
        Me.Txt_Id_Distribuidora.Name = "Txt_Id_Distribuidora"
        Me.Txt_Id_Distribuidora.ReadOnly = True
        Me.Txt_Id_Distribuidora.Size = New System.Drawing.Size(68, 23)
        Me.Txt_Id_Distribuidora.TabIndex = 18
        Me.Txt_Id_Distribuidora.TabStop = False
        Me.Txt_Id_Distribuidora.Text = "0"
        Me.Txt_Id_Distribuidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Distribuidora
        '
        Me.Txt_Ds_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Distribuidora.Location = New System.Drawing.Point(316, 78)
        Me.Txt_Ds_Distribuidora.MaxLength = 255
        Me.Txt_Ds_Distribuidora.Name = "Txt_Ds_Distribuidora"
        Me.Txt_Ds_Distribuidora.ReadOnly = True
        Me.Txt_Ds_Distribuidora.Size = New System.Drawing.Size(626, 23)
        Me.Txt_Ds_Distribuidora.TabIndex = 20
        Me.Txt_Ds_Distribuidora.TabStop = False
        '
        'Txt_Sg_Distribuidora
        '
        Me.Txt_Sg_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Distribuidora.Location = New System.Drawing.Point(147, 78)
        Me.Txt_Sg_Distribuidora.MaxLength = 30
        Me.Txt_Sg_Distribuidora.Name = "Txt_Sg_Distribuidora"
        Me.Txt_Sg_Distribuidora.ReadOnly = True
        Me.Txt_Sg_Distribuidora.Size = New System.Drawing.Size(163, 23)
        Me.Txt_Sg_Distribuidora.TabIndex = 19
        Me.Txt_Sg_Distribuidora.TabStop = False
        '
        'Lbl_Distribuidora
        '
        Me.Lbl_Distribuidora.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Distribuidora.AutoSize = True
        Me.Lbl_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distribuidora.Location = New System.Drawing.Point(6, 82)
        Me.Lbl_Distribuidora.Name = "Lbl_Distribuidora"
        Me.Lbl_Distribuidora.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Distribuidora.TabIndex = 17
        Me.Lbl_Distribuidora.Text = "Distrib.:"
        Me.Lbl_Distribuidora.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sigla
        '
        Me.Txt_Sigla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sigla.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sigla.Location = New System.Drawing.Point(269, 19)
        Me.Txt_Sigla.MaxLength = 50
        Me.Txt_Sigla.Name = "Txt_Sigla"
        Me.Txt_Sigla.Size = New System.Drawing.Size(279, 23)
        Me.Txt_Sigla.TabIndex = 3
        '
        'Lbl_Sigla
        '
        Me.Lbl_Sigla.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Sigla.AutoSize = True
        Me.Lbl_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sigla.Location = New System.Drawing.Point(209, 23)
        Me.Lbl_Sigla.Name = "Lbl_Sigla"
        Me.Lbl_Sigla.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Sigla.TabIndex = 2
        Me.Lbl_Sigla.Text = "Número:"
        Me.Lbl_Sigla.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(885, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 4
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Txt_Descricao
        '
        Me.Txt_Descricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(73, 49)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.Size = New System.Drawing.Size(869, 23)
        Me.Txt_Descricao.TabIndex = 6
        '
        'Lbl_Descricao
        '
        Me.Lbl_Descricao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Descricao.AutoSize = True
        Me.Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Descricao.Location = New System.Drawing.Point(6, 52)
        Me.Lbl_Descricao.Name = "Lbl_Descricao"
        Me.Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Descricao.TabIndex = 5
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id
        '
        Me.Txt_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id.Location = New System.Drawing.Point(73, 20)
        Me.Txt_Id.MaxLength = 20
        Me.Txt_Id.Name = "Txt_Id"
        Me.Txt_Id.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id.TabIndex = 1
        Me.Txt_Id.Text = "0"
        Me.Txt_Id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id
        '
        Me.Lbl_Id.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Id.AutoSize = True
        Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id.Location = New System.Drawing.Point(6, 23)
        Me.Lbl_Id.Name = "Lbl_Id"
        Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id.TabIndex = 0
        Me.Lbl_Id.Text = "Código:"
        Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Fase_Caracteristica)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Outros)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Localizacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Constante_Datas)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_MCPSE)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Un_Consumidor)
        Me.Tcl_Dados.Location = New System.Drawing.Point(8, 171)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(956, 237)
        Me.Tcl_Dados.TabIndex = 2
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Corrente_Maxima)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Tipo_Corrente_Maxima)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Corrente_Maxima)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Corrente_Maxima)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Corrente_Maxima)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Corrente_Maxima)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Corrente_Maxima)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Corrente_Maxima)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Corrente_Maxima)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Corrente_Maxima)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Corrente_Nominal)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Tipo_Corrente_Nominal)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Corrente_Nominal)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Corrente_Nominal)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Corrente_Nominal)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Corrente_Nominal)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Corrente_Nominal)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Corrente_Nominal)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Corrente_Nominal)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Corrente_Nominal)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Unidade)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Unidade)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Unidade)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Unidade)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Unidade)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Unidade)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Unidade)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Unidade)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Unidade)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Unidade)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(948, 209)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Lbl_Material_Almox
        '
        Me.Lbl_Material_Almox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Material_Almox.AutoSize = True
        Me.Lbl_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox.Location = New System.Drawing.Point(7, 156)
        Me.Lbl_Material_Almox.Name = "Lbl_Material_Almox"
        Me.Lbl_Material_Almox.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Material_Almox.TabIndex = 50
        Me.Lbl_Material_Almox.Text = "Cód. Almox:"
        Me.Lbl_Material_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox
        '
        Me.Txt_Ds_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox.Enabled = False
        Me.Txt_Ds_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox.Location = New System.Drawing.Point(357, 152)
        Me.Txt_Ds_Material_Almox.MaxLength = 255
        Me.Txt_Ds_Material_Almox.Name = "Txt_Ds_Material_Almox"
        Me.Txt_Ds_Material_Almox.Size = New System.Drawing.Size(581, 23)
        Me.Txt_Ds_Material_Almox.TabIndex = 57
        '
        'Txt_Id_Material_Almox
        '
        Me.Txt_Id_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Material_Almox.MaxLength = 20
        Me.Txt_Id_Material_Almox.Name = "Txt_Id_Material_Almox"
        Me.Txt_Id_Material_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox.TabIndex = 51
        Me.Txt_Id_Material_Almox.Text = "0"
        Me.Txt_Id_Material_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Corrente_Maxima
        '
        Me.Lbl_Tipo_Corrente_Maxima.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Corrente_Maxima.AutoSize = True
        Me.Lbl_Tipo_Corrente_Maxima.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Corrente_Maxima.Location = New System.Drawing.Point(7, 127)
        Me.Lbl_Tipo_Corrente_Maxima.Name = "Lbl_Tipo_Corrente_Maxima"
        Me.Lbl_Tipo_Corrente_Maxima.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Tipo_Corrente_Maxima.TabIndex = 40
        Me.Lbl_Tipo_Corrente_Maxima.Text = "Cor. Max.(A):"
        Me.Lbl_Tipo_Corrente_Maxima.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Tipo_Corrente_Maxima
        '
        Me.Txt_Vl_Tipo_Corrente_Maxima.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Corrente_Maxima.Enabled = False
        Me.Txt_Vl_Tipo_Corrente_Maxima.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Corrente_Maxima.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Vl_Tipo_Corrente_Maxima.MaxLength = 18
        Me.Txt_Vl_Tipo_Corrente_Maxima.Name = "Txt_Vl_Tipo_Corrente_Maxima"
        Me.Txt_Vl_Tipo_Corrente_Maxima.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Corrente_Maxima.TabIndex = 48
        Me.Txt_Vl_Tipo_Corrente_Maxima.TabStop = False
        Me.Txt_Vl_Tipo_Corrente_Maxima.Text = "0,00"
        Me.Txt_Vl_Tipo_Corrente_Maxima.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Corrente_Maxima
        '
        Me.Txt_Ds_Tipo_Corrente_Maxima.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Corrente_Maxima.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Corrente_Maxima.Enabled = False
        Me.Txt_Ds_Tipo_Corrente_Maxima.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Corrente_Maxima.Location = New System.Drawing.Point(487, 123)
        Me.Txt_Ds_Tipo_Corrente_Maxima.MaxLength = 255
        Me.Txt_Ds_Tipo_Corrente_Maxima.Name = "Txt_Ds_Tipo_Corrente_Maxima"
        Me.Txt_Ds_Tipo_Corrente_Maxima.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Corrente_Maxima.TabIndex = 49
        Me.Txt_Ds_Tipo_Corrente_Maxima.TabStop = False
        '
        'Txt_Id_Tipo_Corrente_Maxima
        '
        Me.Txt_Id_Tipo_Corrente_Maxima.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Corrente_Maxima.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Tipo_Corrente_Maxima.MaxLength = 20
        Me.Txt_Id_Tipo_Corrente_Maxima.Name = "Txt_Id_Tipo_Corrente_Maxima"
        Me.Txt_Id_Tipo_Corrente_Maxima.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Corrente_Maxima.TabIndex = 41
        Me.Txt_Id_Tipo_Corrente_Maxima.Text = "0"
        Me.Txt_Id_Tipo_Corrente_Maxima.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Corrente_Nominal
        '
        Me.Lbl_Tipo_Corrente_Nominal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Corrente_Nominal.AutoSize = True
        Me.Lbl_Tipo_Corrente_Nominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Corrente_Nominal.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Tipo_Corrente_Nominal.Name = "Lbl_Tipo_Corrente_Nominal"
        Me.Lbl_Tipo_Corrente_Nominal.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Tipo_Corrente_Nominal.TabIndex = 30
        Me.Lbl_Tipo_Corrente_Nominal.Text = "Cor. Nom.(A):"
        Me.Lbl_Tipo_Corrente_Nominal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Tipo_Corrente_Nominal
        '
        Me.Txt_Vl_Tipo_Corrente_Nominal.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Corrente_Nominal.Enabled = False
        Me.Txt_Vl_Tipo_Corrente_Nominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Corrente_Nominal.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Vl_Tipo_Corrente_Nominal.MaxLength = 18
        Me.Txt_Vl_Tipo_Corrente_Nominal.Name = "Txt_Vl_Tipo_Corrente_Nominal"
        Me.Txt_Vl_Tipo_Corrente_Nominal.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Corrente_Nominal.TabIndex = 38
        Me.Txt_Vl_Tipo_Corrente_Nominal.TabStop = False
        Me.Txt_Vl_Tipo_Corrente_Nominal.Text = "0,00"
        Me.Txt_Vl_Tipo_Corrente_Nominal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Corrente_Nominal
        '
        Me.Txt_Ds_Tipo_Corrente_Nominal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Corrente_Nominal.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Corrente_Nominal.Enabled = False
        Me.Txt_Ds_Tipo_Corrente_Nominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Corrente_Nominal.Location = New System.Drawing.Point(487, 94)
        Me.Txt_Ds_Tipo_Corrente_Nominal.MaxLength = 255
        Me.Txt_Ds_Tipo_Corrente_Nominal.Name = "Txt_Ds_Tipo_Corrente_Nominal"
        Me.Txt_Ds_Tipo_Corrente_Nominal.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Corrente_Nominal.TabIndex = 39
        Me.Txt_Ds_Tipo_Corrente_Nominal.TabStop = False
        '
        'Txt_Id_Tipo_Corrente_Nominal
        '
        Me.Txt_Id_Tipo_Corrente_Nominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Corrente_Nominal.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Tipo_Corrente_Nominal.MaxLength = 20
        Me.Txt_Id_Tipo_Corrente_Nominal.Name = "Txt_Id_Tipo_Corrente_Nominal"
        Me.Txt_Id_Tipo_Corrente_Nominal.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Corrente_Nominal.TabIndex = 31
        Me.Txt_Id_Tipo_Corrente_Nominal.Text = "0"
        Me.Txt_Id_Tipo_Corrente_Nominal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Tipo_Tensao
        '
        Me.Txt_Vl_Tipo_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Tensao.Enabled = False
        Me.Txt_Vl_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Tensao.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Vl_Tipo_Tensao.MaxLength = 18
        Me.Txt_Vl_Tipo_Tensao.Name = "Txt_Vl_Tipo_Tensao"
        Me.Txt_Vl_Tipo_Tensao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Tensao.TabIndex = 28
        Me.Txt_Vl_Tipo_Tensao.Text = "0,00"
        Me.Txt_Vl_Tipo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Tensao
        '
        Me.Lbl_Tipo_Tensao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Tensao.AutoSize = True
        Me.Lbl_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Tensao.Location = New System.Drawing.Point(7, 69)
    End Sub

End Class
