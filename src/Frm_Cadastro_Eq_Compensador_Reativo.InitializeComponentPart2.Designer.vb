Partial Class Frm_Cadastro_Eq_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Btn_Cadastro_Situacao_Eq_Compensador_Reativo.Name = "Btn_Cadastro_Situacao_Eq_Compensador_Reativo"
        Me.Btn_Cadastro_Situacao_Eq_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Eq_Compensador_Reativo.TabIndex = 27
        Me.Btn_Cadastro_Situacao_Eq_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Eq_Compensador_Reativo, "Cadastro")
        Me.Btn_Cadastro_Situacao_Eq_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Situacao_Eq_Compensador_Reativo
        '
        Me.Btn_Localiza_Situacao_Eq_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Eq_Compensador_Reativo.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Eq_Compensador_Reativo.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Situacao_Eq_Compensador_Reativo.Name = "Btn_Localiza_Situacao_Eq_Compensador_Reativo"
        Me.Btn_Localiza_Situacao_Eq_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Eq_Compensador_Reativo.TabIndex = 22
        Me.Btn_Localiza_Situacao_Eq_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Eq_Compensador_Reativo, "Localiza")
        Me.Btn_Localiza_Situacao_Eq_Compensador_Reativo.UseVisualStyleBackColor = True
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
        'Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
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
        'Btn_Reg_Ult_Tipo_Potencia_Reativa
        '
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.Name = "Btn_Reg_Ult_Tipo_Potencia_Reativa"
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Potencia_Reativa, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Potencia_Reativa
        '
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.Name = "Btn_Reg_Pri_Tipo_Potencia_Reativa"
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Potencia_Reativa, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Potencia_Reativa
        '
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.Name = "Btn_Reg_Prox_Tipo_Potencia_Reativa"
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Potencia_Reativa, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Potencia_Reativa
        '
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.Name = "Btn_Reg_Ant_Tipo_Potencia_Reativa"
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Potencia_Reativa, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Potencia_Reativa
        '
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.Name = "Btn_Cadastro_Tipo_Potencia_Reativa"
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Potencia_Reativa, "Cadastro")
        Me.Btn_Cadastro_Tipo_Potencia_Reativa.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Potencia_Reativa
        '
        Me.Btn_Localiza_Tipo_Potencia_Reativa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Potencia_Reativa.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Potencia_Reativa.Name = "Btn_Localiza_Tipo_Potencia_Reativa"
        Me.Btn_Localiza_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Potencia_Reativa.TabIndex = 22
        Me.Btn_Localiza_Tipo_Potencia_Reativa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Potencia_Reativa, "Localiza")
        Me.Btn_Localiza_Tipo_Potencia_Reativa.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Tensao
        '
        Me.Btn_Localiza_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Tensao.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Tensao.Name = "Btn_Localiza_Tipo_Tensao"
        Me.Btn_Localiza_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Tensao.TabIndex = 32
        Me.Btn_Localiza_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Tensao
        '
        Me.Btn_Cadastro_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Tensao.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Tensao.Name = "Btn_Cadastro_Tipo_Tensao"
        Me.Btn_Cadastro_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Tensao.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Tensao
        '
        Me.Btn_Reg_Ant_Tipo_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Tensao.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Tensao.Name = "Btn_Reg_Ant_Tipo_Tensao"
        Me.Btn_Reg_Ant_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Tensao.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Tensao
        '
        Me.Btn_Reg_Prox_Tipo_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Tensao.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Tensao.Name = "Btn_Reg_Prox_Tipo_Tensao"
        Me.Btn_Reg_Prox_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Tensao.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Tensao
        '
        Me.Btn_Reg_Pri_Tipo_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Tensao.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Tensao.Name = "Btn_Reg_Pri_Tipo_Tensao"
        Me.Btn_Reg_Pri_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Tensao.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Tensao
        '
        Me.Btn_Reg_Ult_Tipo_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Tensao.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Tensao.Name = "Btn_Reg_Ult_Tipo_Tensao"
        Me.Btn_Reg_Ult_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Tensao.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Name = "Btn_Reg_Ult_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabIndex = 46
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fase_Conexao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Name = "Btn_Reg_Pri_Tipo_Fase_Conexao"
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabIndex = 43
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fase_Conexao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Name = "Btn_Reg_Prox_Tipo_Fase_Conexao"
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabIndex = 45
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fase_Conexao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Name = "Btn_Reg_Ant_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabIndex = 44
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fase_Conexao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Fase_Conexao
        '
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Name = "Btn_Cadastro_Tipo_Fase_Conexao"
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabIndex = 47
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fase_Conexao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Fase_Conexao
        '
        Me.Btn_Localiza_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fase_Conexao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fase_Conexao.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Tipo_Fase_Conexao.Name = "Btn_Localiza_Tipo_Fase_Conexao"
        Me.Btn_Localiza_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabIndex = 42
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fase_Conexao, "Localiza")
        Me.Btn_Localiza_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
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
        Me.Btn_Reg_Ult_Fabricante.Location = New System.Drawing.Point(330, 180)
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
        Me.Btn_Reg_Pri_Fabricante.Location = New System.Drawing.Point(261, 180)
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
        Me.Btn_Reg_Prox_Fabricante.Location = New System.Drawing.Point(307, 180)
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
        Me.Btn_Reg_Ant_Fabricante.Location = New System.Drawing.Point(284, 180)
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
        Me.Btn_Cadastro_Fabricante.Location = New System.Drawing.Point(353, 180)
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
        Me.Btn_Localiza_Fabricante.Location = New System.Drawing.Point(238, 180)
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
        'Btn_Reg_Ult_Tipo_Eq_Compensador_Reativo
        '
        Me.Btn_Reg_Ult_Tipo_Eq_Compensador_Reativo.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Eq_Compensador_Reativo.Location = New System.Drawing.Point(330, 122)
        Me.Btn_Reg_Ult_Tipo_Eq_Compensador_Reativo.Name = "Btn_Reg_Ult_Tipo_Eq_Compensador_Reativo"
        Me.Btn_Reg_Ult_Tipo_Eq_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Eq_Compensador_Reativo.TabIndex = 46
        Me.Btn_Reg_Ult_Tipo_Eq_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Eq_Compensador_Reativo, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Eq_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Eq_Compensador_Reativo
        '
        Me.Btn_Reg_Pri_Tipo_Eq_Compensador_Reativo.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Eq_Compensador_Reativo.Location = New System.Drawing.Point(261, 122)
        Me.Btn_Reg_Pri_Tipo_Eq_Compensador_Reativo.Name = "Btn_Reg_Pri_Tipo_Eq_Compensador_Reativo"
        Me.Btn_Reg_Pri_Tipo_Eq_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Eq_Compensador_Reativo.TabIndex = 43
        Me.Btn_Reg_Pri_Tipo_Eq_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Eq_Compensador_Reativo, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Eq_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Eq_Compensador_Reativo
        '
        Me.Btn_Reg_Prox_Tipo_Eq_Compensador_Reativo.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Eq_Compensador_Reativo.Location = New System.Drawing.Point(307, 122)
        Me.Btn_Reg_Prox_Tipo_Eq_Compensador_Reativo.Name = "Btn_Reg_Prox_Tipo_Eq_Compensador_Reativo"
        Me.Btn_Reg_Prox_Tipo_Eq_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Eq_Compensador_Reativo.TabIndex = 45
        Me.Btn_Reg_Prox_Tipo_Eq_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Eq_Compensador_Reativo, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Eq_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Eq_Compensador_Reativo
        '
        Me.Btn_Reg_Ant_Tipo_Eq_Compensador_Reativo.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Eq_Compensador_Reativo.Location = New System.Drawing.Point(284, 122)
        Me.Btn_Reg_Ant_Tipo_Eq_Compensador_Reativo.Name = "Btn_Reg_Ant_Tipo_Eq_Compensador_Reativo"
        Me.Btn_Reg_Ant_Tipo_Eq_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Eq_Compensador_Reativo.TabIndex = 44
        Me.Btn_Reg_Ant_Tipo_Eq_Compensador_Reativo.TabStop = False
    End Sub

End Class
