Partial Class Frm_Cadastro_Conjunto_Medicao
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Name = "Btn_Reg_Ant_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Classe_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Name = "Btn_Cadastro_Tipo_Classe_Tensao"
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Classe_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Classe_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Classe_Tensao.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Classe_Tensao.Name = "Btn_Localiza_Tipo_Classe_Tensao"
        Me.Btn_Localiza_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabIndex = 22
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Classe_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.Name = "Btn_Reg_Ant_Tipo_Meio_Isolante"
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Meio_Isolante, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.Name = "Btn_Reg_Prox_Tipo_Meio_Isolante"
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Meio_Isolante, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Name = "Btn_Cadastro_Tipo_Meio_Isolante"
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Meio_Isolante.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Meio_Isolante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Meio_Isolante, "Cadastro")
        Me.Btn_Cadastro_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.Name = "Btn_Reg_Pri_Tipo_Meio_Isolante"
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Meio_Isolante, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.Name = "Btn_Reg_Ult_Tipo_Meio_Isolante"
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Meio_Isolante, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Meio_Isolante.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Meio_Isolante.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Meio_Isolante.Name = "Btn_Localiza_Tipo_Meio_Isolante"
        Me.Btn_Localiza_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Meio_Isolante.TabIndex = 32
        Me.Btn_Localiza_Tipo_Meio_Isolante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Meio_Isolante, "Localiza")
        Me.Btn_Localiza_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Tensao.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Tipo_Tensao.Name = "Btn_Localiza_Tipo_Tensao"
        Me.Btn_Localiza_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Tensao.TabIndex = 42
        Me.Btn_Localiza_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Tipo_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Tensao.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Tipo_Tensao.Name = "Btn_Reg_Pri_Tipo_Tensao"
        Me.Btn_Reg_Pri_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Tensao.TabIndex = 43
        Me.Btn_Reg_Pri_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Tipo_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Tensao.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Tipo_Tensao.Name = "Btn_Reg_Ant_Tipo_Tensao"
        Me.Btn_Reg_Ant_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Tensao.TabIndex = 44
        Me.Btn_Reg_Ant_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Tipo_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Tensao.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Tipo_Tensao.Name = "Btn_Reg_Prox_Tipo_Tensao"
        Me.Btn_Reg_Prox_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Tensao.TabIndex = 45
        Me.Btn_Reg_Prox_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Tipo_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Tensao.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Tipo_Tensao.Name = "Btn_Reg_Ult_Tipo_Tensao"
        Me.Btn_Reg_Ult_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Tensao.TabIndex = 46
        Me.Btn_Reg_Ult_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Tensao.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Tipo_Tensao.Name = "Btn_Cadastro_Tipo_Tensao"
        Me.Btn_Cadastro_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Tensao.TabIndex = 47
        Me.Btn_Cadastro_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Relacao_Corrente.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Relacao_Corrente.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Relacao_Corrente.Name = "Btn_Localiza_Relacao_Corrente"
        Me.Btn_Localiza_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Relacao_Corrente.TabIndex = 52
        Me.Btn_Localiza_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Relacao_Corrente, "Localiza")
        Me.Btn_Localiza_Relacao_Corrente.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Relacao_Corrente.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Relacao_Corrente.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Relacao_Corrente.Name = "Btn_Cadastro_Relacao_Corrente"
        Me.Btn_Cadastro_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Relacao_Corrente.TabIndex = 57
        Me.Btn_Cadastro_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Relacao_Corrente, "Cadastro")
        Me.Btn_Cadastro_Relacao_Corrente.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Relacao_Corrente.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Relacao_Corrente.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Relacao_Corrente.Name = "Btn_Reg_Ant_Relacao_Corrente"
        Me.Btn_Reg_Ant_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Relacao_Corrente.TabIndex = 54
        Me.Btn_Reg_Ant_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Relacao_Corrente, "Registro Anterior")
        Me.Btn_Reg_Ant_Relacao_Corrente.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Relacao_Corrente.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Relacao_Corrente.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Relacao_Corrente.Name = "Btn_Reg_Prox_Relacao_Corrente"
        Me.Btn_Reg_Prox_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Relacao_Corrente.TabIndex = 55
        Me.Btn_Reg_Prox_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Relacao_Corrente, "Próximo Registro")
        Me.Btn_Reg_Prox_Relacao_Corrente.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Relacao_Corrente.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Relacao_Corrente.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Relacao_Corrente.Name = "Btn_Reg_Pri_Relacao_Corrente"
        Me.Btn_Reg_Pri_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Relacao_Corrente.TabIndex = 53
        Me.Btn_Reg_Pri_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Relacao_Corrente, "Primeiro Registro")
        Me.Btn_Reg_Pri_Relacao_Corrente.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Relacao_Corrente.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Relacao_Corrente.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Relacao_Corrente.Name = "Btn_Reg_Ult_Relacao_Corrente"
        Me.Btn_Reg_Ult_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Relacao_Corrente.TabIndex = 56
        Me.Btn_Reg_Ult_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Relacao_Corrente, "Último Registro")
        Me.Btn_Reg_Ult_Relacao_Corrente.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Relacao_Transformacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Relacao_Transformacao.Location = New System.Drawing.Point(330, 181)
        Me.Btn_Reg_Ult_Relacao_Transformacao.Name = "Btn_Reg_Ult_Relacao_Transformacao"
        Me.Btn_Reg_Ult_Relacao_Transformacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Relacao_Transformacao.TabIndex = 65
        Me.Btn_Reg_Ult_Relacao_Transformacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Relacao_Transformacao, "Último Registro")
        Me.Btn_Reg_Ult_Relacao_Transformacao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Relacao_Transformacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Relacao_Transformacao.Location = New System.Drawing.Point(261, 181)
        Me.Btn_Reg_Pri_Relacao_Transformacao.Name = "Btn_Reg_Pri_Relacao_Transformacao"
        Me.Btn_Reg_Pri_Relacao_Transformacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Relacao_Transformacao.TabIndex = 62
        Me.Btn_Reg_Pri_Relacao_Transformacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Relacao_Transformacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Relacao_Transformacao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Relacao_Transformacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Relacao_Transformacao.Location = New System.Drawing.Point(307, 181)
        Me.Btn_Reg_Prox_Relacao_Transformacao.Name = "Btn_Reg_Prox_Relacao_Transformacao"
        Me.Btn_Reg_Prox_Relacao_Transformacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Relacao_Transformacao.TabIndex = 64
        Me.Btn_Reg_Prox_Relacao_Transformacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Relacao_Transformacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Relacao_Transformacao.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Relacao_Transformacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Relacao_Transformacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Relacao_Transformacao.Location = New System.Drawing.Point(238, 181)
        Me.Btn_Localiza_Relacao_Transformacao.Name = "Btn_Localiza_Relacao_Transformacao"
        Me.Btn_Localiza_Relacao_Transformacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Relacao_Transformacao.TabIndex = 61
        Me.Btn_Localiza_Relacao_Transformacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Relacao_Transformacao, "Localiza")
        Me.Btn_Localiza_Relacao_Transformacao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Relacao_Transformacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Relacao_Transformacao.Location = New System.Drawing.Point(284, 181)
        Me.Btn_Reg_Ant_Relacao_Transformacao.Name = "Btn_Reg_Ant_Relacao_Transformacao"
        Me.Btn_Reg_Ant_Relacao_Transformacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Relacao_Transformacao.TabIndex = 63
        Me.Btn_Reg_Ant_Relacao_Transformacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Relacao_Transformacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Relacao_Transformacao.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Relacao_Transformacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Relacao_Transformacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Relacao_Transformacao.Location = New System.Drawing.Point(353, 181)
        Me.Btn_Cadastro_Relacao_Transformacao.Name = "Btn_Cadastro_Relacao_Transformacao"
        Me.Btn_Cadastro_Relacao_Transformacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Relacao_Transformacao.TabIndex = 66
        Me.Btn_Cadastro_Relacao_Transformacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Relacao_Transformacao, "Cadastro")
        Me.Btn_Cadastro_Relacao_Transformacao.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Relacao_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Relacao_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Relacao_Tensao.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Relacao_Tensao.Name = "Btn_Localiza_Relacao_Tensao"
        Me.Btn_Localiza_Relacao_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Relacao_Tensao.TabIndex = 51
        Me.Btn_Localiza_Relacao_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Relacao_Tensao, "Localiza")
        Me.Btn_Localiza_Relacao_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Relacao_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Relacao_Tensao.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Relacao_Tensao.Name = "Btn_Reg_Ult_Relacao_Tensao"
        Me.Btn_Reg_Ult_Relacao_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Relacao_Tensao.TabIndex = 55
        Me.Btn_Reg_Ult_Relacao_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Relacao_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Relacao_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Relacao_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Relacao_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Relacao_Tensao.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Relacao_Tensao.Name = "Btn_Cadastro_Relacao_Tensao"
        Me.Btn_Cadastro_Relacao_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Relacao_Tensao.TabIndex = 56
        Me.Btn_Cadastro_Relacao_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Relacao_Tensao, "Cadastro")
        Me.Btn_Cadastro_Relacao_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Relacao_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Relacao_Tensao.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Relacao_Tensao.Name = "Btn_Reg_Pri_Relacao_Tensao"
        Me.Btn_Reg_Pri_Relacao_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Relacao_Tensao.TabIndex = 52
        Me.Btn_Reg_Pri_Relacao_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Relacao_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Relacao_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Relacao_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Relacao_Tensao.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Relacao_Tensao.Name = "Btn_Reg_Ant_Relacao_Tensao"
        Me.Btn_Reg_Ant_Relacao_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Relacao_Tensao.TabIndex = 53
        Me.Btn_Reg_Ant_Relacao_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Relacao_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Relacao_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Relacao_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Relacao_Tensao.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Relacao_Tensao.Name = "Btn_Reg_Prox_Relacao_Tensao"
        Me.Btn_Reg_Prox_Relacao_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Relacao_Tensao.TabIndex = 54
        Me.Btn_Reg_Prox_Relacao_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Relacao_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Relacao_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Material_Almox.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Material_Almox.Location = New System.Drawing.Point(328, 210)
        Me.Btn_Reg_Ult_Material_Almox.Name = "Btn_Reg_Ult_Material_Almox"
        Me.Btn_Reg_Ult_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Material_Almox.TabIndex = 74
        Me.Btn_Reg_Ult_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Material_Almox, "Último Registro do Material no Almox")
        Me.Btn_Reg_Ult_Material_Almox.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Material_Almox.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Material_Almox.Location = New System.Drawing.Point(259, 210)
        Me.Btn_Reg_Pri_Material_Almox.Name = "Btn_Reg_Pri_Material_Almox"
        Me.Btn_Reg_Pri_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Material_Almox.TabIndex = 71
        Me.Btn_Reg_Pri_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Material_Almox, "Primeiro Registro do Material no Almox")
        Me.Btn_Reg_Pri_Material_Almox.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Material_Almox.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Material_Almox.Location = New System.Drawing.Point(305, 210)
        Me.Btn_Reg_Prox_Material_Almox.Name = "Btn_Reg_Prox_Material_Almox"
        Me.Btn_Reg_Prox_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Material_Almox.TabIndex = 73
        Me.Btn_Reg_Prox_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Material_Almox, "Próximo Registro do Material no Almox")
        Me.Btn_Reg_Prox_Material_Almox.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Material_Almox.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Material_Almox.Location = New System.Drawing.Point(282, 210)
        Me.Btn_Reg_Ant_Material_Almox.Name = "Btn_Reg_Ant_Material_Almox"
        Me.Btn_Reg_Ant_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Material_Almox.TabIndex = 72
        Me.Btn_Reg_Ant_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Material_Almox, "Registro Anterior do Material no Almox")
        Me.Btn_Reg_Ant_Material_Almox.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Material_Almox.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Material_Almox.Location = New System.Drawing.Point(236, 210)
        Me.Btn_Localiza_Material_Almox.Name = "Btn_Localiza_Material_Almox"
        Me.Btn_Localiza_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Material_Almox.TabIndex = 70
        Me.Btn_Localiza_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Material_Almox, "Localiza o Material no Almox")
        Me.Btn_Localiza_Material_Almox.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Regiao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Regiao.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Regiao.Name = "Btn_Localiza_Regiao"
        Me.Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Regiao.TabIndex = 42
        Me.Btn_Localiza_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Regiao, "Localiza")
        Me.Btn_Localiza_Regiao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Regiao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Regiao.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Regiao.Name = "Btn_Reg_Pri_Regiao"
        Me.Btn_Reg_Pri_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Regiao.TabIndex = 43
        Me.Btn_Reg_Pri_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Regiao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Regiao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Regiao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Regiao.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Regiao.Name = "Btn_Reg_Ant_Regiao"
        Me.Btn_Reg_Ant_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Regiao.TabIndex = 44
        Me.Btn_Reg_Ant_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Regiao, "Registro Anterior")
        Me.Btn_Reg_Ant_Regiao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Regiao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Regiao.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Regiao.Name = "Btn_Reg_Prox_Regiao"
        Me.Btn_Reg_Prox_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Regiao.TabIndex = 45
        Me.Btn_Reg_Prox_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Regiao, "Próximo Registro")
        Me.Btn_Reg_Prox_Regiao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Regiao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Regiao.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Regiao.Name = "Btn_Reg_Ult_Regiao"
        Me.Btn_Reg_Ult_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Regiao.TabIndex = 46
        Me.Btn_Reg_Ult_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Regiao, "Último Registro")
        Me.Btn_Reg_Ult_Regiao.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Regiao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Regiao.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Regiao.Name = "Btn_Cadastro_Regiao"
        Me.Btn_Cadastro_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Regiao.TabIndex = 47
        Me.Btn_Cadastro_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Regiao, "Cadastro")
        Me.Btn_Cadastro_Regiao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Alimentador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Alimentador.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Alimentador.Name = "Btn_Reg_Ult_Alimentador"
        Me.Btn_Reg_Ult_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Alimentador.TabIndex = 26
        Me.Btn_Reg_Ult_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Alimentador, "Último Registro")
        Me.Btn_Reg_Ult_Alimentador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Alimentador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Alimentador.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Alimentador.Name = "Btn_Reg_Pri_Alimentador"
        Me.Btn_Reg_Pri_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Alimentador.TabIndex = 23
        Me.Btn_Reg_Pri_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Alimentador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Alimentador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Alimentador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Alimentador.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Alimentador.Name = "Btn_Reg_Prox_Alimentador"
        Me.Btn_Reg_Prox_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Alimentador.TabIndex = 25
        Me.Btn_Reg_Prox_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Alimentador, "Próximo Registro")
        Me.Btn_Reg_Prox_Alimentador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Alimentador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Alimentador.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Alimentador.Name = "Btn_Reg_Ant_Alimentador"
        Me.Btn_Reg_Ant_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Alimentador.TabIndex = 24
        Me.Btn_Reg_Ant_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Alimentador, "Registro Anterior")
        Me.Btn_Reg_Ant_Alimentador.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Conjunto_Eletrico.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Conjunto_Eletrico.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Conjunto_Eletrico.Name = "Btn_Localiza_Conjunto_Eletrico"
        Me.Btn_Localiza_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Conjunto_Eletrico.TabIndex = 2
        Me.Btn_Localiza_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Conjunto_Eletrico, "Localiza")
        Me.Btn_Localiza_Conjunto_Eletrico.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Alimentador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Alimentador.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Alimentador.Name = "Btn_Cadastro_Alimentador"
        Me.Btn_Cadastro_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Alimentador.TabIndex = 27
        Me.Btn_Cadastro_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Alimentador, "Cadastro")
        Me.Btn_Cadastro_Alimentador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Name = "Btn_Reg_Ult_Conjunto_Eletrico"
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabIndex = 6
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Conjunto_Eletrico, "Último Registro")
        Me.Btn_Reg_Ult_Conjunto_Eletrico.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Name = "Btn_Reg_Pri_Conjunto_Eletrico"
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabIndex = 3
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Conjunto_Eletrico, "Primeiro Registro")
        Me.Btn_Reg_Pri_Conjunto_Eletrico.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Conjunto_Eletrico.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Conjunto_Eletrico.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Conjunto_Eletrico.Name = "Btn_Cadastro_Conjunto_Eletrico"
        Me.Btn_Cadastro_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Conjunto_Eletrico.TabIndex = 7
        Me.Btn_Cadastro_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Conjunto_Eletrico, "Cadastro")
        Me.Btn_Cadastro_Conjunto_Eletrico.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Name = "Btn_Reg_Prox_Conjunto_Eletrico"
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabIndex = 5
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Conjunto_Eletrico, "Próximo Registro")
        Me.Btn_Reg_Prox_Conjunto_Eletrico.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Alimentador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Alimentador.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Alimentador.Name = "Btn_Localiza_Alimentador"
        Me.Btn_Localiza_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Alimentador.TabIndex = 22
        Me.Btn_Localiza_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Alimentador, "Localiza")
        Me.Btn_Localiza_Alimentador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Name = "Btn_Reg_Ant_Conjunto_Eletrico"
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabIndex = 4
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Conjunto_Eletrico, "Registro Anterior")
        Me.Btn_Reg_Ant_Conjunto_Eletrico.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Proprietario.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Proprietario.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Proprietario.Name = "Btn_Reg_Ult_Proprietario"
        Me.Btn_Reg_Ult_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Proprietario.TabIndex = 36
        Me.Btn_Reg_Ult_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Proprietario, "Último Registro")
        Me.Btn_Reg_Ult_Proprietario.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Proprietario.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Proprietario.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Proprietario.Name = "Btn_Reg_Pri_Proprietario"
        Me.Btn_Reg_Pri_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Proprietario.TabIndex = 33
        Me.Btn_Reg_Pri_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Proprietario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Proprietario.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Proprietario.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Proprietario.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Proprietario.Name = "Btn_Reg_Prox_Proprietario"
        Me.Btn_Reg_Prox_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Proprietario.TabIndex = 35
        Me.Btn_Reg_Prox_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Proprietario, "Próximo Registro")
        Me.Btn_Reg_Prox_Proprietario.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Proprietario.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Proprietario.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Proprietario.Name = "Btn_Reg_Ant_Proprietario"
        Me.Btn_Reg_Ant_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Proprietario.TabIndex = 34
        Me.Btn_Reg_Ant_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Proprietario, "Registro Anterior")
        Me.Btn_Reg_Ant_Proprietario.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Proprietario.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Proprietario.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Proprietario.Name = "Btn_Cadastro_Proprietario"
        Me.Btn_Cadastro_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Proprietario.TabIndex = 37
        Me.Btn_Cadastro_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Proprietario, "Cadastro")
        Me.Btn_Cadastro_Proprietario.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Proprietario.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Proprietario.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Proprietario.Name = "Btn_Localiza_Proprietario"
        Me.Btn_Localiza_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Proprietario.TabIndex = 32
        Me.Btn_Localiza_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Proprietario, "Localiza")
        Me.Btn_Localiza_Proprietario.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Subestacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Subestacao.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Subestacao.Name = "Btn_Reg_Ult_Subestacao"
        Me.Btn_Reg_Ult_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Subestacao.TabIndex = 16
        Me.Btn_Reg_Ult_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Subestacao, "Último Registro")
        Me.Btn_Reg_Ult_Subestacao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Subestacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Subestacao.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Subestacao.Name = "Btn_Reg_Pri_Subestacao"
        Me.Btn_Reg_Pri_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Subestacao.TabIndex = 13
        Me.Btn_Reg_Pri_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Subestacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Subestacao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Subestacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Subestacao.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Subestacao.Name = "Btn_Reg_Prox_Subestacao"
        Me.Btn_Reg_Prox_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Subestacao.TabIndex = 15
        Me.Btn_Reg_Prox_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Subestacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Subestacao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Subestacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Subestacao.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Subestacao.Name = "Btn_Reg_Ant_Subestacao"
        Me.Btn_Reg_Ant_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Subestacao.TabIndex = 14
        Me.Btn_Reg_Ant_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Subestacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Subestacao.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Subestacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Subestacao.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Subestacao.Name = "Btn_Cadastro_Subestacao"
        Me.Btn_Cadastro_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Subestacao.TabIndex = 17
        Me.Btn_Cadastro_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Subestacao, "Cadastro")
        Me.Btn_Cadastro_Subestacao.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Subestacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Subestacao.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Subestacao.Name = "Btn_Localiza_Subestacao"
        Me.Btn_Localiza_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Subestacao.TabIndex = 12
        Me.Btn_Localiza_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Subestacao, "Localiza")
        Me.Btn_Localiza_Subestacao.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Instalacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Instalacao.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Tipo_Instalacao.Name = "Btn_Localiza_Tipo_Instalacao"
        Me.Btn_Localiza_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Instalacao.TabIndex = 52
        Me.Btn_Localiza_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Instalacao, "Localiza")
        Me.Btn_Localiza_Tipo_Instalacao.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Instalacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Instalacao.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Tipo_Instalacao.Name = "Btn_Cadastro_Tipo_Instalacao"
        Me.Btn_Cadastro_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Instalacao.TabIndex = 57
        Me.Btn_Cadastro_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Instalacao, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Instalacao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Tipo_Instalacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Instalacao.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Tipo_Instalacao.Name = "Btn_Reg_Ant_Tipo_Instalacao"
        Me.Btn_Reg_Ant_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabIndex = 54
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Instalacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Instalacao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Tipo_Instalacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Instalacao.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Tipo_Instalacao.Name = "Btn_Reg_Prox_Tipo_Instalacao"
        Me.Btn_Reg_Prox_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabIndex = 55
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Instalacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Instalacao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Tipo_Instalacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Instalacao.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Tipo_Instalacao.Name = "Btn_Reg_Pri_Tipo_Instalacao"
        Me.Btn_Reg_Pri_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabIndex = 53
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabStop = False

    End Sub

End Class
