Partial Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        'Btn_Reg_Ult_Tipo_Capacidade_Interrupcao
        '
        Me.Btn_Reg_Ult_Tipo_Capacidade_Interrupcao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Capacidade_Interrupcao.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Tipo_Capacidade_Interrupcao.Name = "Btn_Reg_Ult_Tipo_Capacidade_Interrupcao"
        Me.Btn_Reg_Ult_Tipo_Capacidade_Interrupcao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Capacidade_Interrupcao.TabIndex = 46
        Me.Btn_Reg_Ult_Tipo_Capacidade_Interrupcao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Capacidade_Interrupcao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Capacidade_Interrupcao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Capacidade_Interrupcao
        '
        Me.Btn_Reg_Pri_Tipo_Capacidade_Interrupcao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Capacidade_Interrupcao.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Tipo_Capacidade_Interrupcao.Name = "Btn_Reg_Pri_Tipo_Capacidade_Interrupcao"
        Me.Btn_Reg_Pri_Tipo_Capacidade_Interrupcao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Capacidade_Interrupcao.TabIndex = 43
        Me.Btn_Reg_Pri_Tipo_Capacidade_Interrupcao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Capacidade_Interrupcao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Capacidade_Interrupcao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Capacidade_Interrupcao
        '
        Me.Btn_Reg_Prox_Tipo_Capacidade_Interrupcao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Capacidade_Interrupcao.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Tipo_Capacidade_Interrupcao.Name = "Btn_Reg_Prox_Tipo_Capacidade_Interrupcao"
        Me.Btn_Reg_Prox_Tipo_Capacidade_Interrupcao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Capacidade_Interrupcao.TabIndex = 45
        Me.Btn_Reg_Prox_Tipo_Capacidade_Interrupcao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Capacidade_Interrupcao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Capacidade_Interrupcao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Capacidade_Interrupcao
        '
        Me.Btn_Reg_Ant_Tipo_Capacidade_Interrupcao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Capacidade_Interrupcao.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Tipo_Capacidade_Interrupcao.Name = "Btn_Reg_Ant_Tipo_Capacidade_Interrupcao"
        Me.Btn_Reg_Ant_Tipo_Capacidade_Interrupcao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Capacidade_Interrupcao.TabIndex = 44
        Me.Btn_Reg_Ant_Tipo_Capacidade_Interrupcao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Capacidade_Interrupcao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Capacidade_Interrupcao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Capacidade_Interrupcao
        '
        Me.Btn_Cadastro_Tipo_Capacidade_Interrupcao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Capacidade_Interrupcao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Capacidade_Interrupcao.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Tipo_Capacidade_Interrupcao.Name = "Btn_Cadastro_Tipo_Capacidade_Interrupcao"
        Me.Btn_Cadastro_Tipo_Capacidade_Interrupcao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Capacidade_Interrupcao.TabIndex = 47
        Me.Btn_Cadastro_Tipo_Capacidade_Interrupcao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Capacidade_Interrupcao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Capacidade_Interrupcao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Capacidade_Interrupcao
        '
        Me.Btn_Localiza_Tipo_Capacidade_Interrupcao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Capacidade_Interrupcao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Capacidade_Interrupcao.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Tipo_Capacidade_Interrupcao.Name = "Btn_Localiza_Tipo_Capacidade_Interrupcao"
        Me.Btn_Localiza_Tipo_Capacidade_Interrupcao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Capacidade_Interrupcao.TabIndex = 42
        Me.Btn_Localiza_Tipo_Capacidade_Interrupcao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Capacidade_Interrupcao, "Localiza")
        Me.Btn_Localiza_Tipo_Capacidade_Interrupcao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Local_Eq_Seccionador
        '
        Me.Btn_Reg_Ult_Tipo_Local_Eq_Seccionador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Local_Eq_Seccionador.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Local_Eq_Seccionador.Name = "Btn_Reg_Ult_Tipo_Local_Eq_Seccionador"
        Me.Btn_Reg_Ult_Tipo_Local_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Local_Eq_Seccionador.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Local_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Local_Eq_Seccionador, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Local_Eq_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Local_Eq_Seccionador
        '
        Me.Btn_Reg_Pri_Tipo_Local_Eq_Seccionador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Local_Eq_Seccionador.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Local_Eq_Seccionador.Name = "Btn_Reg_Pri_Tipo_Local_Eq_Seccionador"
        Me.Btn_Reg_Pri_Tipo_Local_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Local_Eq_Seccionador.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Local_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Local_Eq_Seccionador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Local_Eq_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Local_Eq_Seccionador
        '
        Me.Btn_Reg_Prox_Tipo_Local_Eq_Seccionador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Local_Eq_Seccionador.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Local_Eq_Seccionador.Name = "Btn_Reg_Prox_Tipo_Local_Eq_Seccionador"
        Me.Btn_Reg_Prox_Tipo_Local_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Local_Eq_Seccionador.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Local_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Local_Eq_Seccionador, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Local_Eq_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Local_Eq_Seccionador
        '
        Me.Btn_Reg_Ant_Tipo_Local_Eq_Seccionador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Local_Eq_Seccionador.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Local_Eq_Seccionador.Name = "Btn_Reg_Ant_Tipo_Local_Eq_Seccionador"
        Me.Btn_Reg_Ant_Tipo_Local_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Local_Eq_Seccionador.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Local_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Local_Eq_Seccionador, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Local_Eq_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Local_Eq_Seccionador
        '
        Me.Btn_Cadastro_Tipo_Local_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Local_Eq_Seccionador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Local_Eq_Seccionador.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Local_Eq_Seccionador.Name = "Btn_Cadastro_Tipo_Local_Eq_Seccionador"
        Me.Btn_Cadastro_Tipo_Local_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Local_Eq_Seccionador.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Local_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Local_Eq_Seccionador, "Cadastro")
        Me.Btn_Cadastro_Tipo_Local_Eq_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Local_Eq_Seccionador
        '
        Me.Btn_Localiza_Tipo_Local_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Local_Eq_Seccionador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Local_Eq_Seccionador.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Local_Eq_Seccionador.Name = "Btn_Localiza_Tipo_Local_Eq_Seccionador"
        Me.Btn_Localiza_Tipo_Local_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Local_Eq_Seccionador.TabIndex = 2
        Me.Btn_Localiza_Tipo_Local_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Local_Eq_Seccionador, "Localiza")
        Me.Btn_Localiza_Tipo_Local_Eq_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Un_Transformador
        '
        Me.Btn_Reg_Ult_Un_Transformador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Un_Transformador.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Un_Transformador.Name = "Btn_Reg_Ult_Un_Transformador"
        Me.Btn_Reg_Ult_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Un_Transformador.TabIndex = 26
        Me.Btn_Reg_Ult_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Un_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Un_Transformador
        '
        Me.Btn_Reg_Pri_Un_Transformador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Un_Transformador.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Un_Transformador.Name = "Btn_Reg_Pri_Un_Transformador"
        Me.Btn_Reg_Pri_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Un_Transformador.TabIndex = 23
        Me.Btn_Reg_Pri_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Un_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Un_Transformador
        '
        Me.Btn_Reg_Prox_Un_Transformador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Un_Transformador.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Un_Transformador.Name = "Btn_Reg_Prox_Un_Transformador"
        Me.Btn_Reg_Prox_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Un_Transformador.TabIndex = 25
        Me.Btn_Reg_Prox_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Un_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Un_Transformador
        '
        Me.Btn_Reg_Ant_Un_Transformador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Un_Transformador.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Un_Transformador.Name = "Btn_Reg_Ant_Un_Transformador"
        Me.Btn_Reg_Ant_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Un_Transformador.TabIndex = 24
        Me.Btn_Reg_Ant_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Un_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Un_Transformador
        '
        Me.Btn_Cadastro_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Un_Transformador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Un_Transformador.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Un_Transformador.Name = "Btn_Cadastro_Un_Transformador"
        Me.Btn_Cadastro_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Un_Transformador.TabIndex = 27
        Me.Btn_Cadastro_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Un_Transformador, "Cadastro")
        Me.Btn_Cadastro_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Un_Transformador
        '
        Me.Btn_Localiza_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Transformador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Transformador.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Un_Transformador.Name = "Btn_Localiza_Un_Transformador"
        Me.Btn_Localiza_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Transformador.TabIndex = 22
        Me.Btn_Localiza_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Transformador, "Localiza")
        Me.Btn_Localiza_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Un_Compensador_Reativo
        '
        Me.Btn_Reg_Ult_Un_Compensador_Reativo.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Un_Compensador_Reativo.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Un_Compensador_Reativo.Name = "Btn_Reg_Ult_Un_Compensador_Reativo"
        Me.Btn_Reg_Ult_Un_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Un_Compensador_Reativo.TabIndex = 36
        Me.Btn_Reg_Ult_Un_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Un_Compensador_Reativo, "Último Registro")
        Me.Btn_Reg_Ult_Un_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Un_Compensador_Reativo
        '
        Me.Btn_Reg_Pri_Un_Compensador_Reativo.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Un_Compensador_Reativo.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Un_Compensador_Reativo.Name = "Btn_Reg_Pri_Un_Compensador_Reativo"
        Me.Btn_Reg_Pri_Un_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Un_Compensador_Reativo.TabIndex = 33
        Me.Btn_Reg_Pri_Un_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Un_Compensador_Reativo, "Primeiro Registro")
        Me.Btn_Reg_Pri_Un_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Un_Compensador_Reativo
        '
        Me.Btn_Reg_Prox_Un_Compensador_Reativo.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Un_Compensador_Reativo.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Un_Compensador_Reativo.Name = "Btn_Reg_Prox_Un_Compensador_Reativo"
        Me.Btn_Reg_Prox_Un_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Un_Compensador_Reativo.TabIndex = 35
        Me.Btn_Reg_Prox_Un_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Un_Compensador_Reativo, "Próximo Registro")
        Me.Btn_Reg_Prox_Un_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Un_Compensador_Reativo
        '
        Me.Btn_Reg_Ant_Un_Compensador_Reativo.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Un_Compensador_Reativo.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Un_Compensador_Reativo.Name = "Btn_Reg_Ant_Un_Compensador_Reativo"
        Me.Btn_Reg_Ant_Un_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Un_Compensador_Reativo.TabIndex = 34
        Me.Btn_Reg_Ant_Un_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Un_Compensador_Reativo, "Registro Anterior")
        Me.Btn_Reg_Ant_Un_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Un_Compensador_Reativo
        '
        Me.Btn_Cadastro_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Un_Compensador_Reativo.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Un_Compensador_Reativo.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Un_Compensador_Reativo.Name = "Btn_Cadastro_Un_Compensador_Reativo"
        Me.Btn_Cadastro_Un_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Un_Compensador_Reativo.TabIndex = 37
        Me.Btn_Cadastro_Un_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Un_Compensador_Reativo, "Cadastro")
        Me.Btn_Cadastro_Un_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Un_Compensador_Reativo
        '
        Me.Btn_Localiza_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Compensador_Reativo.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Compensador_Reativo.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Un_Compensador_Reativo.Name = "Btn_Localiza_Un_Compensador_Reativo"
        Me.Btn_Localiza_Un_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Compensador_Reativo.TabIndex = 32
        Me.Btn_Localiza_Un_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Compensador_Reativo, "Localiza")
        Me.Btn_Localiza_Un_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Un_Regulador
        '
        Me.Btn_Reg_Ult_Un_Regulador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Un_Regulador.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Un_Regulador.Name = "Btn_Reg_Ult_Un_Regulador"
        Me.Btn_Reg_Ult_Un_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Un_Regulador.TabIndex = 46
        Me.Btn_Reg_Ult_Un_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Un_Regulador, "Último Registro")
        Me.Btn_Reg_Ult_Un_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Un_Regulador
        '
        Me.Btn_Reg_Pri_Un_Regulador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Un_Regulador.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Un_Regulador.Name = "Btn_Reg_Pri_Un_Regulador"
        Me.Btn_Reg_Pri_Un_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Un_Regulador.TabIndex = 43
        Me.Btn_Reg_Pri_Un_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Un_Regulador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Un_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Un_Regulador
        '
        Me.Btn_Reg_Prox_Un_Regulador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Un_Regulador.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Un_Regulador.Name = "Btn_Reg_Prox_Un_Regulador"
        Me.Btn_Reg_Prox_Un_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Un_Regulador.TabIndex = 45
        Me.Btn_Reg_Prox_Un_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Un_Regulador, "Próximo Registro")
        Me.Btn_Reg_Prox_Un_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Un_Regulador
        '
        Me.Btn_Reg_Ant_Un_Regulador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Un_Regulador.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Un_Regulador.Name = "Btn_Reg_Ant_Un_Regulador"
        Me.Btn_Reg_Ant_Un_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Un_Regulador.TabIndex = 44
        Me.Btn_Reg_Ant_Un_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Un_Regulador, "Registro Anterior")
        Me.Btn_Reg_Ant_Un_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Un_Regulador
        '
        Me.Btn_Cadastro_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Un_Regulador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Un_Regulador.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Un_Regulador.Name = "Btn_Cadastro_Un_Regulador"
        Me.Btn_Cadastro_Un_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Un_Regulador.TabIndex = 47
        Me.Btn_Cadastro_Un_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Un_Regulador, "Cadastro")
        Me.Btn_Cadastro_Un_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Un_Regulador
        '
        Me.Btn_Localiza_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Regulador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Regulador.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Un_Regulador.Name = "Btn_Localiza_Un_Regulador"
        Me.Btn_Localiza_Un_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Regulador.TabIndex = 42
        Me.Btn_Localiza_Un_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Regulador, "Localiza")
        Me.Btn_Localiza_Un_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Controle
        '
        Me.Btn_Reg_Ult_Tipo_Controle.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Controle.Location = New System.Drawing.Point(330, 180)
        Me.Btn_Reg_Ult_Tipo_Controle.Name = "Btn_Reg_Ult_Tipo_Controle"
        Me.Btn_Reg_Ult_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Controle.TabIndex = 65
        Me.Btn_Reg_Ult_Tipo_Controle.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Controle, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Controle.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Controle
        '
        Me.Btn_Reg_Pri_Tipo_Controle.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Controle.Location = New System.Drawing.Point(261, 180)
        Me.Btn_Reg_Pri_Tipo_Controle.Name = "Btn_Reg_Pri_Tipo_Controle"
        Me.Btn_Reg_Pri_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Controle.TabIndex = 62
        Me.Btn_Reg_Pri_Tipo_Controle.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Controle, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Controle.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Controle
        '
        Me.Btn_Reg_Prox_Tipo_Controle.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Controle.Location = New System.Drawing.Point(307, 180)
        Me.Btn_Reg_Prox_Tipo_Controle.Name = "Btn_Reg_Prox_Tipo_Controle"
        Me.Btn_Reg_Prox_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Controle.TabIndex = 64
        Me.Btn_Reg_Prox_Tipo_Controle.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Controle, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Controle.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Controle
        '
        Me.Btn_Reg_Ant_Tipo_Controle.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Controle.Location = New System.Drawing.Point(284, 180)
        Me.Btn_Reg_Ant_Tipo_Controle.Name = "Btn_Reg_Ant_Tipo_Controle"
        Me.Btn_Reg_Ant_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Controle.TabIndex = 63
        Me.Btn_Reg_Ant_Tipo_Controle.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Controle, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Controle.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Controle
        '
        Me.Btn_Cadastro_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Controle.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Controle.Location = New System.Drawing.Point(353, 180)
        Me.Btn_Cadastro_Tipo_Controle.Name = "Btn_Cadastro_Tipo_Controle"
        Me.Btn_Cadastro_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Controle.TabIndex = 66
        Me.Btn_Cadastro_Tipo_Controle.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Controle, "Cadastro")
        Me.Btn_Cadastro_Tipo_Controle.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Controle
        '
        Me.Btn_Localiza_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Controle.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Controle.Location = New System.Drawing.Point(238, 180)
        Me.Btn_Localiza_Tipo_Controle.Name = "Btn_Localiza_Tipo_Controle"
        Me.Btn_Localiza_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Controle.TabIndex = 61
        Me.Btn_Localiza_Tipo_Controle.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Controle, "Localiza")
        Me.Btn_Localiza_Tipo_Controle.UseVisualStyleBackColor = True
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
        'Btn_Reg_Pri_Tipo_Instalacao
        '
        Me.Btn_Reg_Pri_Tipo_Instalacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Instalacao.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Tipo_Instalacao.Name = "Btn_Reg_Pri_Tipo_Instalacao"
        Me.Btn_Reg_Pri_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabIndex = 53
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Instalacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Instalacao
        '
        Me.Btn_Reg_Prox_Tipo_Instalacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Instalacao.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Tipo_Instalacao.Name = "Btn_Reg_Prox_Tipo_Instalacao"
        Me.Btn_Reg_Prox_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabIndex = 55
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Instalacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Instalacao
        '
        Me.Btn_Reg_Ant_Tipo_Instalacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Instalacao.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Tipo_Instalacao.Name = "Btn_Reg_Ant_Tipo_Instalacao"
        Me.Btn_Reg_Ant_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabIndex = 54
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Instalacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Instalacao
        '
        Me.Btn_Cadastro_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Instalacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Instalacao.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Tipo_Instalacao.Name = "Btn_Cadastro_Tipo_Instalacao"
        Me.Btn_Cadastro_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Instalacao.TabIndex = 57
        Me.Btn_Cadastro_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Instalacao, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Instalacao
        '
        Me.Btn_Localiza_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Instalacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Instalacao.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Tipo_Instalacao.Name = "Btn_Localiza_Tipo_Instalacao"
        Me.Btn_Localiza_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Instalacao.TabIndex = 52
        Me.Btn_Localiza_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Instalacao, "Localiza")
        Me.Btn_Localiza_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Material_Almox
        '
        Me.Btn_Reg_Ult_Material_Almox.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Material_Almox.Location = New System.Drawing.Point(328, 209)
        Me.Btn_Reg_Ult_Material_Almox.Name = "Btn_Reg_Ult_Material_Almox"
        Me.Btn_Reg_Ult_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Material_Almox.TabIndex = 75
        Me.Btn_Reg_Ult_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Material_Almox, "Último Registro do Material no Almox")
    End Sub

End Class
