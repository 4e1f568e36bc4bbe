Partial Class Frm_Cadastro_Un_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel, "Cadastro")
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Localiza_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.TabIndex = 12
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel, "Localiza")
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Name = "Btn_Reg_Ult_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Classe_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Name = "Btn_Reg_Pri_Tipo_Classe_Tensao"
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Classe_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Name = "Btn_Reg_Prox_Tipo_Classe_Tensao"
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Classe_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Name = "Btn_Reg_Ant_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Classe_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Classe_Tensao
        '
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Name = "Btn_Cadastro_Tipo_Classe_Tensao"
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Classe_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Classe_Tensao
        '
        Me.Btn_Localiza_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Classe_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Classe_Tensao.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Classe_Tensao.Name = "Btn_Localiza_Tipo_Classe_Tensao"
        Me.Btn_Localiza_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabIndex = 2
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Classe_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo
        '
        Me.Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo.Name = "Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo"
        Me.Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo.TabIndex = 56
        Me.Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo
        '
        Me.Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo.Name = "Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo"
        Me.Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo.TabIndex = 53
        Me.Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo
        '
        Me.Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo.Name = "Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo"
        Me.Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo.TabIndex = 55
        Me.Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo
        '
        Me.Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo.Name = "Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo"
        Me.Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo.TabIndex = 54
        Me.Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo
        '
        Me.Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo.Name = "Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo"
        Me.Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo.TabIndex = 57
        Me.Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo, "Cadastro")
        Me.Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Ligacao_Compensador_Reativo
        '
        Me.Btn_Localiza_Tipo_Ligacao_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Ligacao_Compensador_Reativo.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Ligacao_Compensador_Reativo.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Tipo_Ligacao_Compensador_Reativo.Name = "Btn_Localiza_Tipo_Ligacao_Compensador_Reativo"
        Me.Btn_Localiza_Tipo_Ligacao_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Ligacao_Compensador_Reativo.TabIndex = 52
        Me.Btn_Localiza_Tipo_Ligacao_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Ligacao_Compensador_Reativo, "Localiza")
        Me.Btn_Localiza_Tipo_Ligacao_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Angulo_Texto
        '
        Me.Btn_Angulo_Texto.Image = My.Resources.Resources.Angulo16x16
        Me.Btn_Angulo_Texto.Location = New System.Drawing.Point(381, 64)
        Me.Btn_Angulo_Texto.Name = "Btn_Angulo_Texto"
        Me.Btn_Angulo_Texto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Angulo_Texto.TabIndex = 20
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Angulo_Texto, "Aponta o Ângulo")
        Me.Btn_Angulo_Texto.UseVisualStyleBackColor = True
        '
        'Btn_Fixar_Texto
        '
        Me.Btn_Fixar_Texto.Image = My.Resources.Resources.Ancora16x16
        Me.Btn_Fixar_Texto.Location = New System.Drawing.Point(521, 64)
        Me.Btn_Fixar_Texto.Name = "Btn_Fixar_Texto"
        Me.Btn_Fixar_Texto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Fixar_Texto.TabIndex = 22
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Fixar_Texto, "Fixar Distância das Coordenadas a Partir do Ponto")
        Me.Btn_Fixar_Texto.UseVisualStyleBackColor = True
        '
        'Btn_Angulo_Desenho
        '
        Me.Btn_Angulo_Desenho.Image = My.Resources.Resources.Angulo16x16
        Me.Btn_Angulo_Desenho.Location = New System.Drawing.Point(381, 35)
        Me.Btn_Angulo_Desenho.Name = "Btn_Angulo_Desenho"
        Me.Btn_Angulo_Desenho.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Angulo_Desenho.TabIndex = 10
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Angulo_Desenho, "Aponta o Ângulo")
        Me.Btn_Angulo_Desenho.UseVisualStyleBackColor = True
        '
        'Btn_Fixar_Desenho
        '
        Me.Btn_Fixar_Desenho.Image = My.Resources.Resources.Ancora16x16
        Me.Btn_Fixar_Desenho.Location = New System.Drawing.Point(521, 35)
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
        Me.Btn_No_Fonte.Location = New System.Drawing.Point(6, 6)
        Me.Btn_No_Fonte.Name = "Btn_No_Fonte"
        Me.Btn_No_Fonte.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Fonte.TabIndex = 0
        Me.Btn_No_Fonte.Text = "P.Notável"
        Me.Btn_No_Fonte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Fonte, "(F11) Aponta as Coordenadas (x, y) do Ponto Notável")
        Me.Btn_No_Fonte.UseVisualStyleBackColor = True
        '
        'Btn_No_Texto
        '
        Me.Btn_No_Texto.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Texto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Texto.Location = New System.Drawing.Point(6, 64)
        Me.Btn_No_Texto.Name = "Btn_No_Texto"
        Me.Btn_No_Texto.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Texto.TabIndex = 15
        Me.Btn_No_Texto.Text = "Texto"
        Me.Btn_No_Texto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Texto, "Aponta as Coordenadas (x, y) do Texto")
        Me.Btn_No_Texto.UseVisualStyleBackColor = True
        '
        'Btn_No_Desenho
        '
        Me.Btn_No_Desenho.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Desenho.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Desenho.Location = New System.Drawing.Point(6, 35)
        Me.Btn_No_Desenho.Name = "Btn_No_Desenho"
        Me.Btn_No_Desenho.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Desenho.TabIndex = 5
        Me.Btn_No_Desenho.Text = "Desenho"
        Me.Btn_No_Desenho.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Desenho, "(F12) Aponta as Coordenadas (x, y) do Desenho")
        Me.Btn_No_Desenho.UseVisualStyleBackColor = True
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Instalacao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Instalacao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Banco_Compensador)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Distribuidora)
        Me.Gbx_Dados.Location = New System.Drawing.Point(9, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(955, 107)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados da Unidade Compesador Reativo"
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(889, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 5
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Txt_Descricao
        '
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(73, 49)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.Size = New System.Drawing.Size(873, 23)
        Me.Txt_Descricao.TabIndex = 7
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
        Me.Lbl_Descricao.TabIndex = 6
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Instalacao
        '
        Me.Txt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Instalacao.Location = New System.Drawing.Point(278, 20)
        Me.Txt_Instalacao.MaxLength = 10
        Me.Txt_Instalacao.Name = "Txt_Instalacao"
        Me.Txt_Instalacao.Size = New System.Drawing.Size(77, 23)
        Me.Txt_Instalacao.TabIndex = 3
        '
        'Lbl_Instalacao
        '
        Me.Lbl_Instalacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Instalacao.AutoSize = True
        Me.Lbl_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Instalacao.Location = New System.Drawing.Point(209, 24)
        Me.Lbl_Instalacao.Name = "Lbl_Instalacao"
        Me.Lbl_Instalacao.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_Instalacao.TabIndex = 2
        Me.Lbl_Instalacao.Text = "Instalação:"
        Me.Lbl_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Txt_Id_Distribuidora
        '
        Me.Txt_Id_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Distribuidora.Location = New System.Drawing.Point(73, 78)
        Me.Txt_Id_Distribuidora.MaxLength = 20
        Me.Txt_Id_Distribuidora.Name = "Txt_Id_Distribuidora"
        Me.Txt_Id_Distribuidora.ReadOnly = True
        Me.Txt_Id_Distribuidora.Size = New System.Drawing.Size(68, 23)
        Me.Txt_Id_Distribuidora.TabIndex = 9
        Me.Txt_Id_Distribuidora.TabStop = False
        Me.Txt_Id_Distribuidora.Text = "0"
        Me.Txt_Id_Distribuidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Lbl_Distribuidora.TabIndex = 8
        Me.Lbl_Distribuidora.Text = "Distrib.:"
        Me.Lbl_Distribuidora.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Txt_Sg_Distribuidora.TabIndex = 10
        Me.Txt_Sg_Distribuidora.TabStop = False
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
        Me.Txt_Ds_Distribuidora.TabIndex = 11
        Me.Txt_Ds_Distribuidora.TabStop = False
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Outros)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Localizacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Coordenadas)
        Me.Tcl_Dados.Location = New System.Drawing.Point(9, 170)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(954, 241)
        Me.Tcl_Dados.TabIndex = 2
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Desativacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Qt_Fases)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Qt_Fases)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Desativacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Nr_Placa)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Nr_Placa)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Controle)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Controle)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Controle)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Controle)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Controle)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Controle)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Controle)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Controle)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Controle)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Controle)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Situacao_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Situacao_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Situacao_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Situacao_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Situacao_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Situacao_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Situacao_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Situacao_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Situacao_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Situacao_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Unidade_Seccionador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Unidade_Seccionador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Unidade_Seccionador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Unidade_Seccionador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Unidade_Seccionador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Unidade_Seccionador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Unidade_Seccionador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Unidade_Seccionador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Unidade_Seccionador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Unidade_Seccionador)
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
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(946, 213)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Lbl_Dt_Desativacao
        '
        Me.Lbl_Dt_Desativacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Desativacao.AutoSize = True
        Me.Lbl_Dt_Desativacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Desativacao.Location = New System.Drawing.Point(439, 185)
        Me.Lbl_Dt_Desativacao.Name = "Lbl_Dt_Desativacao"
        Me.Lbl_Dt_Desativacao.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Dt_Desativacao.TabIndex = 64
        Me.Lbl_Dt_Desativacao.Text = "Desativação:"
        '
        'Txt_Qt_Fases
        '
        Me.Txt_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qt_Fases.Location = New System.Drawing.Point(862, 181)
        Me.Txt_Qt_Fases.MaxLength = 1
        Me.Txt_Qt_Fases.Name = "Txt_Qt_Fases"
        Me.Txt_Qt_Fases.ReadOnly = True
        Me.Txt_Qt_Fases.Size = New System.Drawing.Size(76, 23)
        Me.Txt_Qt_Fases.TabIndex = 67
        Me.Txt_Qt_Fases.TabStop = False
        Me.Txt_Qt_Fases.Text = "0"
        Me.Txt_Qt_Fases.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Qt_Fases
        '
        Me.Lbl_Qt_Fases.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases.AutoSize = True
        Me.Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases.Location = New System.Drawing.Point(795, 185)
        Me.Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
        Me.Lbl_Qt_Fases.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases.TabIndex = 66
        Me.Lbl_Qt_Fases.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Desativacao
        '
        Me.Dtp_Dt_Desativacao.Enabled = False
        Me.Dtp_Dt_Desativacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Desativacao.Location = New System.Drawing.Point(518, 181)
        Me.Dtp_Dt_Desativacao.Name = "Dtp_Dt_Desativacao"
        Me.Dtp_Dt_Desativacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Desativacao.TabIndex = 65
        Me.Dtp_Dt_Desativacao.TabStop = False
        '
        'Lbl_Dt_Instalacao
        '
        Me.Lbl_Dt_Instalacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(260, 185)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(58, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 62
        Me.Lbl_Dt_Instalacao.Text = "Intalação:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Nr_Placa
        '
        Me.Lbl_Nr_Placa.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Nr_Placa.AutoSize = True
        Me.Lbl_Nr_Placa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nr_Placa.Location = New System.Drawing.Point(8, 185)
        Me.Lbl_Nr_Placa.Name = "Lbl_Nr_Placa"
        Me.Lbl_Nr_Placa.Size = New System.Drawing.Size(85, 15)
        Me.Lbl_Nr_Placa.TabIndex = 60
        Me.Lbl_Nr_Placa.Text = "Número Placa:"
        '
        'Txt_Nr_Placa
        '
        Me.Txt_Nr_Placa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nr_Placa.Location = New System.Drawing.Point(105, 181)
        Me.Txt_Nr_Placa.MaxLength = 10
        Me.Txt_Nr_Placa.Name = "Txt_Nr_Placa"
        Me.Txt_Nr_Placa.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Nr_Placa.TabIndex = 61
        Me.Txt_Nr_Placa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Compensador_Reativo
        '
        Me.Txt_Sg_Tipo_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Compensador_Reativo.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Tipo_Compensador_Reativo.MaxLength = 2
        Me.Txt_Sg_Tipo_Compensador_Reativo.Name = "Txt_Sg_Tipo_Compensador_Reativo"
        Me.Txt_Sg_Tipo_Compensador_Reativo.ReadOnly = True
        Me.Txt_Sg_Tipo_Compensador_Reativo.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Compensador_Reativo.TabIndex = 18
        Me.Txt_Sg_Tipo_Compensador_Reativo.TabStop = False
        Me.Txt_Sg_Tipo_Compensador_Reativo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dtp_Dt_Instalacao
        '
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(324, 181)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 63
        '
        'Lbl_Tipo_Compensador_Reativo
        '
        Me.Lbl_Tipo_Compensador_Reativo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Compensador_Reativo.AutoSize = True
        Me.Lbl_Tipo_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Compensador_Reativo.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Tipo_Compensador_Reativo.Name = "Lbl_Tipo_Compensador_Reativo"
        Me.Lbl_Tipo_Compensador_Reativo.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Compensador_Reativo.TabIndex = 10
        Me.Lbl_Tipo_Compensador_Reativo.Text = "Tipo:"
        Me.Lbl_Tipo_Compensador_Reativo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Compensador_Reativo
        '
        Me.Txt_Ds_Tipo_Compensador_Reativo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Compensador_Reativo.Location = New System.Drawing.Point(419, 36)
        Me.Txt_Ds_Tipo_Compensador_Reativo.MaxLength = 255
        Me.Txt_Ds_Tipo_Compensador_Reativo.Name = "Txt_Ds_Tipo_Compensador_Reativo"
        Me.Txt_Ds_Tipo_Compensador_Reativo.ReadOnly = True
        Me.Txt_Ds_Tipo_Compensador_Reativo.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Tipo_Compensador_Reativo.TabIndex = 19
        Me.Txt_Ds_Tipo_Compensador_Reativo.TabStop = False
        '
        'Txt_Id_Tipo_Compensador_Reativo
        '
        Me.Txt_Id_Tipo_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Compensador_Reativo.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Tipo_Compensador_Reativo.MaxLength = 20
        Me.Txt_Id_Tipo_Compensador_Reativo.Name = "Txt_Id_Tipo_Compensador_Reativo"
        Me.Txt_Id_Tipo_Compensador_Reativo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Compensador_Reativo.TabIndex = 11
        Me.Txt_Id_Tipo_Compensador_Reativo.Text = "0"
        Me.Txt_Id_Tipo_Compensador_Reativo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Controle
        '
        Me.Txt_Sg_Tipo_Controle.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Controle.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Tipo_Controle.MaxLength = 2
        Me.Txt_Sg_Tipo_Controle.Name = "Txt_Sg_Tipo_Controle"
        Me.Txt_Sg_Tipo_Controle.ReadOnly = True
        Me.Txt_Sg_Tipo_Controle.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Controle.TabIndex = 58
        Me.Txt_Sg_Tipo_Controle.TabStop = False
        Me.Txt_Sg_Tipo_Controle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Controle
        '
        Me.Lbl_Tipo_Controle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Controle.AutoSize = True
        Me.Lbl_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Controle.Location = New System.Drawing.Point(7, 156)
        Me.Lbl_Tipo_Controle.Name = "Lbl_Tipo_Controle"
        Me.Lbl_Tipo_Controle.Size = New System.Drawing.Size(82, 15)
        Me.Lbl_Tipo_Controle.TabIndex = 50
        Me.Lbl_Tipo_Controle.Text = "Tipo Controle:"
        Me.Lbl_Tipo_Controle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Controle
        '
        Me.Txt_Ds_Tipo_Controle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Controle.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Controle.Location = New System.Drawing.Point(419, 152)
        Me.Txt_Ds_Tipo_Controle.MaxLength = 255
        Me.Txt_Ds_Tipo_Controle.Name = "Txt_Ds_Tipo_Controle"
        Me.Txt_Ds_Tipo_Controle.ReadOnly = True
        Me.Txt_Ds_Tipo_Controle.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Tipo_Controle.TabIndex = 59
        Me.Txt_Ds_Tipo_Controle.TabStop = False
        '
        'Txt_Id_Tipo_Controle
        '
        Me.Txt_Id_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Controle.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Tipo_Controle.MaxLength = 20
        Me.Txt_Id_Tipo_Controle.Name = "Txt_Id_Tipo_Controle"
        Me.Txt_Id_Tipo_Controle.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Controle.TabIndex = 51
        Me.Txt_Id_Tipo_Controle.Text = "0"
        Me.Txt_Id_Tipo_Controle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Situacao_Un_Compensador_Reativo
        '
        Me.Txt_Id_Situacao_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Un_Compensador_Reativo.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Situacao_Un_Compensador_Reativo.MaxLength = 20
        Me.Txt_Id_Situacao_Un_Compensador_Reativo.Name = "Txt_Id_Situacao_Un_Compensador_Reativo"
        Me.Txt_Id_Situacao_Un_Compensador_Reativo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Un_Compensador_Reativo.TabIndex = 41
        Me.Txt_Id_Situacao_Un_Compensador_Reativo.Text = "0"
        Me.Txt_Id_Situacao_Un_Compensador_Reativo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Situacao_Un_Compensador_Reativo
        '
        Me.Txt_Ds_Situacao_Un_Compensador_Reativo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Un_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Un_Compensador_Reativo.Location = New System.Drawing.Point(419, 123)
        Me.Txt_Ds_Situacao_Un_Compensador_Reativo.MaxLength = 255
        Me.Txt_Ds_Situacao_Un_Compensador_Reativo.Name = "Txt_Ds_Situacao_Un_Compensador_Reativo"
        Me.Txt_Ds_Situacao_Un_Compensador_Reativo.ReadOnly = True
        Me.Txt_Ds_Situacao_Un_Compensador_Reativo.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Situacao_Un_Compensador_Reativo.TabIndex = 49
        Me.Txt_Ds_Situacao_Un_Compensador_Reativo.TabStop = False
        '
        'Lbl_Situacao_Un_Compensador_Reativo
        '
        Me.Lbl_Situacao_Un_Compensador_Reativo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Situacao_Un_Compensador_Reativo.AutoSize = True
        Me.Lbl_Situacao_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Un_Compensador_Reativo.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Situacao_Un_Compensador_Reativo.Name = "Lbl_Situacao_Un_Compensador_Reativo"
        Me.Lbl_Situacao_Un_Compensador_Reativo.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Un_Compensador_Reativo.TabIndex = 40
        Me.Lbl_Situacao_Un_Compensador_Reativo.Text = "Situação:"
        Me.Lbl_Situacao_Un_Compensador_Reativo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Situacao_Un_Compensador_Reativo
        '
        Me.Txt_Sg_Situacao_Un_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Un_Compensador_Reativo.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Situacao_Un_Compensador_Reativo.MaxLength = 2
        Me.Txt_Sg_Situacao_Un_Compensador_Reativo.Name = "Txt_Sg_Situacao_Un_Compensador_Reativo"
        Me.Txt_Sg_Situacao_Un_Compensador_Reativo.ReadOnly = True
        Me.Txt_Sg_Situacao_Un_Compensador_Reativo.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Un_Compensador_Reativo.TabIndex = 48
        Me.Txt_Sg_Situacao_Un_Compensador_Reativo.TabStop = False
        Me.Txt_Sg_Situacao_Un_Compensador_Reativo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Unidade_Seccionador
        '
        Me.Txt_Sg_Tipo_Unidade_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Unidade_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Unidade_Seccionador.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Tipo_Unidade_Seccionador.MaxLength = 12
        Me.Txt_Sg_Tipo_Unidade_Seccionador.Name = "Txt_Sg_Tipo_Unidade_Seccionador"
        Me.Txt_Sg_Tipo_Unidade_Seccionador.ReadOnly = True
        Me.Txt_Sg_Tipo_Unidade_Seccionador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Unidade_Seccionador.TabIndex = 38
        Me.Txt_Sg_Tipo_Unidade_Seccionador.TabStop = False
        Me.Txt_Sg_Tipo_Unidade_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Unidade_Seccionador
        '
        Me.Lbl_Tipo_Unidade_Seccionador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Unidade_Seccionador.AutoSize = True
        Me.Lbl_Tipo_Unidade_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Unidade_Seccionador.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Tipo_Unidade_Seccionador.Name = "Lbl_Tipo_Unidade_Seccionador"
        Me.Lbl_Tipo_Unidade_Seccionador.Size = New System.Drawing.Size(95, 15)
        Me.Lbl_Tipo_Unidade_Seccionador.TabIndex = 30
        Me.Lbl_Tipo_Unidade_Seccionador.Text = "Tipo Un.Seccion:"
        Me.Lbl_Tipo_Unidade_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Unidade_Seccionador
        '
        Me.Txt_Ds_Tipo_Unidade_Seccionador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Unidade_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Unidade_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Unidade_Seccionador.Location = New System.Drawing.Point(487, 94)
        Me.Txt_Ds_Tipo_Unidade_Seccionador.MaxLength = 255
        Me.Txt_Ds_Tipo_Unidade_Seccionador.Name = "Txt_Ds_Tipo_Unidade_Seccionador"
        Me.Txt_Ds_Tipo_Unidade_Seccionador.ReadOnly = True
        Me.Txt_Ds_Tipo_Unidade_Seccionador.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Unidade_Seccionador.TabIndex = 39
        Me.Txt_Ds_Tipo_Unidade_Seccionador.TabStop = False
        '
        'Txt_Id_Tipo_Unidade_Seccionador
        '
        Me.Txt_Id_Tipo_Unidade_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Unidade_Seccionador.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Tipo_Unidade_Seccionador.MaxLength = 20
        Me.Txt_Id_Tipo_Unidade_Seccionador.Name = "Txt_Id_Tipo_Unidade_Seccionador"
        Me.Txt_Id_Tipo_Unidade_Seccionador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Unidade_Seccionador.TabIndex = 31
        Me.Txt_Id_Tipo_Unidade_Seccionador.Text = "0"
        Me.Txt_Id_Tipo_Unidade_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Unidade
        '
        Me.Txt_Sg_Tipo_Unidade.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Unidade.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Tipo_Unidade.MaxLength = 12
    End Sub
End Class
