Partial Class Frm_Cadastro_Eq_Medidor
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Btn_Reg_Ant_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fases_Polos, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Enabled = False
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Name = "Btn_Reg_Prox_Tipo_Fase_Conexao"
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fase_Conexao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Fases_Polos
        '
        Me.Btn_Cadastro_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fases_Polos.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fases_Polos.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Fases_Polos.Name = "Btn_Cadastro_Tipo_Fases_Polos"
        Me.Btn_Cadastro_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fases_Polos.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fases_Polos, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Fase_Conexao
        '
        Me.Btn_Localiza_Tipo_Fase_Conexao.Enabled = False
        Me.Btn_Localiza_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fase_Conexao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fase_Conexao.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Fase_Conexao.Name = "Btn_Localiza_Tipo_Fase_Conexao"
        Me.Btn_Localiza_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabIndex = 12
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fase_Conexao, "Localiza")
        Me.Btn_Localiza_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Enabled = False
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Name = "Btn_Reg_Ant_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fase_Conexao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Fases_Polos
        '
        Me.Btn_Localiza_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fases_Polos.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fases_Polos.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Fases_Polos.Name = "Btn_Localiza_Tipo_Fases_Polos"
        Me.Btn_Localiza_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fases_Polos.TabIndex = 2
        Me.Btn_Localiza_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fases_Polos, "Localiza")
        Me.Btn_Localiza_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Fase_Conexao
        '
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Enabled = False
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Name = "Btn_Cadastro_Tipo_Fase_Conexao"
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fase_Conexao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor
        '
        Me.Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor.Name = "Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor"
        Me.Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor.TabIndex = 26
        Me.Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor, "Último Registro")
        Me.Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor
        '
        Me.Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor.Name = "Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor"
        Me.Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor.TabIndex = 23
        Me.Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor, "Primeiro Registro")
        Me.Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor
        '
        Me.Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor.Name = "Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor"
        Me.Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor.TabIndex = 25
        Me.Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor, "Próximo Registro")
        Me.Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor
        '
        Me.Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor.Name = "Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor"
        Me.Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor.TabIndex = 24
        Me.Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor, "Registro Anterior")
        Me.Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Grandeza_Medida_Eq_Medidor
        '
        Me.Btn_Cadastro_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Grandeza_Medida_Eq_Medidor.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Grandeza_Medida_Eq_Medidor.Name = "Btn_Cadastro_Grandeza_Medida_Eq_Medidor"
        Me.Btn_Cadastro_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Grandeza_Medida_Eq_Medidor.TabIndex = 27
        Me.Btn_Cadastro_Grandeza_Medida_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Grandeza_Medida_Eq_Medidor, "Cadastro")
        Me.Btn_Cadastro_Grandeza_Medida_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Grandeza_Medida_Eq_Medidor
        '
        Me.Btn_Localiza_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Grandeza_Medida_Eq_Medidor.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Grandeza_Medida_Eq_Medidor.Name = "Btn_Localiza_Grandeza_Medida_Eq_Medidor"
        Me.Btn_Localiza_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Grandeza_Medida_Eq_Medidor.TabIndex = 22
        Me.Btn_Localiza_Grandeza_Medida_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Grandeza_Medida_Eq_Medidor, "Localiza")
        Me.Btn_Localiza_Grandeza_Medida_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Modulo_Corte_Eq_Medidor
        '
        Me.Btn_Reg_Ult_Modulo_Corte_Eq_Medidor.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Modulo_Corte_Eq_Medidor.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Modulo_Corte_Eq_Medidor.Name = "Btn_Reg_Ult_Modulo_Corte_Eq_Medidor"
        Me.Btn_Reg_Ult_Modulo_Corte_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Modulo_Corte_Eq_Medidor.TabIndex = 36
        Me.Btn_Reg_Ult_Modulo_Corte_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Modulo_Corte_Eq_Medidor, "Último Registro")
        Me.Btn_Reg_Ult_Modulo_Corte_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Modulo_Corte_Eq_Medidor
        '
        Me.Btn_Reg_Pri_Modulo_Corte_Eq_Medidor.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Modulo_Corte_Eq_Medidor.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Modulo_Corte_Eq_Medidor.Name = "Btn_Reg_Pri_Modulo_Corte_Eq_Medidor"
        Me.Btn_Reg_Pri_Modulo_Corte_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Modulo_Corte_Eq_Medidor.TabIndex = 33
        Me.Btn_Reg_Pri_Modulo_Corte_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Modulo_Corte_Eq_Medidor, "Primeiro Registro")
        Me.Btn_Reg_Pri_Modulo_Corte_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Modulo_Corte_Eq_Medidor
        '
        Me.Btn_Reg_Prox_Modulo_Corte_Eq_Medidor.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Modulo_Corte_Eq_Medidor.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Modulo_Corte_Eq_Medidor.Name = "Btn_Reg_Prox_Modulo_Corte_Eq_Medidor"
        Me.Btn_Reg_Prox_Modulo_Corte_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Modulo_Corte_Eq_Medidor.TabIndex = 35
        Me.Btn_Reg_Prox_Modulo_Corte_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Modulo_Corte_Eq_Medidor, "Próximo Registro")
        Me.Btn_Reg_Prox_Modulo_Corte_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Modulo_Corte_Eq_Medidor
        '
        Me.Btn_Reg_Ant_Modulo_Corte_Eq_Medidor.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Modulo_Corte_Eq_Medidor.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Modulo_Corte_Eq_Medidor.Name = "Btn_Reg_Ant_Modulo_Corte_Eq_Medidor"
        Me.Btn_Reg_Ant_Modulo_Corte_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Modulo_Corte_Eq_Medidor.TabIndex = 34
        Me.Btn_Reg_Ant_Modulo_Corte_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Modulo_Corte_Eq_Medidor, "Registro Anterior")
        Me.Btn_Reg_Ant_Modulo_Corte_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Modulo_Corte_Eq_Medidor
        '
        Me.Btn_Cadastro_Modulo_Corte_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Modulo_Corte_Eq_Medidor.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Modulo_Corte_Eq_Medidor.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Modulo_Corte_Eq_Medidor.Name = "Btn_Cadastro_Modulo_Corte_Eq_Medidor"
        Me.Btn_Cadastro_Modulo_Corte_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Modulo_Corte_Eq_Medidor.TabIndex = 37
        Me.Btn_Cadastro_Modulo_Corte_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Modulo_Corte_Eq_Medidor, "Cadastro")
        Me.Btn_Cadastro_Modulo_Corte_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Modulo_Corte_Eq_Medidor
        '
        Me.Btn_Localiza_Modulo_Corte_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Modulo_Corte_Eq_Medidor.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Modulo_Corte_Eq_Medidor.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Modulo_Corte_Eq_Medidor.Name = "Btn_Localiza_Modulo_Corte_Eq_Medidor"
        Me.Btn_Localiza_Modulo_Corte_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Modulo_Corte_Eq_Medidor.TabIndex = 32
        Me.Btn_Localiza_Modulo_Corte_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Modulo_Corte_Eq_Medidor, "Localiza")
        Me.Btn_Localiza_Modulo_Corte_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Modulo_Display_Eq_Medidor
        '
        Me.Btn_Reg_Ult_Modulo_Display_Eq_Medidor.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Modulo_Display_Eq_Medidor.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Modulo_Display_Eq_Medidor.Name = "Btn_Reg_Ult_Modulo_Display_Eq_Medidor"
        Me.Btn_Reg_Ult_Modulo_Display_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Modulo_Display_Eq_Medidor.TabIndex = 46
        Me.Btn_Reg_Ult_Modulo_Display_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Modulo_Display_Eq_Medidor, "Último Registro")
        Me.Btn_Reg_Ult_Modulo_Display_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Modulo_Display_Eq_Medidor
        '
        Me.Btn_Reg_Pri_Modulo_Display_Eq_Medidor.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Modulo_Display_Eq_Medidor.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Modulo_Display_Eq_Medidor.Name = "Btn_Reg_Pri_Modulo_Display_Eq_Medidor"
        Me.Btn_Reg_Pri_Modulo_Display_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Modulo_Display_Eq_Medidor.TabIndex = 43
        Me.Btn_Reg_Pri_Modulo_Display_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Modulo_Display_Eq_Medidor, "Primeiro Registro")
        Me.Btn_Reg_Pri_Modulo_Display_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Modulo_Display_Eq_Medidor
        '
        Me.Btn_Reg_Prox_Modulo_Display_Eq_Medidor.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Modulo_Display_Eq_Medidor.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Modulo_Display_Eq_Medidor.Name = "Btn_Reg_Prox_Modulo_Display_Eq_Medidor"
        Me.Btn_Reg_Prox_Modulo_Display_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Modulo_Display_Eq_Medidor.TabIndex = 45
        Me.Btn_Reg_Prox_Modulo_Display_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Modulo_Display_Eq_Medidor, "Próximo Registro")
        Me.Btn_Reg_Prox_Modulo_Display_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Modulo_Display_Eq_Medidor
        '
        Me.Btn_Reg_Ant_Modulo_Display_Eq_Medidor.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Modulo_Display_Eq_Medidor.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Modulo_Display_Eq_Medidor.Name = "Btn_Reg_Ant_Modulo_Display_Eq_Medidor"
        Me.Btn_Reg_Ant_Modulo_Display_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Modulo_Display_Eq_Medidor.TabIndex = 44
        Me.Btn_Reg_Ant_Modulo_Display_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Modulo_Display_Eq_Medidor, "Registro Anterior")
        Me.Btn_Reg_Ant_Modulo_Display_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Modulo_Display_Eq_Medidor
        '
        Me.Btn_Cadastro_Modulo_Display_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Modulo_Display_Eq_Medidor.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Modulo_Display_Eq_Medidor.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Modulo_Display_Eq_Medidor.Name = "Btn_Cadastro_Modulo_Display_Eq_Medidor"
        Me.Btn_Cadastro_Modulo_Display_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Modulo_Display_Eq_Medidor.TabIndex = 47
        Me.Btn_Cadastro_Modulo_Display_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Modulo_Display_Eq_Medidor, "Cadastro")
        Me.Btn_Cadastro_Modulo_Display_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Modulo_Display_Eq_Medidor
        '
        Me.Btn_Localiza_Modulo_Display_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Modulo_Display_Eq_Medidor.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Modulo_Display_Eq_Medidor.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Modulo_Display_Eq_Medidor.Name = "Btn_Localiza_Modulo_Display_Eq_Medidor"
        Me.Btn_Localiza_Modulo_Display_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Modulo_Display_Eq_Medidor.TabIndex = 42
        Me.Btn_Localiza_Modulo_Display_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Modulo_Display_Eq_Medidor, "Localiza")
        Me.Btn_Localiza_Modulo_Display_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor
        '
        Me.Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor.Name = "Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor"
        Me.Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor.TabIndex = 56
        Me.Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor
        '
        Me.Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor.Name = "Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor"
        Me.Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor.TabIndex = 53
        Me.Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor
        '
        Me.Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor.Name = "Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor"
        Me.Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor.TabIndex = 55
        Me.Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor
        '
        Me.Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor.Name = "Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor"
        Me.Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor.TabIndex = 54
        Me.Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor
        '
        Me.Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor.Name = "Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor"
        Me.Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor.TabIndex = 57
        Me.Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor, "Cadastro")
        Me.Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Comunicacao_Eq_Medidor
        '
        Me.Btn_Localiza_Tipo_Comunicacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Comunicacao_Eq_Medidor.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Comunicacao_Eq_Medidor.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Tipo_Comunicacao_Eq_Medidor.Name = "Btn_Localiza_Tipo_Comunicacao_Eq_Medidor"
        Me.Btn_Localiza_Tipo_Comunicacao_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Comunicacao_Eq_Medidor.TabIndex = 52
        Me.Btn_Localiza_Tipo_Comunicacao_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Comunicacao_Eq_Medidor, "Localiza")
        Me.Btn_Localiza_Tipo_Comunicacao_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Situacao_Eq_Medidor
        '
        Me.Btn_Localiza_Situacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Eq_Medidor.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Eq_Medidor.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Situacao_Eq_Medidor.Name = "Btn_Localiza_Situacao_Eq_Medidor"
        Me.Btn_Localiza_Situacao_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Eq_Medidor.TabIndex = 2
        Me.Btn_Localiza_Situacao_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Eq_Medidor, "Localiza")
        Me.Btn_Localiza_Situacao_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Situacao_Eq_Medidor
        '
        Me.Btn_Cadastro_Situacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Situacao_Eq_Medidor.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Situacao_Eq_Medidor.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Situacao_Eq_Medidor.Name = "Btn_Cadastro_Situacao_Eq_Medidor"
        Me.Btn_Cadastro_Situacao_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Eq_Medidor.TabIndex = 7
        Me.Btn_Cadastro_Situacao_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Eq_Medidor, "Cadastro")
        Me.Btn_Cadastro_Situacao_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Situacao_Eq_Medidor
        '
        Me.Btn_Reg_Ant_Situacao_Eq_Medidor.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Situacao_Eq_Medidor.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Situacao_Eq_Medidor.Name = "Btn_Reg_Ant_Situacao_Eq_Medidor"
        Me.Btn_Reg_Ant_Situacao_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Situacao_Eq_Medidor.TabIndex = 4
        Me.Btn_Reg_Ant_Situacao_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Situacao_Eq_Medidor, "Registro Anterior")
        Me.Btn_Reg_Ant_Situacao_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Situacao_Eq_Medidor
        '
        Me.Btn_Reg_Prox_Situacao_Eq_Medidor.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Situacao_Eq_Medidor.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Situacao_Eq_Medidor.Name = "Btn_Reg_Prox_Situacao_Eq_Medidor"
        Me.Btn_Reg_Prox_Situacao_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Situacao_Eq_Medidor.TabIndex = 5
        Me.Btn_Reg_Prox_Situacao_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Situacao_Eq_Medidor, "Próximo Registro")
        Me.Btn_Reg_Prox_Situacao_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Situacao_Eq_Medidor
        '
        Me.Btn_Reg_Ult_Situacao_Eq_Medidor.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Situacao_Eq_Medidor.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Situacao_Eq_Medidor.Name = "Btn_Reg_Ult_Situacao_Eq_Medidor"
        Me.Btn_Reg_Ult_Situacao_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Situacao_Eq_Medidor.TabIndex = 6
        Me.Btn_Reg_Ult_Situacao_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Situacao_Eq_Medidor, "Último Registro")
        Me.Btn_Reg_Ult_Situacao_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Situacao_Eq_Medidor
        '
        Me.Btn_Reg_Pri_Situacao_Eq_Medidor.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Situacao_Eq_Medidor.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Situacao_Eq_Medidor.Name = "Btn_Reg_Pri_Situacao_Eq_Medidor"
        Me.Btn_Reg_Pri_Situacao_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Situacao_Eq_Medidor.TabIndex = 3
        Me.Btn_Reg_Pri_Situacao_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Situacao_Eq_Medidor, "Primeiro Registro")
        Me.Btn_Reg_Pri_Situacao_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Instalacao
        '
        Me.Btn_Reg_Ult_Tipo_Instalacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Instalacao.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Instalacao.Name = "Btn_Reg_Ult_Tipo_Instalacao"
        Me.Btn_Reg_Ult_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Instalacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Instalacao
        '
        Me.Btn_Reg_Pri_Tipo_Instalacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Instalacao.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Instalacao.Name = "Btn_Reg_Pri_Tipo_Instalacao"
        Me.Btn_Reg_Pri_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Instalacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Instalacao
        '
        Me.Btn_Reg_Prox_Tipo_Instalacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Instalacao.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Instalacao.Name = "Btn_Reg_Prox_Tipo_Instalacao"
        Me.Btn_Reg_Prox_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Instalacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Instalacao
        '
        Me.Btn_Reg_Ant_Tipo_Instalacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Instalacao.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Instalacao.Name = "Btn_Reg_Ant_Tipo_Instalacao"
        Me.Btn_Reg_Ant_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Instalacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Instalacao
        '
        Me.Btn_Cadastro_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Instalacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Instalacao.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Instalacao.Name = "Btn_Cadastro_Tipo_Instalacao"
        Me.Btn_Cadastro_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Instalacao.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Instalacao, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Instalacao
        '
        Me.Btn_Localiza_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Instalacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Instalacao.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Instalacao.Name = "Btn_Localiza_Tipo_Instalacao"
        Me.Btn_Localiza_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Instalacao.TabIndex = 12
        Me.Btn_Localiza_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Instalacao, "Localiza")
        Me.Btn_Localiza_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Fabricante
        '
        Me.Btn_Reg_Ult_Fabricante.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Fabricante.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Fabricante.Name = "Btn_Reg_Ult_Fabricante"
        Me.Btn_Reg_Ult_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Fabricante.TabIndex = 6
        Me.Btn_Reg_Ult_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Fabricante, "Último Registro")
        Me.Btn_Reg_Ult_Fabricante.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Fabricante
        '
        Me.Btn_Reg_Pri_Fabricante.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Fabricante.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Fabricante.Name = "Btn_Reg_Pri_Fabricante"
        Me.Btn_Reg_Pri_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Fabricante.TabIndex = 3
        Me.Btn_Reg_Pri_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Fabricante, "Primeiro Registro")
        Me.Btn_Reg_Pri_Fabricante.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Fabricante
        '
        Me.Btn_Reg_Prox_Fabricante.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Fabricante.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Fabricante.Name = "Btn_Reg_Prox_Fabricante"
        Me.Btn_Reg_Prox_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Fabricante.TabIndex = 5
        Me.Btn_Reg_Prox_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Fabricante, "Próximo Registro")
        Me.Btn_Reg_Prox_Fabricante.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Fabricante
        '
        Me.Btn_Reg_Ant_Fabricante.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Fabricante.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Fabricante.Name = "Btn_Reg_Ant_Fabricante"
        Me.Btn_Reg_Ant_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Fabricante.TabIndex = 4
        Me.Btn_Reg_Ant_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Fabricante, "Registro Anterior")
        Me.Btn_Reg_Ant_Fabricante.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Fabricante
        '
        Me.Btn_Cadastro_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Fabricante.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Fabricante.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Fabricante.Name = "Btn_Cadastro_Fabricante"
        Me.Btn_Cadastro_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Fabricante.TabIndex = 7
        Me.Btn_Cadastro_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Fabricante, "Cadastro")
        Me.Btn_Cadastro_Fabricante.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Fabricante
        '
        Me.Btn_Localiza_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Fabricante.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Fabricante.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Fabricante.Name = "Btn_Localiza_Fabricante"
        Me.Btn_Localiza_Fabricante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Fabricante.TabIndex = 2
        Me.Btn_Localiza_Fabricante.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Fabricante, "Localiza")
        Me.Btn_Localiza_Fabricante.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Proprietario
        '
        Me.Btn_Reg_Ult_Proprietario.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Proprietario.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Proprietario.Name = "Btn_Reg_Ult_Proprietario"
        Me.Btn_Reg_Ult_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Proprietario.TabIndex = 36
        Me.Btn_Reg_Ult_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Proprietario, "Último Registro")
        Me.Btn_Reg_Ult_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Proprietario
        '
        Me.Btn_Reg_Pri_Proprietario.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Proprietario.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Proprietario.Name = "Btn_Reg_Pri_Proprietario"
        Me.Btn_Reg_Pri_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Proprietario.TabIndex = 33
        Me.Btn_Reg_Pri_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Proprietario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Proprietario
        '
        Me.Btn_Reg_Prox_Proprietario.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Proprietario.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Proprietario.Name = "Btn_Reg_Prox_Proprietario"
        Me.Btn_Reg_Prox_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Proprietario.TabIndex = 35
        Me.Btn_Reg_Prox_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Proprietario, "Próximo Registro")
        Me.Btn_Reg_Prox_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Proprietario
        '
        Me.Btn_Reg_Ant_Proprietario.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Proprietario.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Proprietario.Name = "Btn_Reg_Ant_Proprietario"
        Me.Btn_Reg_Ant_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Proprietario.TabIndex = 34
        Me.Btn_Reg_Ant_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Proprietario, "Registro Anterior")
        Me.Btn_Reg_Ant_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Proprietario
        '
        Me.Btn_Cadastro_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Proprietario.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Proprietario.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Proprietario.Name = "Btn_Cadastro_Proprietario"
        Me.Btn_Cadastro_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Proprietario.TabIndex = 37
        Me.Btn_Cadastro_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Proprietario, "Cadastro")
        Me.Btn_Cadastro_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Proprietario
        '
        Me.Btn_Localiza_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Proprietario.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Proprietario.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Proprietario.Name = "Btn_Localiza_Proprietario"
        Me.Btn_Localiza_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Proprietario.TabIndex = 32
        Me.Btn_Localiza_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Proprietario, "Localiza")
        Me.Btn_Localiza_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Material_Almox
        '
        Me.Btn_Reg_Ult_Material_Almox.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Material_Almox.Location = New System.Drawing.Point(328, 152)
        Me.Btn_Reg_Ult_Material_Almox.Name = "Btn_Reg_Ult_Material_Almox"
        Me.Btn_Reg_Ult_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Material_Almox.TabIndex = 56
        Me.Btn_Reg_Ult_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Material_Almox, "Último Registro do Material no Almox")
        Me.Btn_Reg_Ult_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Material_Almox
        '
        Me.Btn_Reg_Pri_Material_Almox.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Material_Almox.Location = New System.Drawing.Point(259, 152)
        Me.Btn_Reg_Pri_Material_Almox.Name = "Btn_Reg_Pri_Material_Almox"
        Me.Btn_Reg_Pri_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Material_Almox.TabIndex = 53
        Me.Btn_Reg_Pri_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Material_Almox, "Primeiro Registro do Material no Almox")
        Me.Btn_Reg_Pri_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Material_Almox
        '
        Me.Btn_Reg_Prox_Material_Almox.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Material_Almox.Location = New System.Drawing.Point(305, 152)
        Me.Btn_Reg_Prox_Material_Almox.Name = "Btn_Reg_Prox_Material_Almox"
        Me.Btn_Reg_Prox_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Material_Almox.TabIndex = 55
        Me.Btn_Reg_Prox_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Material_Almox, "Próximo Registro do Material no Almox")
        Me.Btn_Reg_Prox_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Material_Almox
        '
        Me.Btn_Reg_Ant_Material_Almox.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Material_Almox.Location = New System.Drawing.Point(282, 152)
        Me.Btn_Reg_Ant_Material_Almox.Name = "Btn_Reg_Ant_Material_Almox"
        Me.Btn_Reg_Ant_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Material_Almox.TabIndex = 54
        Me.Btn_Reg_Ant_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Material_Almox, "Registro Anterior do Material no Almox")
        Me.Btn_Reg_Ant_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Material_Almox
        '
        Me.Btn_Localiza_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Material_Almox.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Material_Almox.Location = New System.Drawing.Point(236, 152)
        Me.Btn_Localiza_Material_Almox.Name = "Btn_Localiza_Material_Almox"
        Me.Btn_Localiza_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Material_Almox.TabIndex = 52
        Me.Btn_Localiza_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Material_Almox, "Localiza o Material no Almox")
        Me.Btn_Localiza_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Alimentador
        '
        Me.Btn_Localiza_Alimentador.Enabled = False
        Me.Btn_Localiza_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Alimentador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Alimentador.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Alimentador.Name = "Btn_Localiza_Alimentador"
        Me.Btn_Localiza_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Alimentador.TabIndex = 22
        Me.Btn_Localiza_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Alimentador, "Localiza")
        Me.Btn_Localiza_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Alimentador
        '
        Me.Btn_Reg_Pri_Alimentador.Enabled = False
        Me.Btn_Reg_Pri_Alimentador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Alimentador.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Alimentador.Name = "Btn_Reg_Pri_Alimentador"
        Me.Btn_Reg_Pri_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Alimentador.TabIndex = 23
        Me.Btn_Reg_Pri_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Alimentador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Alimentador
        '
        Me.Btn_Reg_Ant_Alimentador.Enabled = False
        Me.Btn_Reg_Ant_Alimentador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Alimentador.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Alimentador.Name = "Btn_Reg_Ant_Alimentador"
        Me.Btn_Reg_Ant_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Alimentador.TabIndex = 24
        Me.Btn_Reg_Ant_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Alimentador, "Registro Anterior")
        Me.Btn_Reg_Ant_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Alimentador
        '
        Me.Btn_Reg_Prox_Alimentador.Enabled = False
        Me.Btn_Reg_Prox_Alimentador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Alimentador.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Alimentador.Name = "Btn_Reg_Prox_Alimentador"
        Me.Btn_Reg_Prox_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Alimentador.TabIndex = 25
        Me.Btn_Reg_Prox_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Alimentador, "Próximo Registro")
        Me.Btn_Reg_Prox_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Alimentador
        '
        Me.Btn_Reg_Ult_Alimentador.Enabled = False
        Me.Btn_Reg_Ult_Alimentador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Alimentador.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Alimentador.Name = "Btn_Reg_Ult_Alimentador"
        Me.Btn_Reg_Ult_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Alimentador.TabIndex = 26
        Me.Btn_Reg_Ult_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Alimentador, "Último Registro")
        Me.Btn_Reg_Ult_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Alimentador
        '
        Me.Btn_Cadastro_Alimentador.Enabled = False
        Me.Btn_Cadastro_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Alimentador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Alimentador.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Alimentador.Name = "Btn_Cadastro_Alimentador"
        Me.Btn_Cadastro_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Alimentador.TabIndex = 27
        Me.Btn_Cadastro_Alimentador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Alimentador, "Cadastro")
        Me.Btn_Cadastro_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Conjunto_Eletrico
        '
        Me.Btn_Localiza_Conjunto_Eletrico.Enabled = False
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
        'Btn_Reg_Pri_Conjunto_Eletrico
        '
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Enabled = False
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Name = "Btn_Reg_Pri_Conjunto_Eletrico"
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabIndex = 3
    End Sub

End Class
