Partial Class Frm_Cadastro_Ponto_Notavel
    Inherits System.Windows.Forms.Form

    'Observação: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Btn_Reg_Prox_Distribuidora.UseVisualStyleBackColor = True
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
        'Btn_Reg_Pri_Cep_Logradouro
        '
        Me.Btn_Reg_Pri_Cep_Logradouro.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Logradouro.Location = New System.Drawing.Point(261, 181)
        Me.Btn_Reg_Pri_Cep_Logradouro.Name = "Btn_Reg_Pri_Cep_Logradouro"
        Me.Btn_Reg_Pri_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Logradouro.TabIndex = 60
        Me.Btn_Reg_Pri_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Logradouro, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Logradouro
        '
        Me.Btn_Reg_Prox_Cep_Logradouro.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Logradouro.Location = New System.Drawing.Point(307, 181)
        Me.Btn_Reg_Prox_Cep_Logradouro.Name = "Btn_Reg_Prox_Cep_Logradouro"
        Me.Btn_Reg_Prox_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Logradouro.TabIndex = 62
        Me.Btn_Reg_Prox_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Logradouro, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Logradouro.UseVisualStyleBackColor = True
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
        'Btn_Localiza_Cep_Uf
        '
        Me.Btn_Localiza_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Uf.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Uf.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Cep_Uf.Name = "Btn_Localiza_Cep_Uf"
        Me.Btn_Localiza_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Uf.TabIndex = 22
        Me.Btn_Localiza_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Uf, "Localiza")
        Me.Btn_Localiza_Cep_Uf.UseVisualStyleBackColor = True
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
        'Btn_Reg_Ant_Cep_Logradouro
        '
        Me.Btn_Reg_Ant_Cep_Logradouro.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Logradouro.Location = New System.Drawing.Point(284, 181)
        Me.Btn_Reg_Ant_Cep_Logradouro.Name = "Btn_Reg_Ant_Cep_Logradouro"
        Me.Btn_Reg_Ant_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Logradouro.TabIndex = 61
        Me.Btn_Reg_Ant_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Logradouro, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Logradouro.UseVisualStyleBackColor = True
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
        'Btn_Cadastro_Cep_Logradouro
        '
        Me.Btn_Cadastro_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Logradouro.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Logradouro.Location = New System.Drawing.Point(353, 181)
        Me.Btn_Cadastro_Cep_Logradouro.Name = "Btn_Cadastro_Cep_Logradouro"
        Me.Btn_Cadastro_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Logradouro.TabIndex = 64
        Me.Btn_Cadastro_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Logradouro, "Cadastro")
        Me.Btn_Cadastro_Cep_Logradouro.UseVisualStyleBackColor = True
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
        'Btn_Cadastro_Cep_Distrito
        '
        Me.Btn_Cadastro_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Distrito.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Distrito.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Cep_Distrito.Name = "Btn_Cadastro_Cep_Distrito"
        Me.Btn_Cadastro_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Distrito.TabIndex = 46
        Me.Btn_Cadastro_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Distrito, "Cadastro")
        Me.Btn_Cadastro_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Uf
        '
        Me.Btn_Cadastro_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Uf.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Uf.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Cep_Uf.Name = "Btn_Cadastro_Cep_Uf"
        Me.Btn_Cadastro_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Uf.TabIndex = 27
        Me.Btn_Cadastro_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Uf, "Cadastro")
        Me.Btn_Cadastro_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Distrito
        '
        Me.Btn_Reg_Ant_Cep_Distrito.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Distrito.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Cep_Distrito.Name = "Btn_Reg_Ant_Cep_Distrito"
        Me.Btn_Reg_Ant_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Distrito.TabIndex = 43
        Me.Btn_Reg_Ant_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Distrito, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Distrito.UseVisualStyleBackColor = True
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
        'Btn_Cadastro_Cep_Bairro
        '
        Me.Btn_Cadastro_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Bairro.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Bairro.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Cep_Bairro.Name = "Btn_Cadastro_Cep_Bairro"
        Me.Btn_Cadastro_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Bairro.TabIndex = 55
        Me.Btn_Cadastro_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Bairro, "Cadastro")
        Me.Btn_Cadastro_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Cep_Distrito
        '
        Me.Btn_Localiza_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Distrito.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Distrito.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Cep_Distrito.Name = "Btn_Localiza_Cep_Distrito"
        Me.Btn_Localiza_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Distrito.TabIndex = 41
        Me.Btn_Localiza_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Distrito, "Localiza")
        Me.Btn_Localiza_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Cidade
        '
        Me.Btn_Cadastro_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Cidade.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Cidade.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Cep_Cidade.Name = "Btn_Cadastro_Cep_Cidade"
        Me.Btn_Cadastro_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Cidade.TabIndex = 37
        Me.Btn_Cadastro_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Cidade, "Cadastro")
        Me.Btn_Cadastro_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Cep_Logradouro
        '
        Me.Btn_Localiza_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Logradouro.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Logradouro.Location = New System.Drawing.Point(238, 181)
        Me.Btn_Localiza_Cep_Logradouro.Name = "Btn_Localiza_Cep_Logradouro"
        Me.Btn_Localiza_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Logradouro.TabIndex = 59
        Me.Btn_Localiza_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Logradouro, "Localiza")
        Me.Btn_Localiza_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Cidade
        '
        Me.Btn_Reg_Ant_Cep_Cidade.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Cidade.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Cep_Cidade.Name = "Btn_Reg_Ant_Cep_Cidade"
        Me.Btn_Reg_Ant_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Cidade.TabIndex = 34
        Me.Btn_Reg_Ant_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Cidade, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Distrito
        '
        Me.Btn_Reg_Prox_Cep_Distrito.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Distrito.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Cep_Distrito.Name = "Btn_Reg_Prox_Cep_Distrito"
        Me.Btn_Reg_Prox_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Distrito.TabIndex = 44
        Me.Btn_Reg_Prox_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Distrito, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Bairro
        '
        Me.Btn_Reg_Ant_Cep_Bairro.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Bairro.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Cep_Bairro.Name = "Btn_Reg_Ant_Cep_Bairro"
        Me.Btn_Reg_Ant_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Bairro.TabIndex = 52
        Me.Btn_Reg_Ant_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Bairro, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Uf
        '
        Me.Btn_Reg_Ant_Cep_Uf.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Uf.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Cep_Uf.Name = "Btn_Reg_Ant_Cep_Uf"
        Me.Btn_Reg_Ant_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Uf.TabIndex = 24
        Me.Btn_Reg_Ant_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Uf, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Cep_Cidade
        '
        Me.Btn_Localiza_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Cidade.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Cidade.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Cep_Cidade.Name = "Btn_Localiza_Cep_Cidade"
        Me.Btn_Localiza_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Cidade.TabIndex = 32
        Me.Btn_Localiza_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Cidade, "Localiza")
        Me.Btn_Localiza_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Cidade
        '
        Me.Btn_Reg_Prox_Cep_Cidade.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Cidade.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Cep_Cidade.Name = "Btn_Reg_Prox_Cep_Cidade"
        Me.Btn_Reg_Prox_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Cidade.TabIndex = 35
        Me.Btn_Reg_Prox_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Cidade, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Distrito
        '
        Me.Btn_Reg_Pri_Cep_Distrito.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Distrito.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Cep_Distrito.Name = "Btn_Reg_Pri_Cep_Distrito"
        Me.Btn_Reg_Pri_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Distrito.TabIndex = 42
        Me.Btn_Reg_Pri_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Distrito, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Bairro
        '
        Me.Btn_Reg_Prox_Cep_Bairro.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Bairro.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Cep_Bairro.Name = "Btn_Reg_Prox_Cep_Bairro"
        Me.Btn_Reg_Prox_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Bairro.TabIndex = 53
        Me.Btn_Reg_Prox_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Bairro, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Uf
        '
        Me.Btn_Reg_Prox_Cep_Uf.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Uf.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Cep_Uf.Name = "Btn_Reg_Prox_Cep_Uf"
        Me.Btn_Reg_Prox_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Uf.TabIndex = 25
        Me.Btn_Reg_Prox_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Uf, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Cep_Bairro
        '
        Me.Btn_Localiza_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Bairro.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Bairro.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Cep_Bairro.Name = "Btn_Localiza_Cep_Bairro"
        Me.Btn_Localiza_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Bairro.TabIndex = 50
        Me.Btn_Localiza_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Bairro, "Localiza")
        Me.Btn_Localiza_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Cidade
        '
        Me.Btn_Reg_Pri_Cep_Cidade.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Cidade.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Cep_Cidade.Name = "Btn_Reg_Pri_Cep_Cidade"
        Me.Btn_Reg_Pri_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Cidade.TabIndex = 33
        Me.Btn_Reg_Pri_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Cidade, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Distrito
        '
        Me.Btn_Reg_Ult_Cep_Distrito.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Distrito.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Cep_Distrito.Name = "Btn_Reg_Ult_Cep_Distrito"
        Me.Btn_Reg_Ult_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Distrito.TabIndex = 45
        Me.Btn_Reg_Ult_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Distrito, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Bairro
        '
        Me.Btn_Reg_Pri_Cep_Bairro.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Bairro.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Cep_Bairro.Name = "Btn_Reg_Pri_Cep_Bairro"
        Me.Btn_Reg_Pri_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Bairro.TabIndex = 51
        Me.Btn_Reg_Pri_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Bairro, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Uf
        '
        Me.Btn_Reg_Pri_Cep_Uf.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Uf.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Cep_Uf.Name = "Btn_Reg_Pri_Cep_Uf"
        Me.Btn_Reg_Pri_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Uf.TabIndex = 23
        Me.Btn_Reg_Pri_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Uf, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Uf
        '
        Me.Btn_Reg_Ult_Cep_Uf.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Uf.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Cep_Uf.Name = "Btn_Reg_Ult_Cep_Uf"
        Me.Btn_Reg_Ult_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Uf.TabIndex = 26
        Me.Btn_Reg_Ult_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Uf, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Cidade
        '
        Me.Btn_Reg_Ult_Cep_Cidade.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Cidade.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Cep_Cidade.Name = "Btn_Reg_Ult_Cep_Cidade"
        Me.Btn_Reg_Ult_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Cidade.TabIndex = 36
        Me.Btn_Reg_Ult_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Cidade, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Bairro
        '
        Me.Btn_Reg_Ult_Cep_Bairro.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Bairro.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Cep_Bairro.Name = "Btn_Reg_Ult_Cep_Bairro"
        Me.Btn_Reg_Ult_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Bairro.TabIndex = 54
        Me.Btn_Reg_Ult_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Bairro, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Angulo_Texto
        '
        Me.Btn_Angulo_Texto.Image = My.Resources.Resources.Angulo16x16
        Me.Btn_Angulo_Texto.Location = New System.Drawing.Point(381, 64)
        Me.Btn_Angulo_Texto.Name = "Btn_Angulo_Texto"
        Me.Btn_Angulo_Texto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Angulo_Texto.TabIndex = 19
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Angulo_Texto, "Aponta o Ângulo")
        Me.Btn_Angulo_Texto.UseVisualStyleBackColor = True
        '
        'Btn_Fixar_Texto
        '
        Me.Btn_Fixar_Texto.Image = My.Resources.Resources.Ancora16x16
        Me.Btn_Fixar_Texto.Location = New System.Drawing.Point(521, 64)
        Me.Btn_Fixar_Texto.Name = "Btn_Fixar_Texto"
        Me.Btn_Fixar_Texto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Fixar_Texto.TabIndex = 21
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
        'Btn_No_Real
        '
        Me.Btn_No_Real.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Real.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Real.Location = New System.Drawing.Point(6, 6)
        Me.Btn_No_Real.Name = "Btn_No_Real"
        Me.Btn_No_Real.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Real.TabIndex = 0
        Me.Btn_No_Real.Text = "P.Notável"
        Me.Btn_No_Real.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Real, "Aponta as Coordenadas (x, y) do Ponto Notável")
        Me.Btn_No_Real.UseVisualStyleBackColor = True
        '
        'Btn_No_Texto
        '
        Me.Btn_No_Texto.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Texto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Texto.Location = New System.Drawing.Point(6, 64)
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
        Me.Btn_No_Desenho.Location = New System.Drawing.Point(6, 35)
        Me.Btn_No_Desenho.Name = "Btn_No_Desenho"
        Me.Btn_No_Desenho.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Desenho.TabIndex = 5
        Me.Btn_No_Desenho.Text = "Desenho"
        Me.Btn_No_Desenho.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Desenho, "Aponta as Coordenadas (x, y) do Desenho")
        Me.Btn_No_Desenho.UseVisualStyleBackColor = True
        '
        'Btn_Refresh_Mcpse
        '
        Me.Btn_Refresh_Mcpse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Refresh_Mcpse.Image = My.Resources.Resources._22
        Me.Btn_Refresh_Mcpse.Location = New System.Drawing.Point(99, 6)
        Me.Btn_Refresh_Mcpse.Name = "Btn_Refresh_Mcpse"
        Me.Btn_Refresh_Mcpse.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Refresh_Mcpse.TabIndex = 2
        Me.Btn_Refresh_Mcpse.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Refresh_Mcpse, "Localiza")
        Me.Btn_Refresh_Mcpse.UseVisualStyleBackColor = True
        '
        'Btn_Ponto_Notavel_Dmv
        '
        Me.Btn_Ponto_Notavel_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ponto_Notavel_Dmv.Image = My.Resources.Resources.seta_left_right_16x16
        Me.Btn_Ponto_Notavel_Dmv.Location = New System.Drawing.Point(205, 20)
        Me.Btn_Ponto_Notavel_Dmv.Name = "Btn_Ponto_Notavel_Dmv"
        Me.Btn_Ponto_Notavel_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Ponto_Notavel_Dmv.TabIndex = 2
        Me.Btn_Ponto_Notavel_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Ponto_Notavel_Dmv, "Trocar")
        Me.Btn_Ponto_Notavel_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Retirar_Ponto_Notavel_Dmv
        '
        Me.Btn_Retirar_Ponto_Notavel_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Retirar_Ponto_Notavel_Dmv.Image = My.Resources.Resources.remove16x16
        Me.Btn_Retirar_Ponto_Notavel_Dmv.Location = New System.Drawing.Point(231, 20)
        Me.Btn_Retirar_Ponto_Notavel_Dmv.Name = "Btn_Retirar_Ponto_Notavel_Dmv"
        Me.Btn_Retirar_Ponto_Notavel_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Retirar_Ponto_Notavel_Dmv.TabIndex = 3
        Me.Btn_Retirar_Ponto_Notavel_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Retirar_Ponto_Notavel_Dmv, "Retirar")
        Me.Btn_Retirar_Ponto_Notavel_Dmv.UseVisualStyleBackColor = True
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Retirar_Ponto_Notavel_Dmv)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Ponto_Notavel_Dmv)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Location = New System.Drawing.Point(6, 6)
        Me.Gbx_Dados.MinimumSize = New System.Drawing.Size(965, 80)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(1025, 80)
        Me.Gbx_Dados.TabIndex = 0
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados de Ponto Notável"
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(956, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 6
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
        Me.Txt_Descricao.ReadOnly = True
        Me.Txt_Descricao.Size = New System.Drawing.Size(945, 23)
        Me.Txt_Descricao.TabIndex = 8
        '
        'Lbl_Descricao
        '
        Me.Lbl_Descricao.AutoSize = True
        Me.Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Descricao.Location = New System.Drawing.Point(6, 52)
        Me.Lbl_Descricao.Name = "Lbl_Descricao"
        Me.Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Descricao.TabIndex = 7
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sigla
        '
        Me.Txt_Sigla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sigla.Location = New System.Drawing.Point(301, 20)
        Me.Txt_Sigla.MaxLength = 30
        Me.Txt_Sigla.Name = "Txt_Sigla"
        Me.Txt_Sigla.ReadOnly = True
        Me.Txt_Sigla.Size = New System.Drawing.Size(654, 23)
        Me.Txt_Sigla.TabIndex = 5
        '
        'Lbl_Sigla
        '
        Me.Lbl_Sigla.AutoSize = True
        Me.Lbl_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sigla.Location = New System.Drawing.Point(260, 24)
        Me.Lbl_Sigla.Name = "Lbl_Sigla"
        Me.Lbl_Sigla.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Sigla.TabIndex = 4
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
        Me.Tcl_Dados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Caracteristica)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Localizacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Estruturas)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Estruturas_Mat_Car)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Protecoes)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_UsuoMutuo)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_PontosApoio)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Coordenadas)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_MCPSE)
        Me.Tcl_Dados.Location = New System.Drawing.Point(6, 88)
        Me.Tcl_Dados.MinimumSize = New System.Drawing.Size(965, 265)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(1025, 265)
        Me.Tcl_Dados.TabIndex = 1
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Retirado)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Retirado)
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
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Movimentacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Fabricacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Compra)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Movimentacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Fabricacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Compra)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Nr_Serie)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Nr_Serie)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Qt_Uso_Mutuo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Qt_Uso_Mutuo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Situacao_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Situacao_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Situacao_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Situacao_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Situacao_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Situacao_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Situacao_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Situacao_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Situacao_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Situacao_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Caracteristica)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Regiao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Caracteristica)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Regiao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Caracteristica)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Regiao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Caracteristica)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Regiao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Caracteristica)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Regiao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Caracteristica)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Caracteristica)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Caracteristica)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Regiao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Caracteristica)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Regiao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Caracteristica)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Regiao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(1017, 237)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Lbl_Dt_Retirado
        '
        Me.Lbl_Dt_Retirado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado.AutoSize = True
        Me.Lbl_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado.Location = New System.Drawing.Point(656, 214)
        Me.Lbl_Dt_Retirado.Name = "Lbl_Dt_Retirado"
        Me.Lbl_Dt_Retirado.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Dt_Retirado.TabIndex = 70
        Me.Lbl_Dt_Retirado.Text = "Retirado:"
        Me.Lbl_Dt_Retirado.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Retirado
        '
        Me.Dtp_Dt_Retirado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Retirado.Enabled = False
        Me.Dtp_Dt_Retirado.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirado.Location = New System.Drawing.Point(716, 210)
        Me.Dtp_Dt_Retirado.Name = "Dtp_Dt_Retirado"
        Me.Dtp_Dt_Retirado.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Retirado.TabIndex = 71
        '
        'Txt_Sg_Tipo_Instalacao
        '
        Me.Txt_Sg_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Instalacao.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Tipo_Instalacao.MaxLength = 15
        Me.Txt_Sg_Tipo_Instalacao.Name = "Txt_Sg_Tipo_Instalacao"
        Me.Txt_Sg_Tipo_Instalacao.ReadOnly = True
        Me.Txt_Sg_Tipo_Instalacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Instalacao.TabIndex = 58
        Me.Txt_Sg_Tipo_Instalacao.TabStop = False
        Me.Txt_Sg_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Instalacao
        '
        Me.Lbl_Tipo_Instalacao.AutoSize = True
        Me.Lbl_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Instalacao.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Tipo_Instalacao.Name = "Lbl_Tipo_Instalacao"
        Me.Lbl_Tipo_Instalacao.Size = New System.Drawing.Size(89, 15)
        Me.Lbl_Tipo_Instalacao.TabIndex = 50
        Me.Lbl_Tipo_Instalacao.Text = "Tipo Instalação:"
        Me.Lbl_Tipo_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Instalacao
        '
        Me.Txt_Ds_Tipo_Instalacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Instalacao.Location = New System.Drawing.Point(480, 152)
        Me.Txt_Ds_Tipo_Instalacao.MaxLength = 255
        Me.Txt_Ds_Tipo_Instalacao.Name = "Txt_Ds_Tipo_Instalacao"
        Me.Txt_Ds_Tipo_Instalacao.ReadOnly = True
        Me.Txt_Ds_Tipo_Instalacao.Size = New System.Drawing.Size(528, 23)
    End Sub

End Class
