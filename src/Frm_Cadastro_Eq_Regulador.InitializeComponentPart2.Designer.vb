Partial Class Frm_Cadastro_Eq_Regulador
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.Name = "Btn_Localiza_Tipo_Fase_Conexao_Secundaria"
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.TabIndex = 22
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria, "Localiza")
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria
        '
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.Name = "Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria"
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Fase_Conexao_Primaria
        '
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.Name = "Btn_Localiza_Tipo_Fase_Conexao_Primaria"
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.TabIndex = 12
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria, "Localiza")
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria
        '
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.Name = "Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria"
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria
        '
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.Name = "Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria"
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria
        '
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.Name = "Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria"
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Fase_Conexao_Primaria
        '
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.Name = "Btn_Cadastro_Tipo_Fase_Conexao_Primaria"
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Alimentador
        '
        Me.Btn_Reg_Ult_Alimentador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Alimentador.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Alimentador.Name = "Btn_Reg_Ult_Alimentador"
        Me.Btn_Reg_Ult_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Alimentador.TabIndex = 36
        Me.Btn_Reg_Ult_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Alimentador, "Último Registro")
        Me.Btn_Reg_Ult_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Alimentador
        '
        Me.Btn_Reg_Pri_Alimentador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Alimentador.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Alimentador.Name = "Btn_Reg_Pri_Alimentador"
        Me.Btn_Reg_Pri_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Alimentador.TabIndex = 33
        Me.Btn_Reg_Pri_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Alimentador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Alimentador.UseVisualStyleBackColor = True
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
        'Btn_Reg_Prox_Alimentador
        '
        Me.Btn_Reg_Prox_Alimentador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Alimentador.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Alimentador.Name = "Btn_Reg_Prox_Alimentador"
        Me.Btn_Reg_Prox_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Alimentador.TabIndex = 35
        Me.Btn_Reg_Prox_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Alimentador, "Próximo Registro")
        Me.Btn_Reg_Prox_Alimentador.UseVisualStyleBackColor = True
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
        'Btn_Reg_Ant_Alimentador
        '
        Me.Btn_Reg_Ant_Alimentador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Alimentador.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Alimentador.Name = "Btn_Reg_Ant_Alimentador"
        Me.Btn_Reg_Ant_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Alimentador.TabIndex = 34
        Me.Btn_Reg_Ant_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Alimentador, "Registro Anterior")
        Me.Btn_Reg_Ant_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Conjunto_Eletrico
        '
        Me.Btn_Localiza_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Conjunto_Eletrico.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Conjunto_Eletrico.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Conjunto_Eletrico.Name = "Btn_Localiza_Conjunto_Eletrico"
        Me.Btn_Localiza_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Conjunto_Eletrico.TabIndex = 12
        Me.Btn_Localiza_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Conjunto_Eletrico, "Localiza")
        Me.Btn_Localiza_Conjunto_Eletrico.UseVisualStyleBackColor = True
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
        'Btn_Cadastro_Alimentador
        '
        Me.Btn_Cadastro_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Alimentador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Alimentador.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Alimentador.Name = "Btn_Cadastro_Alimentador"
        Me.Btn_Cadastro_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Alimentador.TabIndex = 37
        Me.Btn_Cadastro_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Alimentador, "Cadastro")
        Me.Btn_Cadastro_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Conjunto_Eletrico
        '
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Name = "Btn_Reg_Ult_Conjunto_Eletrico"
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabIndex = 16
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Conjunto_Eletrico, "Último Registro")
        Me.Btn_Reg_Ult_Conjunto_Eletrico.UseVisualStyleBackColor = True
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
        'Btn_Reg_Pri_Conjunto_Eletrico
        '
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Name = "Btn_Reg_Pri_Conjunto_Eletrico"
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabIndex = 13
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Conjunto_Eletrico, "Primeiro Registro")
        Me.Btn_Reg_Pri_Conjunto_Eletrico.UseVisualStyleBackColor = True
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
        'Btn_Cadastro_Conjunto_Eletrico
        '
        Me.Btn_Cadastro_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Conjunto_Eletrico.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Conjunto_Eletrico.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Conjunto_Eletrico.Name = "Btn_Cadastro_Conjunto_Eletrico"
        Me.Btn_Cadastro_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Conjunto_Eletrico.TabIndex = 17
        Me.Btn_Cadastro_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Conjunto_Eletrico, "Cadastro")
        Me.Btn_Cadastro_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Conjunto_Eletrico
        '
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Name = "Btn_Reg_Prox_Conjunto_Eletrico"
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabIndex = 15
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Conjunto_Eletrico, "Próximo Registro")
        Me.Btn_Reg_Prox_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Alimentador
        '
        Me.Btn_Localiza_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Alimentador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Alimentador.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Alimentador.Name = "Btn_Localiza_Alimentador"
        Me.Btn_Localiza_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Alimentador.TabIndex = 32
        Me.Btn_Localiza_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Alimentador, "Localiza")
        Me.Btn_Localiza_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Conjunto_Eletrico
        '
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Name = "Btn_Reg_Ant_Conjunto_Eletrico"
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabIndex = 14
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Conjunto_Eletrico, "Registro Anterior")
        Me.Btn_Reg_Ant_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Proprietario
        '
        Me.Btn_Reg_Ult_Proprietario.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Proprietario.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Proprietario.Name = "Btn_Reg_Ult_Proprietario"
        Me.Btn_Reg_Ult_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Proprietario.TabIndex = 46
        Me.Btn_Reg_Ult_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Proprietario, "Último Registro")
        Me.Btn_Reg_Ult_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Proprietario
        '
        Me.Btn_Reg_Pri_Proprietario.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Proprietario.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Proprietario.Name = "Btn_Reg_Pri_Proprietario"
        Me.Btn_Reg_Pri_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Proprietario.TabIndex = 43
        Me.Btn_Reg_Pri_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Proprietario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Proprietario
        '
        Me.Btn_Reg_Prox_Proprietario.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Proprietario.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Proprietario.Name = "Btn_Reg_Prox_Proprietario"
        Me.Btn_Reg_Prox_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Proprietario.TabIndex = 45
        Me.Btn_Reg_Prox_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Proprietario, "Próximo Registro")
        Me.Btn_Reg_Prox_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Proprietario
        '
        Me.Btn_Reg_Ant_Proprietario.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Proprietario.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Proprietario.Name = "Btn_Reg_Ant_Proprietario"
        Me.Btn_Reg_Ant_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Proprietario.TabIndex = 44
        Me.Btn_Reg_Ant_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Proprietario, "Registro Anterior")
        Me.Btn_Reg_Ant_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Proprietario
        '
        Me.Btn_Cadastro_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Proprietario.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Proprietario.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Proprietario.Name = "Btn_Cadastro_Proprietario"
        Me.Btn_Cadastro_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Proprietario.TabIndex = 47
        Me.Btn_Cadastro_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Proprietario, "Cadastro")
        Me.Btn_Cadastro_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Proprietario
        '
        Me.Btn_Localiza_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Proprietario.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Proprietario.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Proprietario.Name = "Btn_Localiza_Proprietario"
        Me.Btn_Localiza_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Proprietario.TabIndex = 42
        Me.Btn_Localiza_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Proprietario, "Localiza")
        Me.Btn_Localiza_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Subestacao
        '
        Me.Btn_Reg_Ult_Subestacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Subestacao.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Subestacao.Name = "Btn_Reg_Ult_Subestacao"
        Me.Btn_Reg_Ult_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Subestacao.TabIndex = 26
        Me.Btn_Reg_Ult_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Subestacao, "Último Registro")
        Me.Btn_Reg_Ult_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Subestacao
        '
        Me.Btn_Reg_Pri_Subestacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Subestacao.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Subestacao.Name = "Btn_Reg_Pri_Subestacao"
        Me.Btn_Reg_Pri_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Subestacao.TabIndex = 23
        Me.Btn_Reg_Pri_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Subestacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Subestacao
        '
        Me.Btn_Reg_Prox_Subestacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Subestacao.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Subestacao.Name = "Btn_Reg_Prox_Subestacao"
        Me.Btn_Reg_Prox_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Subestacao.TabIndex = 25
        Me.Btn_Reg_Prox_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Subestacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Subestacao
        '
        Me.Btn_Reg_Ant_Subestacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Subestacao.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Subestacao.Name = "Btn_Reg_Ant_Subestacao"
        Me.Btn_Reg_Ant_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Subestacao.TabIndex = 24
        Me.Btn_Reg_Ant_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Subestacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Subestacao
        '
        Me.Btn_Cadastro_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Subestacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Subestacao.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Subestacao.Name = "Btn_Cadastro_Subestacao"
        Me.Btn_Cadastro_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Subestacao.TabIndex = 27
        Me.Btn_Cadastro_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Subestacao, "Cadastro")
        Me.Btn_Cadastro_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Subestacao
        '
        Me.Btn_Localiza_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Subestacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Subestacao.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Subestacao.Name = "Btn_Localiza_Subestacao"
        Me.Btn_Localiza_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Subestacao.TabIndex = 22
        Me.Btn_Localiza_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Subestacao, "Localiza")
        Me.Btn_Localiza_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Distribuidora
        '
        Me.Btn_Reg_Ult_Distribuidora.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Distribuidora.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Distribuidora.Name = "Btn_Reg_Ult_Distribuidora"
        Me.Btn_Reg_Ult_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Distribuidora.TabIndex = 6
        Me.Btn_Reg_Ult_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Distribuidora, "Último Registro")
        Me.Btn_Reg_Ult_Distribuidora.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Distribuidora
        '
        Me.Btn_Reg_Prox_Distribuidora.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Distribuidora.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Distribuidora.Name = "Btn_Reg_Prox_Distribuidora"
        Me.Btn_Reg_Prox_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Distribuidora.TabIndex = 5
        Me.Btn_Reg_Prox_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Distribuidora, "Próximo Registro")
        Me.Btn_Reg_Prox_Distribuidora.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Distribuidora
        '
        Me.Btn_Localiza_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Distribuidora.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Distribuidora.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Distribuidora.Name = "Btn_Localiza_Distribuidora"
        Me.Btn_Localiza_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Distribuidora.TabIndex = 2
        Me.Btn_Localiza_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Distribuidora, "Localiza")
        Me.Btn_Localiza_Distribuidora.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Distribuidora
        '
        Me.Btn_Cadastro_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Distribuidora.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Distribuidora.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Distribuidora.Name = "Btn_Cadastro_Distribuidora"
        Me.Btn_Cadastro_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Distribuidora.TabIndex = 7
        Me.Btn_Cadastro_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Distribuidora, "Cadastro")
        Me.Btn_Cadastro_Distribuidora.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Distribuidora
        '
        Me.Btn_Reg_Ant_Distribuidora.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Distribuidora.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Distribuidora.Name = "Btn_Reg_Ant_Distribuidora"
        Me.Btn_Reg_Ant_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Distribuidora.TabIndex = 4
        Me.Btn_Reg_Ant_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Distribuidora, "Registro Anterior")
        Me.Btn_Reg_Ant_Distribuidora.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Distribuidora
        '
        Me.Btn_Reg_Pri_Distribuidora.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Distribuidora.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Distribuidora.Name = "Btn_Reg_Pri_Distribuidora"
        Me.Btn_Reg_Pri_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Distribuidora.TabIndex = 3
        Me.Btn_Reg_Pri_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Distribuidora, "Primeiro Registro")
        Me.Btn_Reg_Pri_Distribuidora.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Potencia_Aparente
        '
        Me.Btn_Localiza_Tipo_Potencia_Aparente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Potencia_Aparente.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Potencia_Aparente.Name = "Btn_Localiza_Tipo_Potencia_Aparente"
        Me.Btn_Localiza_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Potencia_Aparente.TabIndex = 32
        Me.Btn_Localiza_Tipo_Potencia_Aparente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Potencia_Aparente, "Localiza")
        Me.Btn_Localiza_Tipo_Potencia_Aparente.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Potencia_Aparente
        '
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.Name = "Btn_Cadastro_Tipo_Potencia_Aparente"
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Potencia_Aparente, "Cadastro")
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Potencia_Aparente
        '
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.Name = "Btn_Reg_Ant_Tipo_Potencia_Aparente"
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Potencia_Aparente, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Potencia_Aparente
        '
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.Name = "Btn_Reg_Prox_Tipo_Potencia_Aparente"
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Potencia_Aparente, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Potencia_Aparente
        '
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.Name = "Btn_Reg_Pri_Tipo_Potencia_Aparente"
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Potencia_Aparente, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Potencia_Aparente
        '
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.Name = "Btn_Reg_Ult_Tipo_Potencia_Aparente"
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Potencia_Aparente, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Corrente
        '
        Me.Btn_Reg_Ult_Tipo_Corrente.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Corrente.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Tipo_Corrente.Name = "Btn_Reg_Ult_Tipo_Corrente"
        Me.Btn_Reg_Ult_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Corrente.TabIndex = 46
        Me.Btn_Reg_Ult_Tipo_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Corrente, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Corrente
        '
        Me.Btn_Reg_Pri_Tipo_Corrente.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Corrente.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Tipo_Corrente.Name = "Btn_Reg_Pri_Tipo_Corrente"
        Me.Btn_Reg_Pri_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Corrente.TabIndex = 43
        Me.Btn_Reg_Pri_Tipo_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Corrente, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Corrente
        '
        Me.Btn_Reg_Prox_Tipo_Corrente.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Corrente.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Tipo_Corrente.Name = "Btn_Reg_Prox_Tipo_Corrente"
        Me.Btn_Reg_Prox_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Corrente.TabIndex = 45
        Me.Btn_Reg_Prox_Tipo_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Corrente, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Corrente
        '
        Me.Btn_Reg_Ant_Tipo_Corrente.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Corrente.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Tipo_Corrente.Name = "Btn_Reg_Ant_Tipo_Corrente"
        Me.Btn_Reg_Ant_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Corrente.TabIndex = 44
        Me.Btn_Reg_Ant_Tipo_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Corrente, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Corrente
        '
        Me.Btn_Cadastro_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Corrente.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Corrente.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Tipo_Corrente.Name = "Btn_Cadastro_Tipo_Corrente"
        Me.Btn_Cadastro_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Corrente.TabIndex = 47
        Me.Btn_Cadastro_Tipo_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Corrente, "Cadastro")
        Me.Btn_Cadastro_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Corrente
        '
        Me.Btn_Localiza_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Corrente.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Corrente.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Tipo_Corrente.Name = "Btn_Localiza_Tipo_Corrente"
        Me.Btn_Localiza_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Corrente.TabIndex = 42
        Me.Btn_Localiza_Tipo_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Corrente, "Localiza")
        Me.Btn_Localiza_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Relacao_Corrente
        '
        Me.Btn_Reg_Ult_Relacao_Corrente.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Relacao_Corrente.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Relacao_Corrente.Name = "Btn_Reg_Ult_Relacao_Corrente"
        Me.Btn_Reg_Ult_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Relacao_Corrente.TabIndex = 56
        Me.Btn_Reg_Ult_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Relacao_Corrente, "Último Registro")
        Me.Btn_Reg_Ult_Relacao_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Relacao_Corrente
        '
        Me.Btn_Reg_Pri_Relacao_Corrente.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Relacao_Corrente.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Relacao_Corrente.Name = "Btn_Reg_Pri_Relacao_Corrente"
        Me.Btn_Reg_Pri_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Relacao_Corrente.TabIndex = 53
        Me.Btn_Reg_Pri_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Relacao_Corrente, "Primeiro Registro")
        Me.Btn_Reg_Pri_Relacao_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Relacao_Corrente
        '
        Me.Btn_Reg_Prox_Relacao_Corrente.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Relacao_Corrente.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Relacao_Corrente.Name = "Btn_Reg_Prox_Relacao_Corrente"
        Me.Btn_Reg_Prox_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Relacao_Corrente.TabIndex = 55
        Me.Btn_Reg_Prox_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Relacao_Corrente, "Próximo Registro")
        Me.Btn_Reg_Prox_Relacao_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Relacao_Corrente
        '
        Me.Btn_Reg_Ant_Relacao_Corrente.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Relacao_Corrente.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Relacao_Corrente.Name = "Btn_Reg_Ant_Relacao_Corrente"
        Me.Btn_Reg_Ant_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Relacao_Corrente.TabIndex = 54
        Me.Btn_Reg_Ant_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Relacao_Corrente, "Registro Anterior")
        Me.Btn_Reg_Ant_Relacao_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Relacao_Corrente
        '
        Me.Btn_Cadastro_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Relacao_Corrente.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Relacao_Corrente.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Relacao_Corrente.Name = "Btn_Cadastro_Relacao_Corrente"
        Me.Btn_Cadastro_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Relacao_Corrente.TabIndex = 57
        Me.Btn_Cadastro_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Relacao_Corrente, "Cadastro")
        Me.Btn_Cadastro_Relacao_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Relacao_Corrente
        '
        Me.Btn_Localiza_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Relacao_Corrente.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Relacao_Corrente.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Relacao_Corrente.Name = "Btn_Localiza_Relacao_Corrente"
        Me.Btn_Localiza_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Relacao_Corrente.TabIndex = 52
        Me.Btn_Localiza_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Relacao_Corrente, "Localiza")
        Me.Btn_Localiza_Relacao_Corrente.UseVisualStyleBackColor = True
        '
        'Txt_Vl_R
        '
        Me.Txt_Vl_R.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_R.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Vl_R.MaxLength = 20
        Me.Txt_Vl_R.Name = "Txt_Vl_R"
        Me.Txt_Vl_R.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_R.TabIndex = 35
        Me.Txt_Vl_R.Text = "0,00000"
        Me.Txt_Vl_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_R, "Resistência percentual na base de potência do transformador (%)")
        '
        'Txt_Vl_Xhl
        '
        Me.Txt_Vl_Xhl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Xhl.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Vl_Xhl.MaxLength = 20
        Me.Txt_Vl_Xhl.Name = "Txt_Vl_Xhl"
        Me.Txt_Vl_Xhl.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Xhl.TabIndex = 37
        Me.Txt_Vl_Xhl.Text = "0,00000"
        Me.Txt_Vl_Xhl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Xhl, "Reatância percentual do primário para o secundário(%)")
        '
        'Txt_Pw_Ferro
        '
        Me.Txt_Pw_Ferro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pw_Ferro.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Pw_Ferro.MaxLength = 20
        Me.Txt_Pw_Ferro.Name = "Txt_Pw_Ferro"
        Me.Txt_Pw_Ferro.Size = New System.Drawing.Size(84, 23)
        Me.Txt_Pw_Ferro.TabIndex = 33
        Me.Txt_Pw_Ferro.Text = "0,00000"
        Me.Txt_Pw_Ferro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Pw_Ferro, "Reatância percentual do primário para o terciário(%)")
        '
        'Txt_Pw_Cobre
        '
        Me.Txt_Pw_Cobre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pw_Cobre.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Pw_Cobre.MaxLength = 20
        Me.Txt_Pw_Cobre.Name = "Txt_Pw_Cobre"
        Me.Txt_Pw_Cobre.Size = New System.Drawing.Size(84, 23)
        Me.Txt_Pw_Cobre.TabIndex = 31
        Me.Txt_Pw_Cobre.Text = "0,00000"
        Me.Txt_Pw_Cobre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Pw_Cobre, "Percentual de impedância")
        '
        'Btn_Reg_Ult_Posicao_Eq_Regulador
        '
        Me.Btn_Reg_Ult_Posicao_Eq_Regulador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Posicao_Eq_Regulador.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Posicao_Eq_Regulador.Name = "Btn_Reg_Ult_Posicao_Eq_Regulador"
        Me.Btn_Reg_Ult_Posicao_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Posicao_Eq_Regulador.TabIndex = 16
        Me.Btn_Reg_Ult_Posicao_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Posicao_Eq_Regulador, "Último Registro")
        Me.Btn_Reg_Ult_Posicao_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Posicao_Eq_Regulador
        '
        Me.Btn_Reg_Pri_Posicao_Eq_Regulador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Posicao_Eq_Regulador.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Posicao_Eq_Regulador.Name = "Btn_Reg_Pri_Posicao_Eq_Regulador"
        Me.Btn_Reg_Pri_Posicao_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Posicao_Eq_Regulador.TabIndex = 13
        Me.Btn_Reg_Pri_Posicao_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Posicao_Eq_Regulador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Posicao_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Posicao_Eq_Regulador
        '
        Me.Btn_Reg_Prox_Posicao_Eq_Regulador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Posicao_Eq_Regulador.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Posicao_Eq_Regulador.Name = "Btn_Reg_Prox_Posicao_Eq_Regulador"
        Me.Btn_Reg_Prox_Posicao_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Posicao_Eq_Regulador.TabIndex = 15
        Me.Btn_Reg_Prox_Posicao_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Posicao_Eq_Regulador, "Próximo Registro")
        Me.Btn_Reg_Prox_Posicao_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Posicao_Eq_Regulador
        '
        Me.Btn_Reg_Ant_Posicao_Eq_Regulador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Posicao_Eq_Regulador.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Posicao_Eq_Regulador.Name = "Btn_Reg_Ant_Posicao_Eq_Regulador"
        Me.Btn_Reg_Ant_Posicao_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Posicao_Eq_Regulador.TabIndex = 14
        Me.Btn_Reg_Ant_Posicao_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Posicao_Eq_Regulador, "Registro Anterior")
        Me.Btn_Reg_Ant_Posicao_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Posicao_Eq_Regulador
        '
        Me.Btn_Cadastro_Posicao_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Posicao_Eq_Regulador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Posicao_Eq_Regulador.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Posicao_Eq_Regulador.Name = "Btn_Cadastro_Posicao_Eq_Regulador"
        Me.Btn_Cadastro_Posicao_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Posicao_Eq_Regulador.TabIndex = 17
        Me.Btn_Cadastro_Posicao_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Posicao_Eq_Regulador, "Cadastro")
        Me.Btn_Cadastro_Posicao_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Posicao_Eq_Regulador
        '
        Me.Btn_Localiza_Posicao_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Posicao_Eq_Regulador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Posicao_Eq_Regulador.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Posicao_Eq_Regulador.Name = "Btn_Localiza_Posicao_Eq_Regulador"
        Me.Btn_Localiza_Posicao_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Posicao_Eq_Regulador.TabIndex = 12
        Me.Btn_Localiza_Posicao_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Posicao_Eq_Regulador, "Localiza")
        Me.Btn_Localiza_Posicao_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Situacao_Eq_Regulador
        '
        Me.Btn_Localiza_Situacao_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Eq_Regulador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Eq_Regulador.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Situacao_Eq_Regulador.Name = "Btn_Localiza_Situacao_Eq_Regulador"
        Me.Btn_Localiza_Situacao_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Eq_Regulador.TabIndex = 2
        Me.Btn_Localiza_Situacao_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Eq_Regulador, "Localiza")
    End Sub
End Class
