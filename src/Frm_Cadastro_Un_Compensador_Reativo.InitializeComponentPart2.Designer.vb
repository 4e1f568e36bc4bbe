Partial Class Frm_Cadastro_Un_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Btn_Localiza_Tipo_Unidade_Seccionador.Name = "Btn_Localiza_Tipo_Unidade_Seccionador"
        Me.Btn_Localiza_Tipo_Unidade_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Unidade_Seccionador.TabIndex = 32
        Me.Btn_Localiza_Tipo_Unidade_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Unidade_Seccionador, "Localiza")
        Me.Btn_Localiza_Tipo_Unidade_Seccionador.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Tipo_Unidade
        Me.Btn_Reg_Ult_Tipo_Unidade.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Unidade.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Unidade.Name = "Btn_Reg_Ult_Tipo_Unidade"
        Me.Btn_Reg_Ult_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Unidade.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Unidade, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Unidade.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Tipo_Unidade
        Me.Btn_Reg_Pri_Tipo_Unidade.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Unidade.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Unidade.Name = "Btn_Reg_Pri_Tipo_Unidade"
        Me.Btn_Reg_Pri_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Unidade.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Unidade, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Unidade.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Tipo_Unidade
        Me.Btn_Reg_Prox_Tipo_Unidade.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Unidade.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Unidade.Name = "Btn_Reg_Prox_Tipo_Unidade"
        Me.Btn_Reg_Prox_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Unidade.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Unidade, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Unidade.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Tipo_Unidade
        Me.Btn_Reg_Ant_Tipo_Unidade.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Unidade.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Unidade.Name = "Btn_Reg_Ant_Tipo_Unidade"
        Me.Btn_Reg_Ant_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Unidade.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Unidade, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Unidade.UseVisualStyleBackColor = True
        'Btn_Cadastro_Tipo_Unidade
        Me.Btn_Cadastro_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Unidade.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Unidade.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Unidade.Name = "Btn_Cadastro_Tipo_Unidade"
        Me.Btn_Cadastro_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Unidade.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Unidade, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Unidade.UseVisualStyleBackColor = True
        'Btn_Localiza_Tipo_Unidade
        Me.Btn_Localiza_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Unidade.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Unidade.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Unidade.Name = "Btn_Localiza_Tipo_Unidade"
        Me.Btn_Localiza_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Unidade.TabIndex = 22
        Me.Btn_Localiza_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Unidade, "Localiza")
        Me.Btn_Localiza_Tipo_Unidade.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Tipo_Grupo_Tensao
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Name = "Btn_Reg_Ult_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Grupo_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Tipo_Grupo_Tensao
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Name = "Btn_Reg_Pri_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Grupo_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Tipo_Grupo_Tensao
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Name = "Btn_Reg_Prox_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Grupo_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Tipo_Grupo_Tensao
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Name = "Btn_Reg_Ant_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Grupo_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        'Btn_Cadastro_Tipo_Grupo_Tensao
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Name = "Btn_Cadastro_Tipo_Grupo_Tensao"
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Grupo_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        'Btn_Localiza_Tipo_Grupo_Tensao
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Name = "Btn_Localiza_Tipo_Grupo_Tensao"
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Grupo_Tensao.TabIndex = 2
        Me.Btn_Localiza_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Grupo_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Alimentador
        Me.Btn_Reg_Ult_Alimentador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Alimentador.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Alimentador.Name = "Btn_Reg_Ult_Alimentador"
        Me.Btn_Reg_Ult_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Alimentador.TabIndex = 26
        Me.Btn_Reg_Ult_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Alimentador, "Último Registro")
        Me.Btn_Reg_Ult_Alimentador.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Alimentador
        Me.Btn_Reg_Pri_Alimentador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Alimentador.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Alimentador.Name = "Btn_Reg_Pri_Alimentador"
        Me.Btn_Reg_Pri_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Alimentador.TabIndex = 23
        Me.Btn_Reg_Pri_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Alimentador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Alimentador.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Regiao
        Me.Btn_Reg_Ult_Regiao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Regiao.Location = New System.Drawing.Point(331, 152)
        Me.Btn_Reg_Ult_Regiao.Name = "Btn_Reg_Ult_Regiao"
        Me.Btn_Reg_Ult_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Regiao.TabIndex = 56
        Me.Btn_Reg_Ult_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Regiao, "Último Registro")
        Me.Btn_Reg_Ult_Regiao.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Alimentador
        Me.Btn_Reg_Prox_Alimentador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Alimentador.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Alimentador.Name = "Btn_Reg_Prox_Alimentador"
        Me.Btn_Reg_Prox_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Alimentador.TabIndex = 25
        Me.Btn_Reg_Prox_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Alimentador, "Próximo Registro")
        Me.Btn_Reg_Prox_Alimentador.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Regiao
        Me.Btn_Reg_Pri_Regiao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Regiao.Location = New System.Drawing.Point(262, 152)
        Me.Btn_Reg_Pri_Regiao.Name = "Btn_Reg_Pri_Regiao"
        Me.Btn_Reg_Pri_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Regiao.TabIndex = 53
        Me.Btn_Reg_Pri_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Regiao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Regiao.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Alimentador
        Me.Btn_Reg_Ant_Alimentador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Alimentador.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Alimentador.Name = "Btn_Reg_Ant_Alimentador"
        Me.Btn_Reg_Ant_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Alimentador.TabIndex = 24
        Me.Btn_Reg_Ant_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Alimentador, "Registro Anterior")
        Me.Btn_Reg_Ant_Alimentador.UseVisualStyleBackColor = True
        'Btn_Localiza_Conjunto_Eletrico
        Me.Btn_Localiza_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Conjunto_Eletrico.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Conjunto_Eletrico.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Conjunto_Eletrico.Name = "Btn_Localiza_Conjunto_Eletrico"
        Me.Btn_Localiza_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Conjunto_Eletrico.TabIndex = 2
        Me.Btn_Localiza_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Conjunto_Eletrico, "Localiza")
        Me.Btn_Localiza_Conjunto_Eletrico.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Regiao
        Me.Btn_Reg_Prox_Regiao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Regiao.Location = New System.Drawing.Point(308, 152)
        Me.Btn_Reg_Prox_Regiao.Name = "Btn_Reg_Prox_Regiao"
        Me.Btn_Reg_Prox_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Regiao.TabIndex = 55
        Me.Btn_Reg_Prox_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Regiao, "Próximo Registro")
        Me.Btn_Reg_Prox_Regiao.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Regiao
        Me.Btn_Reg_Ant_Regiao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Regiao.Location = New System.Drawing.Point(285, 152)
        Me.Btn_Reg_Ant_Regiao.Name = "Btn_Reg_Ant_Regiao"
        Me.Btn_Reg_Ant_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Regiao.TabIndex = 54
        Me.Btn_Reg_Ant_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Regiao, "Registro Anterior")
        Me.Btn_Reg_Ant_Regiao.UseVisualStyleBackColor = True
        'Btn_Cadastro_Alimentador
        Me.Btn_Cadastro_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Alimentador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Alimentador.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Alimentador.Name = "Btn_Cadastro_Alimentador"
        Me.Btn_Cadastro_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Alimentador.TabIndex = 27
        Me.Btn_Cadastro_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Alimentador, "Cadastro")
        Me.Btn_Cadastro_Alimentador.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Conjunto_Eletrico
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Name = "Btn_Reg_Ult_Conjunto_Eletrico"
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabIndex = 6
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Conjunto_Eletrico, "Último Registro")
        Me.Btn_Reg_Ult_Conjunto_Eletrico.UseVisualStyleBackColor = True
        'Btn_Cadastro_Regiao
        Me.Btn_Cadastro_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Regiao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Regiao.Location = New System.Drawing.Point(354, 152)
        Me.Btn_Cadastro_Regiao.Name = "Btn_Cadastro_Regiao"
        Me.Btn_Cadastro_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Regiao.TabIndex = 57
        Me.Btn_Cadastro_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Regiao, "Cadastro")
        Me.Btn_Cadastro_Regiao.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Conjunto_Eletrico
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Name = "Btn_Reg_Pri_Conjunto_Eletrico"
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabIndex = 3
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Conjunto_Eletrico, "Primeiro Registro")
        Me.Btn_Reg_Pri_Conjunto_Eletrico.UseVisualStyleBackColor = True
        'Btn_Localiza_Regiao
        Me.Btn_Localiza_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Regiao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Regiao.Location = New System.Drawing.Point(239, 152)
        Me.Btn_Localiza_Regiao.Name = "Btn_Localiza_Regiao"
        Me.Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Regiao.TabIndex = 52
        Me.Btn_Localiza_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Regiao, "Localiza")
        Me.Btn_Localiza_Regiao.UseVisualStyleBackColor = True
        'Btn_Cadastro_Conjunto_Eletrico
        Me.Btn_Cadastro_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Conjunto_Eletrico.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Conjunto_Eletrico.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Conjunto_Eletrico.Name = "Btn_Cadastro_Conjunto_Eletrico"
        Me.Btn_Cadastro_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Conjunto_Eletrico.TabIndex = 7
        Me.Btn_Cadastro_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Conjunto_Eletrico, "Cadastro")
        Me.Btn_Cadastro_Conjunto_Eletrico.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Conjunto_Eletrico
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Name = "Btn_Reg_Prox_Conjunto_Eletrico"
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabIndex = 5
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Conjunto_Eletrico, "Próximo Registro")
        Me.Btn_Reg_Prox_Conjunto_Eletrico.UseVisualStyleBackColor = True
        'Btn_Localiza_Alimentador
        Me.Btn_Localiza_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Alimentador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Alimentador.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Alimentador.Name = "Btn_Localiza_Alimentador"
        Me.Btn_Localiza_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Alimentador.TabIndex = 22
        Me.Btn_Localiza_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Alimentador, "Localiza")
        Me.Btn_Localiza_Alimentador.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Conjunto_Eletrico
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Name = "Btn_Reg_Ant_Conjunto_Eletrico"
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabIndex = 4
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Conjunto_Eletrico, "Registro Anterior")
        Me.Btn_Reg_Ant_Conjunto_Eletrico.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Proprietario
        Me.Btn_Reg_Ult_Proprietario.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Proprietario.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Proprietario.Name = "Btn_Reg_Ult_Proprietario"
        Me.Btn_Reg_Ult_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Proprietario.TabIndex = 46
        Me.Btn_Reg_Ult_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Proprietario, "Último Registro")
        Me.Btn_Reg_Ult_Proprietario.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Proprietario
        Me.Btn_Reg_Pri_Proprietario.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Proprietario.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Proprietario.Name = "Btn_Reg_Pri_Proprietario"
        Me.Btn_Reg_Pri_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Proprietario.TabIndex = 43
        Me.Btn_Reg_Pri_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Proprietario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Proprietario.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Proprietario
        Me.Btn_Reg_Prox_Proprietario.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Proprietario.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Proprietario.Name = "Btn_Reg_Prox_Proprietario"
        Me.Btn_Reg_Prox_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Proprietario.TabIndex = 45
        Me.Btn_Reg_Prox_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Proprietario, "Próximo Registro")
        Me.Btn_Reg_Prox_Proprietario.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Proprietario
        Me.Btn_Reg_Ant_Proprietario.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Proprietario.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Proprietario.Name = "Btn_Reg_Ant_Proprietario"
        Me.Btn_Reg_Ant_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Proprietario.TabIndex = 44
        Me.Btn_Reg_Ant_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Proprietario, "Registro Anterior")
        Me.Btn_Reg_Ant_Proprietario.UseVisualStyleBackColor = True
        'Btn_Cadastro_Proprietario
        Me.Btn_Cadastro_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Proprietario.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Proprietario.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Proprietario.Name = "Btn_Cadastro_Proprietario"
        Me.Btn_Cadastro_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Proprietario.TabIndex = 47
        Me.Btn_Cadastro_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Proprietario, "Cadastro")
        Me.Btn_Cadastro_Proprietario.UseVisualStyleBackColor = True
        'Btn_Localiza_Proprietario
        Me.Btn_Localiza_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Proprietario.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Proprietario.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Proprietario.Name = "Btn_Localiza_Proprietario"
        Me.Btn_Localiza_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Proprietario.TabIndex = 42
        Me.Btn_Localiza_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Proprietario, "Localiza")
        Me.Btn_Localiza_Proprietario.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Subestacao
        Me.Btn_Reg_Ult_Subestacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Subestacao.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Subestacao.Name = "Btn_Reg_Ult_Subestacao"
        Me.Btn_Reg_Ult_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Subestacao.TabIndex = 16
        Me.Btn_Reg_Ult_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Subestacao, "Último Registro")
        Me.Btn_Reg_Ult_Subestacao.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Subestacao
        Me.Btn_Reg_Pri_Subestacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Subestacao.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Subestacao.Name = "Btn_Reg_Pri_Subestacao"
        Me.Btn_Reg_Pri_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Subestacao.TabIndex = 13
        Me.Btn_Reg_Pri_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Subestacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Subestacao.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Subestacao
        Me.Btn_Reg_Prox_Subestacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Subestacao.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Subestacao.Name = "Btn_Reg_Prox_Subestacao"
        Me.Btn_Reg_Prox_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Subestacao.TabIndex = 15
        Me.Btn_Reg_Prox_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Subestacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Subestacao.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Subestacao
        Me.Btn_Reg_Ant_Subestacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Subestacao.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Subestacao.Name = "Btn_Reg_Ant_Subestacao"
        Me.Btn_Reg_Ant_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Subestacao.TabIndex = 14
        Me.Btn_Reg_Ant_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Subestacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Subestacao.UseVisualStyleBackColor = True
        'Btn_Cadastro_Subestacao
        Me.Btn_Cadastro_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Subestacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Subestacao.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Subestacao.Name = "Btn_Cadastro_Subestacao"
        Me.Btn_Cadastro_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Subestacao.TabIndex = 17
        Me.Btn_Cadastro_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Subestacao, "Cadastro")
        Me.Btn_Cadastro_Subestacao.UseVisualStyleBackColor = True
        'Btn_Localiza_Subestacao
        Me.Btn_Localiza_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Subestacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Subestacao.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Subestacao.Name = "Btn_Localiza_Subestacao"
        Me.Btn_Localiza_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Subestacao.TabIndex = 12
        Me.Btn_Localiza_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Subestacao, "Localiza")
        Me.Btn_Localiza_Subestacao.UseVisualStyleBackColor = True
        'Chk_Banco_Compensador
        Me.Chk_Banco_Compensador.AutoSize = True
        Me.Chk_Banco_Compensador.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Banco_Compensador.Checked = True
        Me.Chk_Banco_Compensador.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Banco_Compensador.Enabled = False
        Me.Chk_Banco_Compensador.Location = New System.Drawing.Point(361, 22)
        Me.Chk_Banco_Compensador.Name = "Chk_Banco_Compensador"
        Me.Chk_Banco_Compensador.Size = New System.Drawing.Size(140, 19)
        Me.Chk_Banco_Compensador.TabIndex = 4
        Me.Chk_Banco_Compensador.TabStop = False
        Me.Chk_Banco_Compensador.Text = "Banco Compensador:"
        Me.Ttp_TextoAjuda.SetToolTip(Me.Chk_Banco_Compensador, "Indica se possuí um banco de equipamentos")
        Me.Chk_Banco_Compensador.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Tipo_Compensador_Reativo
        Me.Btn_Reg_Ult_Tipo_Compensador_Reativo.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Compensador_Reativo.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Compensador_Reativo.Name = "Btn_Reg_Ult_Tipo_Compensador_Reativo"
        Me.Btn_Reg_Ult_Tipo_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Compensador_Reativo.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Compensador_Reativo, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Compensador_Reativo.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Tipo_Compensador_Reativo
        Me.Btn_Reg_Pri_Tipo_Compensador_Reativo.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Compensador_Reativo.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Compensador_Reativo.Name = "Btn_Reg_Pri_Tipo_Compensador_Reativo"
        Me.Btn_Reg_Pri_Tipo_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Compensador_Reativo.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Compensador_Reativo, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Compensador_Reativo.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Tipo_Compensador_Reativo
        Me.Btn_Reg_Prox_Tipo_Compensador_Reativo.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Compensador_Reativo.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Compensador_Reativo.Name = "Btn_Reg_Prox_Tipo_Compensador_Reativo"
        Me.Btn_Reg_Prox_Tipo_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Compensador_Reativo.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Compensador_Reativo, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Compensador_Reativo.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Tipo_Compensador_Reativo
        Me.Btn_Reg_Ant_Tipo_Compensador_Reativo.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Compensador_Reativo.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Compensador_Reativo.Name = "Btn_Reg_Ant_Tipo_Compensador_Reativo"
        Me.Btn_Reg_Ant_Tipo_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Compensador_Reativo.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Compensador_Reativo, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Compensador_Reativo.UseVisualStyleBackColor = True
        'Btn_Cadastro_Tipo_Compensador_Reativo
        Me.Btn_Cadastro_Tipo_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Compensador_Reativo.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Compensador_Reativo.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Compensador_Reativo.Name = "Btn_Cadastro_Tipo_Compensador_Reativo"
        Me.Btn_Cadastro_Tipo_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Compensador_Reativo.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Compensador_Reativo, "Cadastro")
        Me.Btn_Cadastro_Tipo_Compensador_Reativo.UseVisualStyleBackColor = True
        'Btn_Localiza_Tipo_Compensador_Reativo
        Me.Btn_Localiza_Tipo_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Compensador_Reativo.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Compensador_Reativo.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Compensador_Reativo.Name = "Btn_Localiza_Tipo_Compensador_Reativo"
        Me.Btn_Localiza_Tipo_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Compensador_Reativo.TabIndex = 12
        Me.Btn_Localiza_Tipo_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Compensador_Reativo, "Localiza")
        Me.Btn_Localiza_Tipo_Compensador_Reativo.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Tipo_Fase_Conexao
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Name = "Btn_Reg_Ult_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabIndex = 46
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fase_Conexao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Tipo_Fase_Conexao
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Name = "Btn_Reg_Pri_Tipo_Fase_Conexao"
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabIndex = 43
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fase_Conexao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Tipo_Fase_Conexao
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Name = "Btn_Reg_Prox_Tipo_Fase_Conexao"
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabIndex = 45
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fase_Conexao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Tipo_Fase_Conexao
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Name = "Btn_Reg_Ant_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabIndex = 44
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fase_Conexao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        'Btn_Cadastro_Tipo_Fase_Conexao
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Name = "Btn_Cadastro_Tipo_Fase_Conexao"
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabIndex = 47
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fase_Conexao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        'Btn_Localiza_Tipo_Fase_Conexao
        Me.Btn_Localiza_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fase_Conexao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fase_Conexao.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Tipo_Fase_Conexao.Name = "Btn_Localiza_Tipo_Fase_Conexao"
        Me.Btn_Localiza_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabIndex = 42
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fase_Conexao, "Localiza")
        Me.Btn_Localiza_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        'Btn_Localiza_Tipo_Tensao
        Me.Btn_Localiza_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Tensao.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Tensao.Name = "Btn_Localiza_Tipo_Tensao"
        Me.Btn_Localiza_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Tensao.TabIndex = 32
        Me.Btn_Localiza_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Tensao.UseVisualStyleBackColor = True
        'Btn_Cadastro_Tipo_Tensao
        Me.Btn_Cadastro_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Tensao.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Tensao.Name = "Btn_Cadastro_Tipo_Tensao"
        Me.Btn_Cadastro_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Tensao.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Tensao.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Tipo_Tensao
        Me.Btn_Reg_Ant_Tipo_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Tensao.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Tensao.Name = "Btn_Reg_Ant_Tipo_Tensao"
        Me.Btn_Reg_Ant_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Tensao.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Tensao.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Tipo_Tensao
        Me.Btn_Reg_Prox_Tipo_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Tensao.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Tensao.Name = "Btn_Reg_Prox_Tipo_Tensao"
        Me.Btn_Reg_Prox_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Tensao.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Tensao.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Tipo_Tensao
        Me.Btn_Reg_Pri_Tipo_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Tensao.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Tensao.Name = "Btn_Reg_Pri_Tipo_Tensao"
        Me.Btn_Reg_Pri_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Tensao.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Tensao.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Tipo_Tensao
        Me.Btn_Reg_Ult_Tipo_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Tensao.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Tensao.Name = "Btn_Reg_Ult_Tipo_Tensao"
        Me.Btn_Reg_Ult_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Tensao.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Tensao.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Tipo_Potencia_Reativa
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.Name = "Btn_Reg_Ult_Tipo_Potencia_Reativa"
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Potencia_Reativa, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Tipo_Potencia_Reativa
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.Name = "Btn_Reg_Pri_Tipo_Potencia_Reativa"
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Potencia_Reativa, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Tipo_Potencia_Reativa
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.Name = "Btn_Reg_Prox_Tipo_Potencia_Reativa"
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Potencia_Reativa, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Tipo_Potencia_Reativa
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.Name = "Btn_Reg_Ant_Tipo_Potencia_Reativa"
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Potencia_Reativa, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.UseVisualStyleBackColor = True
        'Btn_Cadastro_Tipo_Potencia_Reativa
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.Name = "Btn_Cadastro_Tipo_Potencia_Reativa"
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Potencia_Reativa, "Cadastro")
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.UseVisualStyleBackColor = True
        'Btn_Localiza_Tipo_Potencia_Reativa
        Me.Btn_Localiza_Tipo_Potencia_Reativa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Potencia_Reativa.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Potencia_Reativa.Name = "Btn_Localiza_Tipo_Potencia_Reativa"
        Me.Btn_Localiza_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Potencia_Reativa.TabIndex = 22
        Me.Btn_Localiza_Tipo_Potencia_Reativa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Potencia_Reativa, "Localiza")
        Me.Btn_Localiza_Tipo_Potencia_Reativa.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
    End Sub

End Class
