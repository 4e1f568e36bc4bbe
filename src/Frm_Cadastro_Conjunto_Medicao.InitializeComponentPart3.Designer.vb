Partial Class Frm_Cadastro_Conjunto_Medicao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Instalacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Instalacao
        '
        Me.Btn_Reg_Ult_Tipo_Instalacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Instalacao.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Tipo_Instalacao.Name = "Btn_Reg_Ult_Tipo_Instalacao"
        Me.Btn_Reg_Ult_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabIndex = 56
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Instalacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Classe_Exatidao
        '
        Me.Btn_Localiza_Tipo_Classe_Exatidao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Classe_Exatidao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Classe_Exatidao.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Tipo_Classe_Exatidao.Name = "Btn_Localiza_Tipo_Classe_Exatidao"
        Me.Btn_Localiza_Tipo_Classe_Exatidao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Classe_Exatidao.TabIndex = 42
        Me.Btn_Localiza_Tipo_Classe_Exatidao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Classe_Exatidao, "Localiza")
        Me.Btn_Localiza_Tipo_Classe_Exatidao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Classe_Exatidao
        '
        Me.Btn_Cadastro_Tipo_Classe_Exatidao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Classe_Exatidao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Classe_Exatidao.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Tipo_Classe_Exatidao.Name = "Btn_Cadastro_Tipo_Classe_Exatidao"
        Me.Btn_Cadastro_Tipo_Classe_Exatidao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Classe_Exatidao.TabIndex = 47
        Me.Btn_Cadastro_Tipo_Classe_Exatidao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Classe_Exatidao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Classe_Exatidao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Classe_Exatidao
        '
        Me.Btn_Reg_Ant_Tipo_Classe_Exatidao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Classe_Exatidao.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Tipo_Classe_Exatidao.Name = "Btn_Reg_Ant_Tipo_Classe_Exatidao"
        Me.Btn_Reg_Ant_Tipo_Classe_Exatidao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Classe_Exatidao.TabIndex = 44
        Me.Btn_Reg_Ant_Tipo_Classe_Exatidao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Classe_Exatidao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Classe_Exatidao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Classe_Exatidao
        '
        Me.Btn_Reg_Prox_Tipo_Classe_Exatidao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Classe_Exatidao.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Tipo_Classe_Exatidao.Name = "Btn_Reg_Prox_Tipo_Classe_Exatidao"
        Me.Btn_Reg_Prox_Tipo_Classe_Exatidao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Classe_Exatidao.TabIndex = 45
        Me.Btn_Reg_Prox_Tipo_Classe_Exatidao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Classe_Exatidao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Classe_Exatidao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Classe_Exatidao
        '
        Me.Btn_Reg_Pri_Tipo_Classe_Exatidao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Classe_Exatidao.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Tipo_Classe_Exatidao.Name = "Btn_Reg_Pri_Tipo_Classe_Exatidao"
        Me.Btn_Reg_Pri_Tipo_Classe_Exatidao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Classe_Exatidao.TabIndex = 43
        Me.Btn_Reg_Pri_Tipo_Classe_Exatidao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Classe_Exatidao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Classe_Exatidao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Classe_Exatidao
        '
        Me.Btn_Reg_Ult_Tipo_Classe_Exatidao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Classe_Exatidao.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Tipo_Classe_Exatidao.Name = "Btn_Reg_Ult_Tipo_Classe_Exatidao"
        Me.Btn_Reg_Ult_Tipo_Classe_Exatidao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Classe_Exatidao.TabIndex = 46
        Me.Btn_Reg_Ult_Tipo_Classe_Exatidao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Classe_Exatidao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Classe_Exatidao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Fabricante
        '
        Me.Btn_Reg_Ult_Fabricante.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Fabricante.Location = New System.Drawing.Point(330, 181)
        Me.Btn_Reg_Ult_Fabricante.Name = "Btn_Reg_Ult_Fabricante"
        Me.Btn_Reg_Ult_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Fabricante.TabIndex = 66
        Me.Btn_Reg_Ult_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Fabricante, "Último Registro")
        Me.Btn_Reg_Ult_Fabricante.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Fabricante
        '
        Me.Btn_Reg_Pri_Fabricante.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Fabricante.Location = New System.Drawing.Point(261, 181)
        Me.Btn_Reg_Pri_Fabricante.Name = "Btn_Reg_Pri_Fabricante"
        Me.Btn_Reg_Pri_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Fabricante.TabIndex = 63
        Me.Btn_Reg_Pri_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Fabricante, "Primeiro Registro")
        Me.Btn_Reg_Pri_Fabricante.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Fabricante
        '
        Me.Btn_Reg_Prox_Fabricante.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Fabricante.Location = New System.Drawing.Point(307, 181)
        Me.Btn_Reg_Prox_Fabricante.Name = "Btn_Reg_Prox_Fabricante"
        Me.Btn_Reg_Prox_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Fabricante.TabIndex = 65
        Me.Btn_Reg_Prox_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Fabricante, "Próximo Registro")
        Me.Btn_Reg_Prox_Fabricante.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Fabricante
        '
        Me.Btn_Reg_Ant_Fabricante.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Fabricante.Location = New System.Drawing.Point(284, 181)
        Me.Btn_Reg_Ant_Fabricante.Name = "Btn_Reg_Ant_Fabricante"
        Me.Btn_Reg_Ant_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Fabricante.TabIndex = 64
        Me.Btn_Reg_Ant_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Fabricante, "Registro Anterior")
        Me.Btn_Reg_Ant_Fabricante.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Fabricante
        '
        Me.Btn_Cadastro_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Fabricante.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Fabricante.Location = New System.Drawing.Point(353, 181)
        Me.Btn_Cadastro_Fabricante.Name = "Btn_Cadastro_Fabricante"
        Me.Btn_Cadastro_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Fabricante.TabIndex = 67
        Me.Btn_Cadastro_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Fabricante, "Cadastro")
        Me.Btn_Cadastro_Fabricante.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Fabricante
        '
        Me.Btn_Localiza_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Fabricante.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Fabricante.Location = New System.Drawing.Point(238, 181)
        Me.Btn_Localiza_Fabricante.Name = "Btn_Localiza_Fabricante"
        Me.Btn_Localiza_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Fabricante.TabIndex = 62
        Me.Btn_Localiza_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Fabricante, "Localiza")
        Me.Btn_Localiza_Fabricante.UseVisualStyleBackColor = True
        '
        'Btn_Angulo_Texto
        '
        Me.Btn_Angulo_Texto.Image = My.Resources.Resources.Angulo16x16
        Me.Btn_Angulo_Texto.Location = New System.Drawing.Point(381, 65)
        Me.Btn_Angulo_Texto.Name = "Btn_Angulo_Texto"
        Me.Btn_Angulo_Texto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Angulo_Texto.TabIndex = 19
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Angulo_Texto, "Aponta o Ângulo")
        Me.Btn_Angulo_Texto.UseVisualStyleBackColor = True
        '
        'Btn_Fixar_Texto
        '
        Me.Btn_Fixar_Texto.Image = My.Resources.Resources.Ancora16x16
        Me.Btn_Fixar_Texto.Location = New System.Drawing.Point(521, 65)
        Me.Btn_Fixar_Texto.Name = "Btn_Fixar_Texto"
        Me.Btn_Fixar_Texto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Fixar_Texto.TabIndex = 21
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Fixar_Texto, "Fixar Distância das Coordenadas a Partir do Ponto")
        Me.Btn_Fixar_Texto.UseVisualStyleBackColor = True
        '
        'Btn_Angulo_Desenho
        '
        Me.Btn_Angulo_Desenho.Image = My.Resources.Resources.Angulo16x16
        Me.Btn_Angulo_Desenho.Location = New System.Drawing.Point(381, 36)
        Me.Btn_Angulo_Desenho.Name = "Btn_Angulo_Desenho"
        Me.Btn_Angulo_Desenho.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Angulo_Desenho.TabIndex = 10
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Angulo_Desenho, "Aponta o Ângulo")
        Me.Btn_Angulo_Desenho.UseVisualStyleBackColor = True
        '
        'Btn_Fixar_Desenho
        '
        Me.Btn_Fixar_Desenho.Image = My.Resources.Resources.Ancora16x16
        Me.Btn_Fixar_Desenho.Location = New System.Drawing.Point(521, 36)
        Me.Btn_Fixar_Desenho.Name = "Btn_Fixar_Desenho"
        Me.Btn_Fixar_Desenho.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Fixar_Desenho.TabIndex = 12
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Fixar_Desenho, "Fixar Distância das Coordenadas a Partir do Ponto")
        Me.Btn_Fixar_Desenho.UseVisualStyleBackColor = True
        '
        'Btn_No_Fonte
        '
        Me.Btn_No_Fonte.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Fonte.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Fonte.Location = New System.Drawing.Point(6, 7)
        Me.Btn_No_Fonte.Name = "Btn_No_Fonte"
        Me.Btn_No_Fonte.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Fonte.TabIndex = 0
        Me.Btn_No_Fonte.Text = "P.Notável"
        Me.Btn_No_Fonte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Fonte, "Aponta as Coordenadas (x, y) do Ponto Notável")
        Me.Btn_No_Fonte.UseVisualStyleBackColor = True
        '
        'Btn_No_Texto
        '
        Me.Btn_No_Texto.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Texto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Texto.Location = New System.Drawing.Point(6, 65)
        Me.Btn_No_Texto.Name = "Btn_No_Texto"
        Me.Btn_No_Texto.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Texto.TabIndex = 14
        Me.Btn_No_Texto.Text = "Texto"
        Me.Btn_No_Texto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Texto, "Aponta as Coordenadas (x, y) do Texto")
        Me.Btn_No_Texto.UseVisualStyleBackColor = True
        '
        'Btn_No_Desenho
        '
        Me.Btn_No_Desenho.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Desenho.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Desenho.Location = New System.Drawing.Point(6, 36)
        Me.Btn_No_Desenho.Name = "Btn_No_Desenho"
        Me.Btn_No_Desenho.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Desenho.TabIndex = 5
        Me.Btn_No_Desenho.Text = "Desenho"
        Me.Btn_No_Desenho.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Desenho, "Aponta as Coordenadas (x, y) do Desenho")
        Me.Btn_No_Desenho.UseVisualStyleBackColor = True
        '
        'Txt_Massa
        '
        Me.Txt_Massa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Massa.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Massa.MaxLength = 20
        Me.Txt_Massa.Name = "Txt_Massa"
        Me.Txt_Massa.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Massa.TabIndex = 59
        Me.Txt_Massa.Text = "0,00"
        Me.Txt_Massa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Massa, "Resistência percentual na base de potência do transformador (%)")
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tsb_Atualizar, Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor})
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
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ToolTipText = "Novo (Alt + N ou F2)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ToolTipText = "Salvar (Alt + A ou F6)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ToolTipText = "Excluir (Alt + E ou F8)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ToolTipText = "Localizar (Alt + L ou F3)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ToolTipText = "Imprimir (Alt + I ou F7)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ToolTipText = "Primeiro (CTRL + Seta Cima)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ToolTipText = "Anterior (CTRL + Seta Esqueda)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ToolTipText = "Próximo (CTRL + Seta Direita)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ToolTipText = "Último (CTRL + Seta Baixo)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ToolTipText = "Fechar (Alt + F ou ESC)"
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
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 447)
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
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Distribuidora)
        Me.Gbx_Dados.Location = New System.Drawing.Point(9, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(955, 107)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados do Conjunto de Medição"
        '
        'Txt_Sigla
        '
        Me.Txt_Sigla.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sigla.Location = New System.Drawing.Point(295, 20)
        Me.Txt_Sigla.MaxLength = 9
        Me.Txt_Sigla.Name = "Txt_Sigla"
        Me.Txt_Sigla.Size = New System.Drawing.Size(90, 23)
        Me.Txt_Sigla.TabIndex = 3
        Me.Txt_Sigla.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Sigla
        '
        Me.Lbl_Sigla.AutoSize = True
        Me.Lbl_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sigla.Location = New System.Drawing.Point(211, 24)
        Me.Lbl_Sigla.Name = "Lbl_Sigla"
        Me.Lbl_Sigla.Size = New System.Drawing.Size(78, 15)
        Me.Lbl_Sigla.TabIndex = 2
        Me.Lbl_Sigla.Text = "Identificação:"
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
        Me.Chk_Ativo.Location = New System.Drawing.Point(889, 22)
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
        Me.Txt_Descricao.Size = New System.Drawing.Size(873, 23)
        Me.Txt_Descricao.TabIndex = 6
        '
        'Lbl_Descricao
        '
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
        Me.Lbl_Id.AutoSize = True
        Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id.Location = New System.Drawing.Point(6, 23)
        Me.Lbl_Id.Name = "Lbl_Id"
        Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id.TabIndex = 0
        Me.Lbl_Id.Text = "Código:"
        Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Distribuidora
        '
        Me.Txt_Id_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Distribuidora.Location = New System.Drawing.Point(73, 78)
        Me.Txt_Id_Distribuidora.MaxLength = 20
        Me.Txt_Id_Distribuidora.Name = "Txt_Id_Distribuidora"
        Me.Txt_Id_Distribuidora.ReadOnly = True
        Me.Txt_Id_Distribuidora.Size = New System.Drawing.Size(68, 23)
        Me.Txt_Id_Distribuidora.TabIndex = 8
        Me.Txt_Id_Distribuidora.TabStop = False
        Me.Txt_Id_Distribuidora.Text = "0"
        Me.Txt_Id_Distribuidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Distribuidora
        '
        Me.Txt_Ds_Distribuidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Distribuidora.Location = New System.Drawing.Point(316, 78)
        Me.Txt_Ds_Distribuidora.MaxLength = 255
        Me.Txt_Ds_Distribuidora.Name = "Txt_Ds_Distribuidora"
        Me.Txt_Ds_Distribuidora.ReadOnly = True
        Me.Txt_Ds_Distribuidora.Size = New System.Drawing.Size(630, 23)
        Me.Txt_Ds_Distribuidora.TabIndex = 10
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
        Me.Txt_Sg_Distribuidora.TabIndex = 9
        Me.Txt_Sg_Distribuidora.TabStop = False
        '
        'Lbl_Distribuidora
        '
        Me.Lbl_Distribuidora.AutoSize = True
        Me.Lbl_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distribuidora.Location = New System.Drawing.Point(6, 82)
        Me.Lbl_Distribuidora.Name = "Lbl_Distribuidora"
        Me.Lbl_Distribuidora.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Distribuidora.TabIndex = 7
        Me.Lbl_Distribuidora.Text = "Distrib.:"
        Me.Lbl_Distribuidora.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Outros)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Localizacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Coordenadas)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_MCPSE)
        Me.Tcl_Dados.Location = New System.Drawing.Point(9, 169)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(955, 273)
        Me.Tcl_Dados.TabIndex = 2
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Relacao_Transformacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Relacao_Transformacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Relacao_Transformacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Relacao_Transformacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Relacao_Transformacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Relacao_Transformacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Relacao_Transformacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Relacao_Transformacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Relacao_Transformacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Local_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Local_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Local_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Local_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Local_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Local_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Local_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Local_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Local_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Local_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(947, 245)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Txt_Id_Material_Almox
        '
        Me.Txt_Id_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox.Location = New System.Drawing.Point(104, 210)
        Me.Txt_Id_Material_Almox.MaxLength = 20
        Me.Txt_Id_Material_Almox.Name = "Txt_Id_Material_Almox"
        Me.Txt_Id_Material_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox.TabIndex = 69
        Me.Txt_Id_Material_Almox.Text = "0"
        Me.Txt_Id_Material_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox
        '
        Me.Lbl_Material_Almox.AutoSize = True
        Me.Lbl_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox.Location = New System.Drawing.Point(7, 214)
        Me.Lbl_Material_Almox.Name = "Lbl_Material_Almox"
        Me.Lbl_Material_Almox.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Material_Almox.TabIndex = 68
        Me.Lbl_Material_Almox.Text = "Cód. Almox:"
        Me.Lbl_Material_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox
        '
        Me.Txt_Ds_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox.Location = New System.Drawing.Point(357, 210)
        Me.Txt_Ds_Material_Almox.MaxLength = 255
        Me.Txt_Ds_Material_Almox.Name = "Txt_Ds_Material_Almox"
        Me.Txt_Ds_Material_Almox.ReadOnly = True
        Me.Txt_Ds_Material_Almox.Size = New System.Drawing.Size(582, 23)
        Me.Txt_Ds_Material_Almox.TabIndex = 75
        Me.Txt_Ds_Material_Almox.TabStop = False
        '
        'Lbl_Relacao_Transformacao
        '
        Me.Lbl_Relacao_Transformacao.AutoSize = True
        Me.Lbl_Relacao_Transformacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Relacao_Transformacao.Location = New System.Drawing.Point(7, 185)
        Me.Lbl_Relacao_Transformacao.Name = "Lbl_Relacao_Transformacao"
        Me.Lbl_Relacao_Transformacao.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_Relacao_Transformacao.TabIndex = 59
        Me.Lbl_Relacao_Transformacao.Text = "Rel.Transf.:"
        Me.Lbl_Relacao_Transformacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Relacao_Transformacao
        '
        Me.Txt_Id_Relacao_Transformacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Relacao_Transformacao.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Id_Relacao_Transformacao.MaxLength = 20
        Me.Txt_Id_Relacao_Transformacao.Name = "Txt_Id_Relacao_Transformacao"
        Me.Txt_Id_Relacao_Transformacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Relacao_Transformacao.TabIndex = 60
        Me.Txt_Id_Relacao_Transformacao.Text = "0"
        Me.Txt_Id_Relacao_Transformacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Relacao_Transformacao
        '
        Me.Txt_Ds_Relacao_Transformacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Relacao_Transformacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Relacao_Transformacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Relacao_Transformacao.Location = New System.Drawing.Point(380, 181)
        Me.Txt_Ds_Relacao_Transformacao.MaxLength = 255
        Me.Txt_Ds_Relacao_Transformacao.Name = "Txt_Ds_Relacao_Transformacao"
        Me.Txt_Ds_Relacao_Transformacao.ReadOnly = True
        Me.Txt_Ds_Relacao_Transformacao.Size = New System.Drawing.Size(558, 23)
        Me.Txt_Ds_Relacao_Transformacao.TabIndex = 67
        Me.Txt_Ds_Relacao_Transformacao.TabStop = False
        '
        'Txt_Id_Relacao_Corrente
        '
        Me.Txt_Id_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Relacao_Corrente.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Relacao_Corrente.MaxLength = 20
        Me.Txt_Id_Relacao_Corrente.Name = "Txt_Id_Relacao_Corrente"
        Me.Txt_Id_Relacao_Corrente.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Relacao_Corrente.TabIndex = 51
        Me.Txt_Id_Relacao_Corrente.Text = "0"
        Me.Txt_Id_Relacao_Corrente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Relacao_Corrente
        '
        Me.Txt_Ds_Relacao_Corrente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Relacao_Corrente.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Relacao_Corrente.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Ds_Relacao_Corrente.MaxLength = 255
        Me.Txt_Ds_Relacao_Corrente.Name = "Txt_Ds_Relacao_Corrente"
        Me.Txt_Ds_Relacao_Corrente.ReadOnly = True
        Me.Txt_Ds_Relacao_Corrente.Size = New System.Drawing.Size(558, 23)
        Me.Txt_Ds_Relacao_Corrente.TabIndex = 58
        Me.Txt_Ds_Relacao_Corrente.TabStop = False
        '
        'Lbl_Relacao_Corrente
        '
        Me.Lbl_Relacao_Corrente.AutoSize = True
        Me.Lbl_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Relacao_Corrente.Location = New System.Drawing.Point(7, 156)
        Me.Lbl_Relacao_Corrente.Name = "Lbl_Relacao_Corrente"
        Me.Lbl_Relacao_Corrente.Size = New System.Drawing.Size(75, 15)
        Me.Lbl_Relacao_Corrente.TabIndex = 50
        Me.Lbl_Relacao_Corrente.Text = "Rel.Corrente:"
        Me.Lbl_Relacao_Corrente.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Tipo_Tensao
        '
        Me.Lbl_Tipo_Tensao.AutoSize = True
        Me.Lbl_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Tensao.Location = New System.Drawing.Point(7, 127)
        Me.Lbl_Tipo_Tensao.Name = "Lbl_Tipo_Tensao"
        Me.Lbl_Tipo_Tensao.Size = New System.Drawing.Size(88, 15)
        Me.Lbl_Tipo_Tensao.TabIndex = 40
        Me.Lbl_Tipo_Tensao.Text = "Tipo de Tensão:"
        Me.Lbl_Tipo_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Tensao
        '
        Me.Txt_Id_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
