Partial Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Btn_Reg_Ult_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabIndex = 66
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Instalacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Instalacao
        '
        Me.Btn_Reg_Pri_Tipo_Instalacao.Enabled = False
        Me.Btn_Reg_Pri_Tipo_Instalacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Instalacao.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Tipo_Instalacao.Name = "Btn_Reg_Pri_Tipo_Instalacao"
        Me.Btn_Reg_Pri_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabIndex = 63
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Instalacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Instalacao
        '
        Me.Btn_Reg_Prox_Tipo_Instalacao.Enabled = False
        Me.Btn_Reg_Prox_Tipo_Instalacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Instalacao.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Tipo_Instalacao.Name = "Btn_Reg_Prox_Tipo_Instalacao"
        Me.Btn_Reg_Prox_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabIndex = 65
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Instalacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Instalacao
        '
        Me.Btn_Reg_Ant_Tipo_Instalacao.Enabled = False
        Me.Btn_Reg_Ant_Tipo_Instalacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Instalacao.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Tipo_Instalacao.Name = "Btn_Reg_Ant_Tipo_Instalacao"
        Me.Btn_Reg_Ant_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabIndex = 64
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Instalacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Instalacao
        '
        Me.Btn_Cadastro_Tipo_Instalacao.Enabled = False
        Me.Btn_Cadastro_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Instalacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Instalacao.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Tipo_Instalacao.Name = "Btn_Cadastro_Tipo_Instalacao"
        Me.Btn_Cadastro_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Instalacao.TabIndex = 67
        Me.Btn_Cadastro_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Instalacao, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Instalacao
        '
        Me.Btn_Localiza_Tipo_Instalacao.Enabled = False
        Me.Btn_Localiza_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Instalacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Instalacao.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Tipo_Instalacao.Name = "Btn_Localiza_Tipo_Instalacao"
        Me.Btn_Localiza_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Instalacao.TabIndex = 62
        Me.Btn_Localiza_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Instalacao, "Localiza")
        Me.Btn_Localiza_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Enabled = False
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Name = "Btn_Reg_Ult_Tipo_Fases_Polos"
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabIndex = 50
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fases_Polos, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Enabled = False
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Name = "Btn_Reg_Pri_Tipo_Fases_Polos"
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabIndex = 47
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fases_Polos, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Enabled = False
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Name = "Btn_Reg_Prox_Tipo_Fases_Polos"
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabIndex = 49
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fases_Polos, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Enabled = False
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Name = "Btn_Reg_Ant_Tipo_Fases_Polos"
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.TabIndex = 48
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fases_Polos, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Fases_Polos
        '
        Me.Btn_Cadastro_Tipo_Fases_Polos.Enabled = False
        Me.Btn_Cadastro_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fases_Polos.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fases_Polos.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Tipo_Fases_Polos.Name = "Btn_Cadastro_Tipo_Fases_Polos"
        Me.Btn_Cadastro_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fases_Polos.TabIndex = 51
        Me.Btn_Cadastro_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fases_Polos, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Fases_Polos
        '
        Me.Btn_Localiza_Tipo_Fases_Polos.Enabled = False
        Me.Btn_Localiza_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fases_Polos.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fases_Polos.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Tipo_Fases_Polos.Name = "Btn_Localiza_Tipo_Fases_Polos"
        Me.Btn_Localiza_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fases_Polos.TabIndex = 46
        Me.Btn_Localiza_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fases_Polos, "Localiza")
        Me.Btn_Localiza_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Name = "Btn_Reg_Ult_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fase_Conexao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Name = "Btn_Reg_Pri_Tipo_Fase_Conexao"
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fase_Conexao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Name = "Btn_Reg_Prox_Tipo_Fase_Conexao"
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fase_Conexao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Name = "Btn_Reg_Ant_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fase_Conexao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Fase_Conexao
        '
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Name = "Btn_Cadastro_Tipo_Fase_Conexao"
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fase_Conexao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Fase_Conexao
        '
        Me.Btn_Localiza_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fase_Conexao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fase_Conexao.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Fase_Conexao.Name = "Btn_Localiza_Tipo_Fase_Conexao"
        Me.Btn_Localiza_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabIndex = 32
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fase_Conexao, "Localiza")
        Me.Btn_Localiza_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Jumper_Segmento
        '
        Me.Btn_Reg_Ult_Tipo_Jumper_Segmento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Jumper_Segmento.Name = "Btn_Reg_Ult_Tipo_Jumper_Segmento"
        Me.Btn_Reg_Ult_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Jumper_Segmento.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Jumper_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Jumper_Segmento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Jumper_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Jumper_Segmento
        '
        Me.Btn_Reg_Pri_Tipo_Jumper_Segmento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Jumper_Segmento.Name = "Btn_Reg_Pri_Tipo_Jumper_Segmento"
        Me.Btn_Reg_Pri_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Jumper_Segmento.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Jumper_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Jumper_Segmento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Jumper_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Jumper_Segmento
        '
        Me.Btn_Reg_Prox_Tipo_Jumper_Segmento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Jumper_Segmento.Name = "Btn_Reg_Prox_Tipo_Jumper_Segmento"
        Me.Btn_Reg_Prox_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Jumper_Segmento.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Jumper_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Jumper_Segmento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Jumper_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Jumper_Segmento
        '
        Me.Btn_Reg_Ant_Tipo_Jumper_Segmento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Jumper_Segmento.Name = "Btn_Reg_Ant_Tipo_Jumper_Segmento"
        Me.Btn_Reg_Ant_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Jumper_Segmento.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Jumper_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Jumper_Segmento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Jumper_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Jumper_Segmento
        '
        Me.Btn_Cadastro_Tipo_Jumper_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Jumper_Segmento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Jumper_Segmento.Name = "Btn_Cadastro_Tipo_Jumper_Segmento"
        Me.Btn_Cadastro_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Jumper_Segmento.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Jumper_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Jumper_Segmento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Jumper_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Jumper_Segmento
        '
        Me.Btn_Localiza_Tipo_Jumper_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Jumper_Segmento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Jumper_Segmento.Name = "Btn_Localiza_Tipo_Jumper_Segmento"
        Me.Btn_Localiza_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Jumper_Segmento.TabIndex = 22
        Me.Btn_Localiza_Tipo_Jumper_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Jumper_Segmento, "Localiza")
        Me.Btn_Localiza_Tipo_Jumper_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Natureza_Segmento
        '
        Me.Btn_Reg_Ult_Tipo_Natureza_Segmento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Natureza_Segmento.Name = "Btn_Reg_Ult_Tipo_Natureza_Segmento"
        Me.Btn_Reg_Ult_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Natureza_Segmento.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Natureza_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Natureza_Segmento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Natureza_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Natureza_Segmento
        '
        Me.Btn_Reg_Pri_Tipo_Natureza_Segmento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Natureza_Segmento.Name = "Btn_Reg_Pri_Tipo_Natureza_Segmento"
        Me.Btn_Reg_Pri_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Natureza_Segmento.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Natureza_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Natureza_Segmento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Natureza_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Natureza_Segmento
        '
        Me.Btn_Reg_Prox_Tipo_Natureza_Segmento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Natureza_Segmento.Name = "Btn_Reg_Prox_Tipo_Natureza_Segmento"
        Me.Btn_Reg_Prox_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Natureza_Segmento.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Natureza_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Natureza_Segmento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Natureza_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Natureza_Segmento
        '
        Me.Btn_Reg_Ant_Tipo_Natureza_Segmento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Natureza_Segmento.Name = "Btn_Reg_Ant_Tipo_Natureza_Segmento"
        Me.Btn_Reg_Ant_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Natureza_Segmento.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Natureza_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Natureza_Segmento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Natureza_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Natureza_Segmento
        '
        Me.Btn_Cadastro_Tipo_Natureza_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Natureza_Segmento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Natureza_Segmento.Name = "Btn_Cadastro_Tipo_Natureza_Segmento"
        Me.Btn_Cadastro_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Natureza_Segmento.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Natureza_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Natureza_Segmento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Natureza_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Natureza_Segmento
        '
        Me.Btn_Localiza_Tipo_Natureza_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Natureza_Segmento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Natureza_Segmento.Name = "Btn_Localiza_Tipo_Natureza_Segmento"
        Me.Btn_Localiza_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Natureza_Segmento.TabIndex = 12
        Me.Btn_Localiza_Tipo_Natureza_Segmento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Natureza_Segmento, "Localiza")
        Me.Btn_Localiza_Tipo_Natureza_Segmento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Segmento_Condutor
        '
        Me.Btn_Reg_Ult_Segmento_Condutor.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Segmento_Condutor.Location = New System.Drawing.Point(330, 33)
        Me.Btn_Reg_Ult_Segmento_Condutor.Name = "Btn_Reg_Ult_Segmento_Condutor"
        Me.Btn_Reg_Ult_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Segmento_Condutor.TabIndex = 13
        Me.Btn_Reg_Ult_Segmento_Condutor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Segmento_Condutor, "Último Registro")
        Me.Btn_Reg_Ult_Segmento_Condutor.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Segmento_Condutor
        '
        Me.Btn_Localiza_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Segmento_Condutor.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Segmento_Condutor.Location = New System.Drawing.Point(238, 33)
        Me.Btn_Localiza_Segmento_Condutor.Name = "Btn_Localiza_Segmento_Condutor"
        Me.Btn_Localiza_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Segmento_Condutor.TabIndex = 9
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Segmento_Condutor, "Localiza")
        Me.Btn_Localiza_Segmento_Condutor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Segmento_Condutor
        '
        Me.Btn_Reg_Pri_Segmento_Condutor.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Segmento_Condutor.Location = New System.Drawing.Point(261, 33)
        Me.Btn_Reg_Pri_Segmento_Condutor.Name = "Btn_Reg_Pri_Segmento_Condutor"
        Me.Btn_Reg_Pri_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Segmento_Condutor.TabIndex = 10
        Me.Btn_Reg_Pri_Segmento_Condutor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Segmento_Condutor, "Primeiro Registro")
        Me.Btn_Reg_Pri_Segmento_Condutor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Segmento_Condutor
        '
        Me.Btn_Reg_Prox_Segmento_Condutor.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Segmento_Condutor.Location = New System.Drawing.Point(307, 33)
        Me.Btn_Reg_Prox_Segmento_Condutor.Name = "Btn_Reg_Prox_Segmento_Condutor"
        Me.Btn_Reg_Prox_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Segmento_Condutor.TabIndex = 12
        Me.Btn_Reg_Prox_Segmento_Condutor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Segmento_Condutor, "Próximo Registro")
        Me.Btn_Reg_Prox_Segmento_Condutor.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Segmento_Condutor
        '
        Me.Btn_Cadastro_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Segmento_Condutor.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Segmento_Condutor.Location = New System.Drawing.Point(353, 33)
        Me.Btn_Cadastro_Segmento_Condutor.Name = "Btn_Cadastro_Segmento_Condutor"
        Me.Btn_Cadastro_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Segmento_Condutor.TabIndex = 14
        Me.Btn_Cadastro_Segmento_Condutor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Segmento_Condutor, "Cadastro")
        Me.Btn_Cadastro_Segmento_Condutor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Segmento_Condutor
        '
        Me.Btn_Reg_Ant_Segmento_Condutor.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Segmento_Condutor.Location = New System.Drawing.Point(284, 33)
        Me.Btn_Reg_Ant_Segmento_Condutor.Name = "Btn_Reg_Ant_Segmento_Condutor"
        Me.Btn_Reg_Ant_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Segmento_Condutor.TabIndex = 11
        Me.Btn_Reg_Ant_Segmento_Condutor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Segmento_Condutor, "Registro Anterior")
        Me.Btn_Reg_Ant_Segmento_Condutor.UseVisualStyleBackColor = True
        '
        'Btn_No_Carga
        '
        Me.Btn_No_Carga.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Carga.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Carga.Location = New System.Drawing.Point(6, 140)
        Me.Btn_No_Carga.Name = "Btn_No_Carga"
        Me.Btn_No_Carga.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Carga.TabIndex = 11
        Me.Btn_No_Carga.TabStop = False
        Me.Btn_No_Carga.Text = "Carga"
        Me.Btn_No_Carga.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Carga, "Aponta as Coordenadas (x, y) do Desenho")
        Me.Btn_No_Carga.UseVisualStyleBackColor = True
        '
        'Btn_No_Fonte
        '
        Me.Btn_No_Fonte.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Fonte.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Fonte.Location = New System.Drawing.Point(6, 6)
        Me.Btn_No_Fonte.Name = "Btn_No_Fonte"
        Me.Btn_No_Fonte.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Fonte.TabIndex = 0
        Me.Btn_No_Fonte.TabStop = False
        Me.Btn_No_Fonte.Text = "Fonte"
        Me.Btn_No_Fonte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Fonte, "Aponta as Coordenadas (x, y) do Ponto Notável")
        Me.Btn_No_Fonte.UseVisualStyleBackColor = True
        '
        'Btn_Deslocamento
        '
        Me.Btn_Deslocamento.AutoSize = True
        Me.Btn_Deslocamento.Image = My.Resources.Resources.xy24x24
        Me.Btn_Deslocamento.Location = New System.Drawing.Point(919, 3)
        Me.Btn_Deslocamento.Name = "Btn_Deslocamento"
        Me.Btn_Deslocamento.Size = New System.Drawing.Size(32, 30)
        Me.Btn_Deslocamento.TabIndex = 23
        Me.Btn_Deslocamento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Deslocamento, "Deslocamento")
        Me.Btn_Deslocamento.UseVisualStyleBackColor = True
        '
        'Tcl_Dados_Tpg_Condutor
        '
        Me.Tcl_Dados_Tpg_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Lbl_Ds_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Ds_Tipo_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Sg_Tipo_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Id_Tipo_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Lbl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Vl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Ds_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Id_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Lbl_Material_Almox_Neutro)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Tcl_Dados_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Id_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Ds_Material_Almox_Neutro)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Ds_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Id_Material_Almox_Neutro)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Lbl_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Lbl_Material_Almox_Fase)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Sg_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Ds_Material_Almox_Fase)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Id_Material_Almox_Fase)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Btn_Reg_Ult_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Btn_Localiza_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Btn_Reg_Pri_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Btn_Reg_Prox_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Btn_Cadastro_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Btn_Reg_Ant_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Condutor.Name = "Tcl_Dados_Tpg_Condutor"
        Me.Tcl_Dados_Tpg_Condutor.Size = New System.Drawing.Size(957, 273)
        Me.Tcl_Dados_Tpg_Condutor.TabIndex = 1
        Me.Tcl_Dados_Tpg_Condutor.Text = "Condutor"
        '
        'Lbl_Ds_Segmento_Condutor
        '
        Me.Lbl_Ds_Segmento_Condutor.AutoSize = True
        Me.Lbl_Ds_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Segmento_Condutor.Location = New System.Drawing.Point(7, 64)
        Me.Lbl_Ds_Segmento_Condutor.Name = "Lbl_Ds_Segmento_Condutor"
        Me.Lbl_Ds_Segmento_Condutor.Size = New System.Drawing.Size(96, 15)
        Me.Lbl_Ds_Segmento_Condutor.TabIndex = 16
        Me.Lbl_Ds_Segmento_Condutor.Text = "Descr. Condutor:"
        Me.Lbl_Ds_Segmento_Condutor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Condutor
        '
        Me.Txt_Ds_Tipo_Condutor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Condutor.Enabled = False
        Me.Txt_Ds_Tipo_Condutor.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Condutor.Location = New System.Drawing.Point(885, 7)
        Me.Txt_Ds_Tipo_Condutor.MaxLength = 255
        Me.Txt_Ds_Tipo_Condutor.Name = "Txt_Ds_Tipo_Condutor"
        Me.Txt_Ds_Tipo_Condutor.Size = New System.Drawing.Size(66, 22)
        Me.Txt_Ds_Tipo_Condutor.TabIndex = 6
        Me.Txt_Ds_Tipo_Condutor.TabStop = False
        Me.Txt_Ds_Tipo_Condutor.Text = "Condutor"
        Me.Txt_Ds_Tipo_Condutor.Visible = False
        '
        'Txt_Sg_Tipo_Condutor
        '
        Me.Txt_Sg_Tipo_Condutor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Tipo_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Condutor.Enabled = False
        Me.Txt_Sg_Tipo_Condutor.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Condutor.Location = New System.Drawing.Point(841, 7)
        Me.Txt_Sg_Tipo_Condutor.MaxLength = 3
        Me.Txt_Sg_Tipo_Condutor.Name = "Txt_Sg_Tipo_Condutor"
        Me.Txt_Sg_Tipo_Condutor.Size = New System.Drawing.Size(44, 22)
        Me.Txt_Sg_Tipo_Condutor.TabIndex = 5
        Me.Txt_Sg_Tipo_Condutor.TabStop = False
        Me.Txt_Sg_Tipo_Condutor.Text = "CDT"
        Me.Txt_Sg_Tipo_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt_Sg_Tipo_Condutor.Visible = False
        '
        'Txt_Id_Tipo_Condutor
        '
        Me.Txt_Id_Tipo_Condutor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Tipo_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Tipo_Condutor.Enabled = False
        Me.Txt_Id_Tipo_Condutor.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Condutor.Location = New System.Drawing.Point(792, 7)
        Me.Txt_Id_Tipo_Condutor.MaxLength = 20
        Me.Txt_Id_Tipo_Condutor.Name = "Txt_Id_Tipo_Condutor"
        Me.Txt_Id_Tipo_Condutor.Size = New System.Drawing.Size(49, 22)
        Me.Txt_Id_Tipo_Condutor.TabIndex = 4
        Me.Txt_Id_Tipo_Condutor.TabStop = False
        Me.Txt_Id_Tipo_Condutor.Text = "1"
        Me.Txt_Id_Tipo_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Tipo_Condutor.Visible = False
        '
        'Lbl_Tipo_Classe_Tensao
        '
        Me.Lbl_Tipo_Classe_Tensao.AutoSize = True
        Me.Lbl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Tipo_Classe_Tensao.Name = "Lbl_Tipo_Classe_Tensao"
        Me.Lbl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(82, 15)
        Me.Lbl_Tipo_Classe_Tensao.TabIndex = 0
        Me.Lbl_Tipo_Classe_Tensao.Text = "Classe Tensão:"
        Me.Lbl_Tipo_Classe_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Tipo_Classe_Tensao
        '
        Me.Txt_Vl_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(233, 7)
        Me.Txt_Vl_Tipo_Classe_Tensao.MaxLength = 18
        Me.Txt_Vl_Tipo_Classe_Tensao.Name = "Txt_Vl_Tipo_Classe_Tensao"
        Me.Txt_Vl_Tipo_Classe_Tensao.ReadOnly = True
        Me.Txt_Vl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(148, 22)
        Me.Txt_Vl_Tipo_Classe_Tensao.TabIndex = 2
        Me.Txt_Vl_Tipo_Classe_Tensao.TabStop = False
        Me.Txt_Vl_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Tipo_Classe_Tensao
        '
        Me.Txt_Ds_Tipo_Classe_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Classe_Tensao.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Ds_Tipo_Classe_Tensao.MaxLength = 255
        Me.Txt_Ds_Tipo_Classe_Tensao.Name = "Txt_Ds_Tipo_Classe_Tensao"
        Me.Txt_Ds_Tipo_Classe_Tensao.ReadOnly = True
        Me.Txt_Ds_Tipo_Classe_Tensao.Size = New System.Drawing.Size(571, 22)
        Me.Txt_Ds_Tipo_Classe_Tensao.TabIndex = 3
        Me.Txt_Ds_Tipo_Classe_Tensao.TabStop = False
        '
        'Txt_Id_Tipo_Classe_Tensao
        '
        Me.Txt_Id_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Classe_Tensao.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Classe_Tensao.MaxLength = 20
        Me.Txt_Id_Tipo_Classe_Tensao.Name = "Txt_Id_Tipo_Classe_Tensao"
        Me.Txt_Id_Tipo_Classe_Tensao.ReadOnly = True
        Me.Txt_Id_Tipo_Classe_Tensao.Size = New System.Drawing.Size(130, 22)
        Me.Txt_Id_Tipo_Classe_Tensao.TabIndex = 1
        Me.Txt_Id_Tipo_Classe_Tensao.TabStop = False
        Me.Txt_Id_Tipo_Classe_Tensao.Text = "0"
        Me.Txt_Id_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_X3
        '
        Me.Lbl_X3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_X3.AutoSize = True
        Me.Lbl_X3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_X3.Location = New System.Drawing.Point(898, 127)
        Me.Lbl_X3.Name = "Lbl_X3"
        Me.Lbl_X3.Size = New System.Drawing.Size(23, 15)
        Me.Lbl_X3.TabIndex = 58
        Me.Lbl_X3.Text = "X3:"
        Me.Lbl_X3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_X3
        '
        Me.Txt_X3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_X3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_X3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_X3.Location = New System.Drawing.Point(925, 123)
        Me.Txt_X3.MaxLength = 1
        Me.Txt_X3.Name = "Txt_X3"
        Me.Txt_X3.Size = New System.Drawing.Size(26, 23)
        Me.Txt_X3.TabIndex = 59
        '
        'Lbl_X2
        '
        Me.Lbl_X2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_X2.AutoSize = True
        Me.Lbl_X2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_X2.Location = New System.Drawing.Point(839, 127)
        Me.Lbl_X2.Name = "Lbl_X2"
        Me.Lbl_X2.Size = New System.Drawing.Size(23, 15)
        Me.Lbl_X2.TabIndex = 56
        Me.Lbl_X2.Text = "X2:"
        Me.Lbl_X2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_X2
        '
        Me.Txt_X2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_X2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_X2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_X2.Location = New System.Drawing.Point(866, 123)
        Me.Txt_X2.MaxLength = 1
        Me.Txt_X2.Name = "Txt_X2"
        Me.Txt_X2.Size = New System.Drawing.Size(26, 23)
        Me.Txt_X2.TabIndex = 57
        '
        'Lbl_X1
        '
        Me.Lbl_X1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_X1.AutoSize = True
        Me.Lbl_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_X1.Location = New System.Drawing.Point(776, 127)
        Me.Lbl_X1.Name = "Lbl_X1"
        Me.Lbl_X1.Size = New System.Drawing.Size(23, 15)
        Me.Lbl_X1.TabIndex = 54
        Me.Lbl_X1.Text = "X1:"
        Me.Lbl_X1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_X1
        '
        Me.Txt_X1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_X1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_X1.Location = New System.Drawing.Point(807, 123)
        Me.Txt_X1.MaxLength = 1
        Me.Txt_X1.Name = "Txt_X1"
        Me.Txt_X1.Size = New System.Drawing.Size(26, 23)
        Me.Txt_X1.TabIndex = 55
        '
        'Txt_Nr_Barra
        '
        Me.Txt_Nr_Barra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nr_Barra.Location = New System.Drawing.Point(491, 239)
        Me.Txt_Nr_Barra.MaxLength = 11
        Me.Txt_Nr_Barra.Name = "Txt_Nr_Barra"
        Me.Txt_Nr_Barra.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Nr_Barra.TabIndex = 87
        Me.Txt_Nr_Barra.Text = "0"
        Me.Txt_Nr_Barra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Nr_Barra
        '
        Me.Lbl_Nr_Barra.AutoSize = True
        Me.Lbl_Nr_Barra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nr_Barra.Location = New System.Drawing.Point(422, 243)
        Me.Lbl_Nr_Barra.Name = "Lbl_Nr_Barra"
        Me.Lbl_Nr_Barra.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Nr_Barra.TabIndex = 86
        Me.Lbl_Nr_Barra.Text = "Nr.Barra:"
        Me.Lbl_Nr_Barra.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Retirar_Segmento_Baixa_Tensao_Dmv)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Segmento_Baixa_Tensao_Dmv)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Distribuidora)
        Me.Gbx_Dados.Location = New System.Drawing.Point(6, 6)
        Me.Gbx_Dados.MinimumSize = New System.Drawing.Size(965, 107)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(965, 107)
        Me.Gbx_Dados.TabIndex = 0
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados do Segmento de Baixa Tensão"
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
        'Tcl_Dados
        '
        Me.Tcl_Dados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Condutor)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Localizacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Coordenadas)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_MCPSE)
        Me.Tcl_Dados.Location = New System.Drawing.Point(6, 119)
        Me.Tcl_Dados.MinimumSize = New System.Drawing.Size(965, 301)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(965, 301)
        Me.Tcl_Dados.TabIndex = 1
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Distancia)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Alteracao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Alteracao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Total_Kg_Neutro)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_X3)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Total_Kg_Fase)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Nr_Barra)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Nr_Barra)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Comprimento_Extra)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_X3)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Comprimento_Extra)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Trecho_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Trecho_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_X2)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Trecho_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Trecho_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_X2)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Trecho_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_X1)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Trecho_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_X1)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Trecho_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Trecho_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Trecho_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Trecho_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Retirado)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Nivel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Retirado)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Chk_Energizada)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Comprimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Chk_Espacador)
    End Sub

End Class
