Partial Class Frm_Cadastro_Ramal_Ligacao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Regiao.TabIndex = 52
        Me.Btn_Localiza_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Regiao, "Localiza")
        Me.Btn_Localiza_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Segmento_Condutor
        '
        Me.Btn_Reg_Ult_Segmento_Condutor.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Segmento_Condutor.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Segmento_Condutor.Name = "Btn_Reg_Ult_Segmento_Condutor"
        Me.Btn_Reg_Ult_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Segmento_Condutor.TabIndex = 6
        Me.Btn_Reg_Ult_Segmento_Condutor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Segmento_Condutor, "Último Registro")
        Me.Btn_Reg_Ult_Segmento_Condutor.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Segmento_Condutor
        '
        Me.Btn_Localiza_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Segmento_Condutor.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Segmento_Condutor.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Segmento_Condutor.Name = "Btn_Localiza_Segmento_Condutor"
        Me.Btn_Localiza_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Segmento_Condutor.TabIndex = 2
        Me.Btn_Localiza_Segmento_Condutor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Segmento_Condutor, "Localiza")
        Me.Btn_Localiza_Segmento_Condutor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Segmento_Condutor
        '
        Me.Btn_Reg_Pri_Segmento_Condutor.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Segmento_Condutor.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Segmento_Condutor.Name = "Btn_Reg_Pri_Segmento_Condutor"
        Me.Btn_Reg_Pri_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Segmento_Condutor.TabIndex = 3
        Me.Btn_Reg_Pri_Segmento_Condutor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Segmento_Condutor, "Primeiro Registro")
        Me.Btn_Reg_Pri_Segmento_Condutor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Segmento_Condutor
        '
        Me.Btn_Reg_Prox_Segmento_Condutor.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Segmento_Condutor.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Segmento_Condutor.Name = "Btn_Reg_Prox_Segmento_Condutor"
        Me.Btn_Reg_Prox_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Segmento_Condutor.TabIndex = 5
        Me.Btn_Reg_Prox_Segmento_Condutor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Segmento_Condutor, "Próximo Registro")
        Me.Btn_Reg_Prox_Segmento_Condutor.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Segmento_Condutor
        '
        Me.Btn_Cadastro_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Segmento_Condutor.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Segmento_Condutor.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Segmento_Condutor.Name = "Btn_Cadastro_Segmento_Condutor"
        Me.Btn_Cadastro_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Segmento_Condutor.TabIndex = 7
        Me.Btn_Cadastro_Segmento_Condutor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Segmento_Condutor, "Cadastro")
        Me.Btn_Cadastro_Segmento_Condutor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Segmento_Condutor
        '
        Me.Btn_Reg_Ant_Segmento_Condutor.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Segmento_Condutor.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Segmento_Condutor.Name = "Btn_Reg_Ant_Segmento_Condutor"
        Me.Btn_Reg_Ant_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Segmento_Condutor.TabIndex = 4
        Me.Btn_Reg_Ant_Segmento_Condutor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Segmento_Condutor, "Registro Anterior")
        Me.Btn_Reg_Ant_Segmento_Condutor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Alimentador
        '
        Me.Btn_Reg_Ult_Alimentador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Alimentador.Location = New System.Drawing.Point(331, 65)
        Me.Btn_Reg_Ult_Alimentador.Name = "Btn_Reg_Ult_Alimentador"
        Me.Btn_Reg_Ult_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Alimentador.TabIndex = 26
        Me.Btn_Reg_Ult_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Alimentador, "Último Registro")
        Me.Btn_Reg_Ult_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Un_Transformador
        '
        Me.Btn_Localiza_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Transformador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Transformador.Location = New System.Drawing.Point(239, 94)
        Me.Btn_Localiza_Un_Transformador.Name = "Btn_Localiza_Un_Transformador"
        Me.Btn_Localiza_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Transformador.TabIndex = 32
        Me.Btn_Localiza_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Transformador, "Localiza")
        Me.Btn_Localiza_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Conjunto_Eletrico
        '
        Me.Btn_Localiza_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Conjunto_Eletrico.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Conjunto_Eletrico.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Conjunto_Eletrico.Name = "Btn_Localiza_Conjunto_Eletrico"
        Me.Btn_Localiza_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Conjunto_Eletrico.TabIndex = 2
        Me.Btn_Localiza_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Conjunto_Eletrico, "Localiza")
        Me.Btn_Localiza_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Un_Transformador
        '
        Me.Btn_Cadastro_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Un_Transformador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Un_Transformador.Location = New System.Drawing.Point(354, 94)
        Me.Btn_Cadastro_Un_Transformador.Name = "Btn_Cadastro_Un_Transformador"
        Me.Btn_Cadastro_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Un_Transformador.TabIndex = 37
        Me.Btn_Cadastro_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Un_Transformador, "Cadastro")
        Me.Btn_Cadastro_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Un_Transformador
        '
        Me.Btn_Reg_Ant_Un_Transformador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Un_Transformador.Location = New System.Drawing.Point(285, 94)
        Me.Btn_Reg_Ant_Un_Transformador.Name = "Btn_Reg_Ant_Un_Transformador"
        Me.Btn_Reg_Ant_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Un_Transformador.TabIndex = 34
        Me.Btn_Reg_Ant_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Un_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Un_Transformador
        '
        Me.Btn_Reg_Prox_Un_Transformador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Un_Transformador.Location = New System.Drawing.Point(308, 94)
        Me.Btn_Reg_Prox_Un_Transformador.Name = "Btn_Reg_Prox_Un_Transformador"
        Me.Btn_Reg_Prox_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Un_Transformador.TabIndex = 35
        Me.Btn_Reg_Prox_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Un_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Alimentador
        '
        Me.Btn_Reg_Pri_Alimentador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Alimentador.Location = New System.Drawing.Point(262, 65)
        Me.Btn_Reg_Pri_Alimentador.Name = "Btn_Reg_Pri_Alimentador"
        Me.Btn_Reg_Pri_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Alimentador.TabIndex = 23
        Me.Btn_Reg_Pri_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Alimentador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Un_Transformador
        '
        Me.Btn_Reg_Pri_Un_Transformador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Un_Transformador.Location = New System.Drawing.Point(262, 94)
        Me.Btn_Reg_Pri_Un_Transformador.Name = "Btn_Reg_Pri_Un_Transformador"
        Me.Btn_Reg_Pri_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Un_Transformador.TabIndex = 33
        Me.Btn_Reg_Pri_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Un_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Un_Transformador
        '
        Me.Btn_Reg_Ult_Un_Transformador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Un_Transformador.Location = New System.Drawing.Point(331, 94)
        Me.Btn_Reg_Ult_Un_Transformador.Name = "Btn_Reg_Ult_Un_Transformador"
        Me.Btn_Reg_Ult_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Un_Transformador.TabIndex = 36
        Me.Btn_Reg_Ult_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Un_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Conjunto_Eletrico
        '
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Name = "Btn_Reg_Ult_Conjunto_Eletrico"
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabIndex = 6
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Conjunto_Eletrico, "Último Registro")
        Me.Btn_Reg_Ult_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Subestacao
        '
        Me.Btn_Reg_Ult_Subestacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Subestacao.Location = New System.Drawing.Point(331, 36)
        Me.Btn_Reg_Ult_Subestacao.Name = "Btn_Reg_Ult_Subestacao"
        Me.Btn_Reg_Ult_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Subestacao.TabIndex = 16
        Me.Btn_Reg_Ult_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Subestacao, "Último Registro")
        Me.Btn_Reg_Ult_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Alimentador
        '
        Me.Btn_Localiza_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Alimentador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Alimentador.Location = New System.Drawing.Point(239, 65)
        Me.Btn_Localiza_Alimentador.Name = "Btn_Localiza_Alimentador"
        Me.Btn_Localiza_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Alimentador.TabIndex = 22
        Me.Btn_Localiza_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Alimentador, "Localiza")
        Me.Btn_Localiza_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Subestacao
        '
        Me.Btn_Reg_Pri_Subestacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Subestacao.Location = New System.Drawing.Point(262, 36)
        Me.Btn_Reg_Pri_Subestacao.Name = "Btn_Reg_Pri_Subestacao"
        Me.Btn_Reg_Pri_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Subestacao.TabIndex = 13
        Me.Btn_Reg_Pri_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Subestacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Subestacao
        '
        Me.Btn_Reg_Prox_Subestacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Subestacao.Location = New System.Drawing.Point(308, 36)
        Me.Btn_Reg_Prox_Subestacao.Name = "Btn_Reg_Prox_Subestacao"
        Me.Btn_Reg_Prox_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Subestacao.TabIndex = 15
        Me.Btn_Reg_Prox_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Subestacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Alimentador
        '
        Me.Btn_Reg_Prox_Alimentador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Alimentador.Location = New System.Drawing.Point(308, 65)
        Me.Btn_Reg_Prox_Alimentador.Name = "Btn_Reg_Prox_Alimentador"
        Me.Btn_Reg_Prox_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Alimentador.TabIndex = 25
        Me.Btn_Reg_Prox_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Alimentador, "Próximo Registro")
        Me.Btn_Reg_Prox_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Conjunto_Eletrico
        '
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
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Name = "Btn_Reg_Prox_Conjunto_Eletrico"
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabIndex = 5
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Conjunto_Eletrico, "Próximo Registro")
        Me.Btn_Reg_Prox_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Subestacao
        '
        Me.Btn_Reg_Ant_Subestacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Subestacao.Location = New System.Drawing.Point(285, 36)
        Me.Btn_Reg_Ant_Subestacao.Name = "Btn_Reg_Ant_Subestacao"
        Me.Btn_Reg_Ant_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Subestacao.TabIndex = 14
        Me.Btn_Reg_Ant_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Subestacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Alimentador
        '
        Me.Btn_Cadastro_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Alimentador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Alimentador.Location = New System.Drawing.Point(354, 65)
        Me.Btn_Cadastro_Alimentador.Name = "Btn_Cadastro_Alimentador"
        Me.Btn_Cadastro_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Alimentador.TabIndex = 27
        Me.Btn_Cadastro_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Alimentador, "Cadastro")
        Me.Btn_Cadastro_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Subestacao
        '
        Me.Btn_Localiza_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Subestacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Subestacao.Location = New System.Drawing.Point(239, 36)
        Me.Btn_Localiza_Subestacao.Name = "Btn_Localiza_Subestacao"
        Me.Btn_Localiza_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Subestacao.TabIndex = 12
        Me.Btn_Localiza_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Subestacao, "Localiza")
        Me.Btn_Localiza_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Conjunto_Eletrico
        '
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
        'Btn_Cadastro_Subestacao
        '
        Me.Btn_Cadastro_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Subestacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Subestacao.Location = New System.Drawing.Point(354, 36)
        Me.Btn_Cadastro_Subestacao.Name = "Btn_Cadastro_Subestacao"
        Me.Btn_Cadastro_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Subestacao.TabIndex = 17
        Me.Btn_Cadastro_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Subestacao, "Cadastro")
        Me.Btn_Cadastro_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Conjunto_Eletrico
        '
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Name = "Btn_Reg_Pri_Conjunto_Eletrico"
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabIndex = 3
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Conjunto_Eletrico, "Primeiro Registro")
        Me.Btn_Reg_Pri_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Alimentador
        '
        Me.Btn_Reg_Ant_Alimentador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Alimentador.Location = New System.Drawing.Point(285, 65)
        Me.Btn_Reg_Ant_Alimentador.Name = "Btn_Reg_Ant_Alimentador"
        Me.Btn_Reg_Ant_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Alimentador.TabIndex = 24
        Me.Btn_Reg_Ant_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Alimentador, "Registro Anterior")
        Me.Btn_Reg_Ant_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_No_Carga
        '
        Me.Btn_No_Carga.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Carga.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Carga.Location = New System.Drawing.Point(6, 124)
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
        'Btn_Reg_Ult_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Name = "Btn_Reg_Ult_Tipo_Fases_Polos"
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fases_Polos, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Name = "Btn_Reg_Pri_Tipo_Fases_Polos"
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fases_Polos, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Name = "Btn_Reg_Prox_Tipo_Fases_Polos"
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fases_Polos, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Name = "Btn_Reg_Ant_Tipo_Fases_Polos"
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fases_Polos, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Fases_Polos
        '
        Me.Btn_Cadastro_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fases_Polos.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fases_Polos.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Fases_Polos.Name = "Btn_Cadastro_Tipo_Fases_Polos"
        Me.Btn_Cadastro_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fases_Polos.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fases_Polos, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Fases_Polos
        '
        Me.Btn_Localiza_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fases_Polos.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fases_Polos.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Fases_Polos.Name = "Btn_Localiza_Tipo_Fases_Polos"
        Me.Btn_Localiza_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fases_Polos.TabIndex = 12
        Me.Btn_Localiza_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fases_Polos, "Localiza")
        Me.Btn_Localiza_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Instalacao
        '
        Me.Btn_Reg_Ult_Tipo_Instalacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Instalacao.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Instalacao.Name = "Btn_Reg_Ult_Tipo_Instalacao"
        Me.Btn_Reg_Ult_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Instalacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Instalacao
        '
        Me.Btn_Reg_Pri_Tipo_Instalacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Instalacao.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Instalacao.Name = "Btn_Reg_Pri_Tipo_Instalacao"
        Me.Btn_Reg_Pri_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Instalacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Instalacao
        '
        Me.Btn_Reg_Prox_Tipo_Instalacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Instalacao.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Instalacao.Name = "Btn_Reg_Prox_Tipo_Instalacao"
        Me.Btn_Reg_Prox_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Instalacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Instalacao
        '
        Me.Btn_Reg_Ant_Tipo_Instalacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Instalacao.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Instalacao.Name = "Btn_Reg_Ant_Tipo_Instalacao"
        Me.Btn_Reg_Ant_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Instalacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Instalacao
        '
        Me.Btn_Cadastro_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Instalacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Instalacao.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Instalacao.Name = "Btn_Cadastro_Tipo_Instalacao"
        Me.Btn_Cadastro_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Instalacao.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Instalacao, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Instalacao
        '
        Me.Btn_Localiza_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Instalacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Instalacao.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Instalacao.Name = "Btn_Localiza_Tipo_Instalacao"
        Me.Btn_Localiza_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Instalacao.TabIndex = 22
        Me.Btn_Localiza_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Instalacao, "Localiza")
        Me.Btn_Localiza_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Situacao_Ramal_Ligacao
        '
        Me.Btn_Localiza_Situacao_Ramal_Ligacao.Enabled = False
        Me.Btn_Localiza_Situacao_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Ramal_Ligacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(238, 181)
        Me.Btn_Localiza_Situacao_Ramal_Ligacao.Name = "Btn_Localiza_Situacao_Ramal_Ligacao"
        Me.Btn_Localiza_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Ramal_Ligacao.TabIndex = 62
        Me.Btn_Localiza_Situacao_Ramal_Ligacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Ramal_Ligacao, "Localiza")
        Me.Btn_Localiza_Situacao_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Situacao_Ramal_Ligacao
        '
        Me.Btn_Cadastro_Situacao_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Situacao_Ramal_Ligacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(353, 181)
        Me.Btn_Cadastro_Situacao_Ramal_Ligacao.Name = "Btn_Cadastro_Situacao_Ramal_Ligacao"
        Me.Btn_Cadastro_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Ramal_Ligacao.TabIndex = 67
        Me.Btn_Cadastro_Situacao_Ramal_Ligacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Ramal_Ligacao, "Cadastro")
        Me.Btn_Cadastro_Situacao_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Situacao_Ramal_Ligacao
        '
        Me.Btn_Reg_Ant_Situacao_Ramal_Ligacao.Enabled = False
        Me.Btn_Reg_Ant_Situacao_Ramal_Ligacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(284, 181)
        Me.Btn_Reg_Ant_Situacao_Ramal_Ligacao.Name = "Btn_Reg_Ant_Situacao_Ramal_Ligacao"
        Me.Btn_Reg_Ant_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Situacao_Ramal_Ligacao.TabIndex = 64
        Me.Btn_Reg_Ant_Situacao_Ramal_Ligacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Situacao_Ramal_Ligacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Situacao_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Situacao_Ramal_Ligacao
        '
        Me.Btn_Reg_Prox_Situacao_Ramal_Ligacao.Enabled = False
        Me.Btn_Reg_Prox_Situacao_Ramal_Ligacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(307, 181)
        Me.Btn_Reg_Prox_Situacao_Ramal_Ligacao.Name = "Btn_Reg_Prox_Situacao_Ramal_Ligacao"
        Me.Btn_Reg_Prox_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Situacao_Ramal_Ligacao.TabIndex = 65
        Me.Btn_Reg_Prox_Situacao_Ramal_Ligacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Situacao_Ramal_Ligacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Situacao_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Situacao_Ramal_Ligacao
        '
        Me.Btn_Reg_Ult_Situacao_Ramal_Ligacao.Enabled = False
        Me.Btn_Reg_Ult_Situacao_Ramal_Ligacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(330, 181)
        Me.Btn_Reg_Ult_Situacao_Ramal_Ligacao.Name = "Btn_Reg_Ult_Situacao_Ramal_Ligacao"
        Me.Btn_Reg_Ult_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Situacao_Ramal_Ligacao.TabIndex = 66
        Me.Btn_Reg_Ult_Situacao_Ramal_Ligacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Situacao_Ramal_Ligacao, "Último Registro")
        Me.Btn_Reg_Ult_Situacao_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Situacao_Ramal_Ligacao
        '
        Me.Btn_Reg_Pri_Situacao_Ramal_Ligacao.Enabled = False
        Me.Btn_Reg_Pri_Situacao_Ramal_Ligacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Situacao_Ramal_Ligacao.Location = New System.Drawing.Point(261, 181)
        Me.Btn_Reg_Pri_Situacao_Ramal_Ligacao.Name = "Btn_Reg_Pri_Situacao_Ramal_Ligacao"
        Me.Btn_Reg_Pri_Situacao_Ramal_Ligacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Situacao_Ramal_Ligacao.TabIndex = 63
        Me.Btn_Reg_Pri_Situacao_Ramal_Ligacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Situacao_Ramal_Ligacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Situacao_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Location = New System.Drawing.Point(9, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(965, 107)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados do Ramal de Ligação"
        '
        'Txt_Id_Distribuidora
        '
        Me.Txt_Id_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Distribuidora.ForeColor = System.Drawing.SystemColors.WindowText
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
        Me.Txt_Ds_Distribuidora.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_Ds_Distribuidora.Location = New System.Drawing.Point(316, 78)
        Me.Txt_Ds_Distribuidora.MaxLength = 255
        Me.Txt_Ds_Distribuidora.Name = "Txt_Ds_Distribuidora"
        Me.Txt_Ds_Distribuidora.ReadOnly = True
        Me.Txt_Ds_Distribuidora.Size = New System.Drawing.Size(640, 23)
        Me.Txt_Ds_Distribuidora.TabIndex = 10
        Me.Txt_Ds_Distribuidora.TabStop = False
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(899, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 4
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Distribuidora
        '
        Me.Txt_Sg_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Distribuidora.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_Sg_Distribuidora.Location = New System.Drawing.Point(147, 78)
        Me.Txt_Sg_Distribuidora.MaxLength = 30
        Me.Txt_Sg_Distribuidora.Name = "Txt_Sg_Distribuidora"
        Me.Txt_Sg_Distribuidora.ReadOnly = True
        Me.Txt_Sg_Distribuidora.Size = New System.Drawing.Size(163, 23)
        Me.Txt_Sg_Distribuidora.TabIndex = 9
        Me.Txt_Sg_Distribuidora.TabStop = False
        '
        'Txt_Descricao
        '
        Me.Txt_Descricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(73, 49)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.ReadOnly = True
        Me.Txt_Descricao.Size = New System.Drawing.Size(883, 23)
        Me.Txt_Descricao.TabIndex = 6
        Me.Txt_Descricao.TabStop = False
        '
        'Lbl_Distribuidora
        '
        Me.Lbl_Distribuidora.AutoSize = True
        Me.Lbl_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distribuidora.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lbl_Distribuidora.Location = New System.Drawing.Point(6, 82)
        Me.Lbl_Distribuidora.Name = "Lbl_Distribuidora"
        Me.Lbl_Distribuidora.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Distribuidora.TabIndex = 7
        Me.Lbl_Distribuidora.Text = "Distrib.:"
        Me.Lbl_Distribuidora.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Txt_Sigla
        '
        Me.Txt_Sigla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sigla.Location = New System.Drawing.Point(250, 20)
        Me.Txt_Sigla.MaxLength = 50
        Me.Txt_Sigla.Name = "Txt_Sigla"
        Me.Txt_Sigla.ReadOnly = True
        Me.Txt_Sigla.Size = New System.Drawing.Size(643, 23)
        Me.Txt_Sigla.TabIndex = 3
        Me.Txt_Sigla.TabStop = False
        '
        'Lbl_Sigla
        '
        Me.Lbl_Sigla.AutoSize = True
        Me.Lbl_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sigla.Location = New System.Drawing.Point(209, 24)
        Me.Lbl_Sigla.Name = "Lbl_Sigla"
        Me.Lbl_Sigla.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Sigla.TabIndex = 2
        Me.Lbl_Sigla.Text = "Sigla:"
        Me.Lbl_Sigla.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Tcl_Dados
        '
        Me.Tcl_Dados.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Condutor)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Localizacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Coordenadas)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Un_Consumidor)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_MCPSE)
        Me.Tcl_Dados.Location = New System.Drawing.Point(9, 170)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(965, 262)
        Me.Tcl_Dados.TabIndex = 2
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Distancia)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Distancia)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Total_Kg_Neutro)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Total_Kg_Neutro)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Total_Kg_Fase)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Total_Kg_Fase)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Total_Comprimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Total_Comprimento)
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
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Comprimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Retirado)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Comprimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Qt_Fases)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Qt_Fases)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Qt_Fios)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Qt_Fios)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
    End Sub

End Class
