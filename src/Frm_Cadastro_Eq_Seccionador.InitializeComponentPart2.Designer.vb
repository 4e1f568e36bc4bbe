Partial Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.Btn_Cadastro_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.Name = "Btn_Reg_Ant_Interrupcao_Assimetrica"
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.TabIndex = 53
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Interrupcao_Assimetrica, "Registro Anterior")
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.Name = "Btn_Reg_Prox_Interrupcao_Assimetrica"
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.TabIndex = 54
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Interrupcao_Assimetrica, "Próximo Registro")
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Name = "Btn_Cadastro_Tipo_Classe_Tensao"
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Classe_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.Name = "Btn_Reg_Pri_Interrupcao_Assimetrica"
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.TabIndex = 52
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Interrupcao_Assimetrica, "Primeiro Registro")
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Corrente.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Corrente.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Corrente.Name = "Btn_Localiza_Tipo_Corrente"
        Me.Btn_Localiza_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Corrente.TabIndex = 32
        Me.Btn_Localiza_Tipo_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Corrente, "Localiza")
        Me.Btn_Localiza_Tipo_Corrente.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Name = "Btn_Reg_Ant_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Classe_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Corrente.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Corrente.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Corrente.Name = "Btn_Cadastro_Tipo_Corrente"
        Me.Btn_Cadastro_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Corrente.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Corrente, "Cadastro")
        Me.Btn_Cadastro_Tipo_Corrente.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Name = "Btn_Reg_Prox_Tipo_Classe_Tensao"
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Classe_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Tipo_Corrente.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Corrente.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Corrente.Name = "Btn_Reg_Ant_Tipo_Corrente"
        Me.Btn_Reg_Ant_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Corrente.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Corrente, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Corrente.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Name = "Btn_Reg_Pri_Tipo_Classe_Tensao"
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Classe_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Tipo_Corrente.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Corrente.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Corrente.Name = "Btn_Reg_Prox_Tipo_Corrente"
        Me.Btn_Reg_Prox_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Corrente.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Corrente, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Corrente.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Name = "Btn_Reg_Ult_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Classe_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Tipo_Corrente.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Corrente.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Corrente.Name = "Btn_Reg_Pri_Tipo_Corrente"
        Me.Btn_Reg_Pri_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Corrente.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Corrente, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Corrente.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Tipo_Corrente.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Corrente.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Corrente.Name = "Btn_Reg_Ult_Tipo_Corrente"
        Me.Btn_Reg_Ult_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Corrente.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Corrente, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Corrente.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Tipo_Eq_Seccionador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Eq_Seccionador.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Eq_Seccionador.Name = "Btn_Reg_Ult_Tipo_Eq_Seccionador"
        Me.Btn_Reg_Ult_Tipo_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Eq_Seccionador.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Eq_Seccionador, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Tipo_Eq_Seccionador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Eq_Seccionador.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Eq_Seccionador.Name = "Btn_Reg_Pri_Tipo_Eq_Seccionador"
        Me.Btn_Reg_Pri_Tipo_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Eq_Seccionador.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Eq_Seccionador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Tipo_Eq_Seccionador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Eq_Seccionador.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Eq_Seccionador.Name = "Btn_Reg_Prox_Tipo_Eq_Seccionador"
        Me.Btn_Reg_Prox_Tipo_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Eq_Seccionador.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Eq_Seccionador, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Tipo_Eq_Seccionador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Eq_Seccionador.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Eq_Seccionador.Name = "Btn_Reg_Ant_Tipo_Eq_Seccionador"
        Me.Btn_Reg_Ant_Tipo_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Eq_Seccionador.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Eq_Seccionador, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Tipo_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Eq_Seccionador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Eq_Seccionador.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Eq_Seccionador.Name = "Btn_Cadastro_Tipo_Eq_Seccionador"
        Me.Btn_Cadastro_Tipo_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Eq_Seccionador.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Eq_Seccionador, "Cadastro")
        Me.Btn_Cadastro_Tipo_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Tipo_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Eq_Seccionador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Eq_Seccionador.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Eq_Seccionador.Name = "Btn_Localiza_Tipo_Eq_Seccionador"
        Me.Btn_Localiza_Tipo_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Eq_Seccionador.TabIndex = 2
        Me.Btn_Localiza_Tipo_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Eq_Seccionador, "Localiza")
        Me.Btn_Localiza_Tipo_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Un_Seccionador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Un_Seccionador.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Un_Seccionador.Name = "Btn_Reg_Ult_Un_Seccionador"
        Me.Btn_Reg_Ult_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Un_Seccionador.TabIndex = 16
        Me.Btn_Reg_Ult_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Un_Seccionador, "Último Registro")
        Me.Btn_Reg_Ult_Un_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Un_Seccionador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Un_Seccionador.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Un_Seccionador.Name = "Btn_Reg_Pri_Un_Seccionador"
        Me.Btn_Reg_Pri_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Un_Seccionador.TabIndex = 13
        Me.Btn_Reg_Pri_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Un_Seccionador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Un_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Un_Seccionador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Un_Seccionador.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Un_Seccionador.Name = "Btn_Reg_Prox_Un_Seccionador"
        Me.Btn_Reg_Prox_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Un_Seccionador.TabIndex = 15
        Me.Btn_Reg_Prox_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Un_Seccionador, "Próximo Registro")
        Me.Btn_Reg_Prox_Un_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Un_Seccionador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Un_Seccionador.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Un_Seccionador.Name = "Btn_Reg_Ant_Un_Seccionador"
        Me.Btn_Reg_Ant_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Un_Seccionador.TabIndex = 14
        Me.Btn_Reg_Ant_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Un_Seccionador, "Registro Anterior")
        Me.Btn_Reg_Ant_Un_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Un_Seccionador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Un_Seccionador.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Un_Seccionador.Name = "Btn_Cadastro_Un_Seccionador"
        Me.Btn_Cadastro_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Un_Seccionador.TabIndex = 17
        Me.Btn_Cadastro_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Un_Seccionador, "Cadastro")
        Me.Btn_Cadastro_Un_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Seccionador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Seccionador.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Un_Seccionador.Name = "Btn_Localiza_Un_Seccionador"
        Me.Btn_Localiza_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Seccionador.TabIndex = 12
        Me.Btn_Localiza_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Seccionador, "Localiza")
        Me.Btn_Localiza_Un_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Name = "Btn_Reg_Ult_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fase_Conexao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Name = "Btn_Reg_Ult_Tipo_Fases_Polos"
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fases_Polos, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Name = "Btn_Reg_Pri_Tipo_Fases_Polos"
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fases_Polos, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Name = "Btn_Reg_Pri_Tipo_Fase_Conexao"
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fase_Conexao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Name = "Btn_Reg_Prox_Tipo_Fases_Polos"
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fases_Polos, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Name = "Btn_Reg_Ant_Tipo_Fases_Polos"
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fases_Polos, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Name = "Btn_Reg_Prox_Tipo_Fase_Conexao"
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fase_Conexao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fases_Polos.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fases_Polos.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Fases_Polos.Name = "Btn_Cadastro_Tipo_Fases_Polos"
        Me.Btn_Cadastro_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fases_Polos.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fases_Polos, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fase_Conexao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fase_Conexao.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Fase_Conexao.Name = "Btn_Localiza_Tipo_Fase_Conexao"
        Me.Btn_Localiza_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabIndex = 12
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fase_Conexao, "Localiza")
        Me.Btn_Localiza_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Name = "Btn_Reg_Ant_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fase_Conexao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fases_Polos.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fases_Polos.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Fases_Polos.Name = "Btn_Localiza_Tipo_Fases_Polos"
        Me.Btn_Localiza_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fases_Polos.TabIndex = 2
        Me.Btn_Localiza_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fases_Polos, "Localiza")
        Me.Btn_Localiza_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Name = "Btn_Cadastro_Tipo_Fase_Conexao"
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fase_Conexao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Posicao_Eq_Seccionador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Posicao_Eq_Seccionador.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Posicao_Eq_Seccionador.Name = "Btn_Reg_Ult_Posicao_Eq_Seccionador"
        Me.Btn_Reg_Ult_Posicao_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Posicao_Eq_Seccionador.TabIndex = 16
        Me.Btn_Reg_Ult_Posicao_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Posicao_Eq_Seccionador, "Último Registro")
        Me.Btn_Reg_Ult_Posicao_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Posicao_Eq_Seccionador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Posicao_Eq_Seccionador.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Posicao_Eq_Seccionador.Name = "Btn_Reg_Pri_Posicao_Eq_Seccionador"
        Me.Btn_Reg_Pri_Posicao_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Posicao_Eq_Seccionador.TabIndex = 13
        Me.Btn_Reg_Pri_Posicao_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Posicao_Eq_Seccionador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Posicao_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Posicao_Eq_Seccionador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Posicao_Eq_Seccionador.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Posicao_Eq_Seccionador.Name = "Btn_Reg_Prox_Posicao_Eq_Seccionador"
        Me.Btn_Reg_Prox_Posicao_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Posicao_Eq_Seccionador.TabIndex = 15
        Me.Btn_Reg_Prox_Posicao_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Posicao_Eq_Seccionador, "Próximo Registro")
        Me.Btn_Reg_Prox_Posicao_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Posicao_Eq_Seccionador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Posicao_Eq_Seccionador.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Posicao_Eq_Seccionador.Name = "Btn_Reg_Ant_Posicao_Eq_Seccionador"
        Me.Btn_Reg_Ant_Posicao_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Posicao_Eq_Seccionador.TabIndex = 14
        Me.Btn_Reg_Ant_Posicao_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Posicao_Eq_Seccionador, "Registro Anterior")
        Me.Btn_Reg_Ant_Posicao_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Posicao_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Posicao_Eq_Seccionador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Posicao_Eq_Seccionador.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Posicao_Eq_Seccionador.Name = "Btn_Cadastro_Posicao_Eq_Seccionador"
        Me.Btn_Cadastro_Posicao_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Posicao_Eq_Seccionador.TabIndex = 17
        Me.Btn_Cadastro_Posicao_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Posicao_Eq_Seccionador, "Cadastro")
        Me.Btn_Cadastro_Posicao_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Situacao_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Eq_Seccionador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Eq_Seccionador.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Situacao_Eq_Seccionador.Name = "Btn_Localiza_Situacao_Eq_Seccionador"
        Me.Btn_Localiza_Situacao_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Eq_Seccionador.TabIndex = 2
        Me.Btn_Localiza_Situacao_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Eq_Seccionador, "Localiza")
        Me.Btn_Localiza_Situacao_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Posicao_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Posicao_Eq_Seccionador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Posicao_Eq_Seccionador.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Posicao_Eq_Seccionador.Name = "Btn_Localiza_Posicao_Eq_Seccionador"
        Me.Btn_Localiza_Posicao_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Posicao_Eq_Seccionador.TabIndex = 12
        Me.Btn_Localiza_Posicao_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Posicao_Eq_Seccionador, "Localiza")
        Me.Btn_Localiza_Posicao_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Situacao_Eq_Seccionador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Situacao_Eq_Seccionador.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Situacao_Eq_Seccionador.Name = "Btn_Reg_Ult_Situacao_Eq_Seccionador"
        Me.Btn_Reg_Ult_Situacao_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Situacao_Eq_Seccionador.TabIndex = 6
        Me.Btn_Reg_Ult_Situacao_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Situacao_Eq_Seccionador, "Último Registro")
        Me.Btn_Reg_Ult_Situacao_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel, "Cadastro")
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Localiza_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.TabIndex = 32
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel, "Localiza")
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Situacao_Eq_Seccionador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Situacao_Eq_Seccionador.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Situacao_Eq_Seccionador.Name = "Btn_Reg_Pri_Situacao_Eq_Seccionador"
        Me.Btn_Reg_Pri_Situacao_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Situacao_Eq_Seccionador.TabIndex = 3
        Me.Btn_Reg_Pri_Situacao_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Situacao_Eq_Seccionador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Situacao_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.Name = "Btn_Reg_Ult_Tipo_Meio_Isolante"
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Meio_Isolante, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Situacao_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Situacao_Eq_Seccionador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Situacao_Eq_Seccionador.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Situacao_Eq_Seccionador.Name = "Btn_Cadastro_Situacao_Eq_Seccionador"
        Me.Btn_Cadastro_Situacao_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Eq_Seccionador.TabIndex = 7
        Me.Btn_Cadastro_Situacao_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Eq_Seccionador, "Cadastro")
        Me.Btn_Cadastro_Situacao_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.Name = "Btn_Reg_Pri_Tipo_Meio_Isolante"
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Meio_Isolante, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.Name = "Btn_Reg_Prox_Tipo_Meio_Isolante"
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Meio_Isolante, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Situacao_Eq_Seccionador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Situacao_Eq_Seccionador.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Situacao_Eq_Seccionador.Name = "Btn_Reg_Prox_Situacao_Eq_Seccionador"
        Me.Btn_Reg_Prox_Situacao_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Situacao_Eq_Seccionador.TabIndex = 5
        Me.Btn_Reg_Prox_Situacao_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Situacao_Eq_Seccionador, "Próximo Registro")
        Me.Btn_Reg_Prox_Situacao_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.Name = "Btn_Reg_Ant_Tipo_Meio_Isolante"
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Meio_Isolante, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Situacao_Eq_Seccionador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Situacao_Eq_Seccionador.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Situacao_Eq_Seccionador.Name = "Btn_Reg_Ant_Situacao_Eq_Seccionador"
        Me.Btn_Reg_Ant_Situacao_Eq_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Situacao_Eq_Seccionador.TabIndex = 4
        Me.Btn_Reg_Ant_Situacao_Eq_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Situacao_Eq_Seccionador, "Registro Anterior")
        Me.Btn_Reg_Ant_Situacao_Eq_Seccionador.UseVisualStyleBackColor = True
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Name = "Btn_Cadastro_Tipo_Meio_Isolante"
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Meio_Isolante.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Meio_Isolante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Meio_Isolante, "Cadastro")
        Me.Btn_Cadastro_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Meio_Isolante.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Meio_Isolante.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Meio_Isolante.Name = "Btn_Localiza_Tipo_Meio_Isolante"
        Me.Btn_Localiza_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Meio_Isolante.TabIndex = 22
        Me.Btn_Localiza_Tipo_Meio_Isolante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Meio_Isolante, "Localiza")
        Me.Btn_Localiza_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Alimentador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Alimentador.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Alimentador.Name = "Btn_Reg_Ult_Alimentador"
        Me.Btn_Reg_Ult_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Alimentador.TabIndex = 36
        Me.Btn_Reg_Ult_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Alimentador, "Último Registro")
        Me.Btn_Reg_Ult_Alimentador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Alimentador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Alimentador.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Alimentador.Name = "Btn_Reg_Pri_Alimentador"
        Me.Btn_Reg_Pri_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Alimentador.TabIndex = 33
        Me.Btn_Reg_Pri_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Alimentador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Alimentador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ult_Fabricante.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Fabricante.Location = New System.Drawing.Point(330, 181)
        Me.Btn_Reg_Ult_Fabricante.Name = "Btn_Reg_Ult_Fabricante"
        Me.Btn_Reg_Ult_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Fabricante.TabIndex = 66
        Me.Btn_Reg_Ult_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Fabricante, "Último Registro")
        Me.Btn_Reg_Ult_Fabricante.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Alimentador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Alimentador.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Alimentador.Name = "Btn_Reg_Prox_Alimentador"
        Me.Btn_Reg_Prox_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Alimentador.TabIndex = 35
        Me.Btn_Reg_Prox_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Alimentador, "Próximo Registro")
        Me.Btn_Reg_Prox_Alimentador.UseVisualStyleBackColor = True
        Me.Btn_Reg_Pri_Fabricante.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Fabricante.Location = New System.Drawing.Point(261, 181)
        Me.Btn_Reg_Pri_Fabricante.Name = "Btn_Reg_Pri_Fabricante"
        Me.Btn_Reg_Pri_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Fabricante.TabIndex = 63
        Me.Btn_Reg_Pri_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Fabricante, "Primeiro Registro")
        Me.Btn_Reg_Pri_Fabricante.UseVisualStyleBackColor = True
        Me.Btn_Reg_Ant_Alimentador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Alimentador.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Alimentador.Name = "Btn_Reg_Ant_Alimentador"
        Me.Btn_Reg_Ant_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Alimentador.TabIndex = 34
        Me.Btn_Reg_Ant_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Alimentador, "Registro Anterior")
        Me.Btn_Reg_Ant_Alimentador.UseVisualStyleBackColor = True
        Me.Btn_Localiza_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Conjunto_Eletrico.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Conjunto_Eletrico.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Conjunto_Eletrico.Name = "Btn_Localiza_Conjunto_Eletrico"
        Me.Btn_Localiza_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Conjunto_Eletrico.TabIndex = 12
        Me.Btn_Localiza_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Conjunto_Eletrico, "Localiza")
        Me.Btn_Localiza_Conjunto_Eletrico.UseVisualStyleBackColor = True
        Me.Btn_Reg_Prox_Fabricante.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Fabricante.Location = New System.Drawing.Point(307, 181)
        Me.Btn_Reg_Prox_Fabricante.Name = "Btn_Reg_Prox_Fabricante"
        Me.Btn_Reg_Prox_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Fabricante.TabIndex = 65
        Me.Btn_Reg_Prox_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Fabricante, "Próximo Registro")
        Me.Btn_Reg_Prox_Fabricante.UseVisualStyleBackColor = True
    End Sub

End Class
