Partial Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Btn_Reg_Prox_Tipo_Bypass
        '
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Tipo_Bypass, "Próximo Registro ")
        Me.Btn_Reg_Prox_Tipo_Bypass.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Bypass
        '
        Me.Btn_Reg_Ant_Tipo_Bypass.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Bypass.Location = New System.Drawing.Point(284, 181)
        Me.Btn_Reg_Ant_Tipo_Bypass.Name = "Btn_Reg_Ant_Tipo_Bypass"
        Me.Btn_Reg_Ant_Tipo_Bypass.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Bypass.TabIndex = 64
        Me.Btn_Reg_Ant_Tipo_Bypass.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Bypass, "Registro Anterior ")
        Me.Btn_Reg_Ant_Tipo_Bypass.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Bypass
        '
        Me.Btn_Cadastro_Tipo_Bypass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Bypass.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Bypass.Location = New System.Drawing.Point(353, 181)
        Me.Btn_Cadastro_Tipo_Bypass.Name = "Btn_Cadastro_Tipo_Bypass"
        Me.Btn_Cadastro_Tipo_Bypass.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Bypass.TabIndex = 67
        Me.Btn_Cadastro_Tipo_Bypass.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Bypass, "Chama Cadastro ")
        Me.Btn_Cadastro_Tipo_Bypass.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Bypass
        '
        Me.Btn_Localiza_Tipo_Bypass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Bypass.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Bypass.Location = New System.Drawing.Point(238, 181)
        Me.Btn_Localiza_Tipo_Bypass.Name = "Btn_Localiza_Tipo_Bypass"
        Me.Btn_Localiza_Tipo_Bypass.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Bypass.TabIndex = 62
        Me.Btn_Localiza_Tipo_Bypass.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Bypass, "Localiza ")
        Me.Btn_Localiza_Tipo_Bypass.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Name = "Btn_Reg_Ult_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabIndex = 56
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fase_Conexao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Name = "Btn_Reg_Pri_Tipo_Fase_Conexao"
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabIndex = 53
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fase_Conexao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Name = "Btn_Reg_Prox_Tipo_Fase_Conexao"
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabIndex = 55
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fase_Conexao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Name = "Btn_Reg_Ant_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabIndex = 54
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fase_Conexao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Fase_Conexao
        '
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Name = "Btn_Cadastro_Tipo_Fase_Conexao"
        Me.Btn_Cadastro_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabIndex = 57
        Me.Btn_Cadastro_Tipo_Fase_Conexao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fase_Conexao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Fase_Conexao
        '
        Me.Btn_Localiza_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fase_Conexao.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fase_Conexao.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Tipo_Fase_Conexao.Name = "Btn_Localiza_Tipo_Fase_Conexao"
        Me.Btn_Localiza_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabIndex = 52
        Me.Btn_Localiza_Tipo_Fase_Conexao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fase_Conexao, "Localiza")
        Me.Btn_Localiza_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Interrupcao_Assimetrica
        '
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.Name = "Btn_Reg_Ult_Interrupcao_Assimetrica"
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.TabIndex = 46
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Interrupcao_Assimetrica, "Último Registro")
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Interrupcao_Assimetrica
        '
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.Name = "Btn_Reg_Pri_Interrupcao_Assimetrica"
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.TabIndex = 43
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Interrupcao_Assimetrica, "Primeiro Registro")
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Interrupcao_Assimetrica
        '
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.Name = "Btn_Reg_Prox_Interrupcao_Assimetrica"
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.TabIndex = 45
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Interrupcao_Assimetrica, "Próximo Registro")
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Interrupcao_Assimetrica
        '
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.Name = "Btn_Reg_Ant_Interrupcao_Assimetrica"
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.TabIndex = 44
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Interrupcao_Assimetrica, "Registro Anterior")
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Interrupcao_Assimetrica
        '
        Me.Btn_Cadastro_Interrupcao_Assimetrica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Interrupcao_Assimetrica.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Interrupcao_Assimetrica.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Interrupcao_Assimetrica.Name = "Btn_Cadastro_Interrupcao_Assimetrica"
        Me.Btn_Cadastro_Interrupcao_Assimetrica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Interrupcao_Assimetrica.TabIndex = 47
        Me.Btn_Cadastro_Interrupcao_Assimetrica.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Interrupcao_Assimetrica, "Cadastro")
        Me.Btn_Cadastro_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Interrupcao_Assimetrica
        '
        Me.Btn_Localiza_Interrupcao_Assimetrica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Interrupcao_Assimetrica.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Interrupcao_Assimetrica.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Interrupcao_Assimetrica.Name = "Btn_Localiza_Interrupcao_Assimetrica"
        Me.Btn_Localiza_Interrupcao_Assimetrica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Interrupcao_Assimetrica.TabIndex = 42
        Me.Btn_Localiza_Interrupcao_Assimetrica.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Interrupcao_Assimetrica, "Localiza")
        Me.Btn_Localiza_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Corrente
        '
        Me.Btn_Reg_Ult_Tipo_Corrente.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Corrente.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Corrente.Name = "Btn_Reg_Ult_Tipo_Corrente"
        Me.Btn_Reg_Ult_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Corrente.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Corrente.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Corrente, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Corrente
        '
        Me.Btn_Reg_Pri_Tipo_Corrente.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Corrente.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Corrente.Name = "Btn_Reg_Pri_Tipo_Corrente"
        Me.Btn_Reg_Pri_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Corrente.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Corrente.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Corrente, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Corrente
        '
        Me.Btn_Reg_Prox_Tipo_Corrente.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Corrente.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Corrente.Name = "Btn_Reg_Prox_Tipo_Corrente"
        Me.Btn_Reg_Prox_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Corrente.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Corrente.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Corrente, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Corrente
        '
        Me.Btn_Reg_Ant_Tipo_Corrente.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Corrente.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Corrente.Name = "Btn_Reg_Ant_Tipo_Corrente"
        Me.Btn_Reg_Ant_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Corrente.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Corrente.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Corrente, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Corrente
        '
        Me.Btn_Cadastro_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Corrente.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Corrente.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Corrente.Name = "Btn_Cadastro_Tipo_Corrente"
        Me.Btn_Cadastro_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Corrente.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Corrente.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Corrente, "Cadastro")
        Me.Btn_Cadastro_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Corrente
        '
        Me.Btn_Localiza_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Corrente.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Corrente.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Corrente.Name = "Btn_Localiza_Tipo_Corrente"
        Me.Btn_Localiza_Tipo_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Corrente.TabIndex = 32
        Me.Btn_Localiza_Tipo_Corrente.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Corrente, "Localiza")
        Me.Btn_Localiza_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel, "Cadastro")
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Name = "Btn_Localiza_Tipo_Capacidade_Elo_Fusivel"
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.TabIndex = 22
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel, "Localiza")
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Meio_Isolante
        '
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.Name = "Btn_Reg_Ult_Tipo_Meio_Isolante"
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Meio_Isolante, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Meio_Isolante
        '
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.Name = "Btn_Reg_Pri_Tipo_Meio_Isolante"
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Meio_Isolante, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Meio_Isolante
        '
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.Name = "Btn_Reg_Prox_Tipo_Meio_Isolante"
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Meio_Isolante, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Meio_Isolante
        '
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.Name = "Btn_Reg_Ant_Tipo_Meio_Isolante"
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Meio_Isolante, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Meio_Isolante
        '
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Name = "Btn_Cadastro_Tipo_Meio_Isolante"
        Me.Btn_Cadastro_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Meio_Isolante.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Meio_Isolante.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Meio_Isolante, "Cadastro")
        Me.Btn_Cadastro_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Meio_Isolante
        '
        Me.Btn_Localiza_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Meio_Isolante.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Meio_Isolante.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Meio_Isolante.Name = "Btn_Localiza_Tipo_Meio_Isolante"
        Me.Btn_Localiza_Tipo_Meio_Isolante.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Meio_Isolante.TabIndex = 12
        Me.Btn_Localiza_Tipo_Meio_Isolante.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Meio_Isolante, "Localiza")
        Me.Btn_Localiza_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Name = "Btn_Reg_Ult_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Classe_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Name = "Btn_Reg_Pri_Tipo_Classe_Tensao"
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Classe_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Name = "Btn_Reg_Prox_Tipo_Classe_Tensao"
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Classe_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Name = "Btn_Reg_Ant_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Classe_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Classe_Tensao
        '
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Name = "Btn_Cadastro_Tipo_Classe_Tensao"
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Classe_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Classe_Tensao
        '
        Me.Btn_Localiza_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Classe_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Classe_Tensao.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Classe_Tensao.Name = "Btn_Localiza_Tipo_Classe_Tensao"
        Me.Btn_Localiza_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabIndex = 2
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Classe_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Un_Transformador
        '
        Me.Btn_Reg_Ult_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Un_Transformador.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Un_Transformador.Name = "Btn_Reg_Ult_Un_Transformador"
        Me.Btn_Reg_Ult_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Un_Transformador.TabIndex = 36
        Me.Btn_Reg_Ult_Un_Transformador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Un_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Un_Transformador
        '
        Me.Btn_Reg_Pri_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Un_Transformador.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Un_Transformador.Name = "Btn_Reg_Pri_Un_Transformador"
        Me.Btn_Reg_Pri_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Un_Transformador.TabIndex = 33
        Me.Btn_Reg_Pri_Un_Transformador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Un_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Un_Transformador
        '
        Me.Btn_Reg_Prox_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Un_Transformador.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Un_Transformador.Name = "Btn_Reg_Prox_Un_Transformador"
        Me.Btn_Reg_Prox_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Un_Transformador.TabIndex = 35
        Me.Btn_Reg_Prox_Un_Transformador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Un_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Un_Transformador
        '
        Me.Btn_Reg_Ant_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Un_Transformador.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Un_Transformador.Name = "Btn_Reg_Ant_Un_Transformador"
        Me.Btn_Reg_Ant_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Un_Transformador.TabIndex = 34
        Me.Btn_Reg_Ant_Un_Transformador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Un_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Un_Transformador
        '
        Me.Btn_Cadastro_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Un_Transformador.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Un_Transformador.Name = "Btn_Cadastro_Un_Transformador"
        Me.Btn_Cadastro_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Un_Transformador.TabIndex = 37
        Me.Btn_Cadastro_Un_Transformador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Un_Transformador, "Chama Cadastro")
        Me.Btn_Cadastro_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Un_Transformador
        '
        Me.Btn_Localiza_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Transformador.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Un_Transformador.Name = "Btn_Localiza_Un_Transformador"
        Me.Btn_Localiza_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Transformador.TabIndex = 32
        Me.Btn_Localiza_Un_Transformador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Transformador, "Localiza")
        Me.Btn_Localiza_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Alimentador
        '
        Me.Btn_Reg_Ult_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Alimentador.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Alimentador.Name = "Btn_Reg_Ult_Alimentador"
        Me.Btn_Reg_Ult_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Alimentador.TabIndex = 26
        Me.Btn_Reg_Ult_Alimentador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Alimentador, "Último Registro")
        Me.Btn_Reg_Ult_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Alimentador
        '
        Me.Btn_Reg_Pri_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Alimentador.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Alimentador.Name = "Btn_Reg_Pri_Alimentador"
        Me.Btn_Reg_Pri_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Alimentador.TabIndex = 23
        Me.Btn_Reg_Pri_Alimentador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Alimentador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Regiao
        '
        Me.Btn_Reg_Ult_Regiao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Regiao.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Regiao.Name = "Btn_Reg_Ult_Regiao"
        Me.Btn_Reg_Ult_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Regiao.TabIndex = 56
        Me.Btn_Reg_Ult_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Regiao, "Último Registro")
        Me.Btn_Reg_Ult_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Alimentador
        '
        Me.Btn_Reg_Prox_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Alimentador.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Alimentador.Name = "Btn_Reg_Prox_Alimentador"
        Me.Btn_Reg_Prox_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Alimentador.TabIndex = 25
        Me.Btn_Reg_Prox_Alimentador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Alimentador, "Próximo Registro")
        Me.Btn_Reg_Prox_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Regiao
        '
        Me.Btn_Reg_Pri_Regiao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Regiao.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Regiao.Name = "Btn_Reg_Pri_Regiao"
        Me.Btn_Reg_Pri_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Regiao.TabIndex = 53
        Me.Btn_Reg_Pri_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Regiao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Alimentador
        '
        Me.Btn_Reg_Ant_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Alimentador.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Alimentador.Name = "Btn_Reg_Ant_Alimentador"
        Me.Btn_Reg_Ant_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Alimentador.TabIndex = 24
        Me.Btn_Reg_Ant_Alimentador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Alimentador, "Registro Anterior")
        Me.Btn_Reg_Ant_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Conjunto_Eletrico
        '
        Me.Btn_Localiza_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Conjunto_Eletrico.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Conjunto_Eletrico.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Conjunto_Eletrico.Name = "Btn_Localiza_Conjunto_Eletrico"
        Me.Btn_Localiza_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Conjunto_Eletrico.TabIndex = 2
        Me.Btn_Localiza_Conjunto_Eletrico.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Conjunto_Eletrico, "Localiza")
        Me.Btn_Localiza_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Regiao
        '
        Me.Btn_Reg_Prox_Regiao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Regiao.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Regiao.Name = "Btn_Reg_Prox_Regiao"
        Me.Btn_Reg_Prox_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Regiao.TabIndex = 55
        Me.Btn_Reg_Prox_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Regiao, "Próximo Registro")
        Me.Btn_Reg_Prox_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Regiao
        '
        Me.Btn_Reg_Ant_Regiao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Regiao.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Regiao.Name = "Btn_Reg_Ant_Regiao"
        Me.Btn_Reg_Ant_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Regiao.TabIndex = 54
        Me.Btn_Reg_Ant_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Regiao, "Registro Anterior")
        Me.Btn_Reg_Ant_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Alimentador
        '
        Me.Btn_Cadastro_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Alimentador.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Alimentador.Name = "Btn_Cadastro_Alimentador"
        Me.Btn_Cadastro_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Alimentador.TabIndex = 27
        Me.Btn_Cadastro_Alimentador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Alimentador, "Cadastro")
        Me.Btn_Cadastro_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Conjunto_Eletrico
        '
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Name = "Btn_Reg_Ult_Conjunto_Eletrico"
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabIndex = 6
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Conjunto_Eletrico, "Último Registro")
        Me.Btn_Reg_Ult_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Regiao
        '
        Me.Btn_Cadastro_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Regiao.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Regiao.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Regiao.Name = "Btn_Cadastro_Regiao"
        Me.Btn_Cadastro_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Regiao.TabIndex = 57
        Me.Btn_Cadastro_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Regiao, "Cadastro")
        Me.Btn_Cadastro_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Conjunto_Eletrico
        '
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Name = "Btn_Reg_Pri_Conjunto_Eletrico"
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabIndex = 3
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Conjunto_Eletrico, "Primeiro Registro")
        Me.Btn_Reg_Pri_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Regiao
        '
        Me.Btn_Localiza_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Regiao.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Regiao.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Regiao.Name = "Btn_Localiza_Regiao"
        Me.Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Regiao.TabIndex = 52
        Me.Btn_Localiza_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Regiao, "Localiza")
        Me.Btn_Localiza_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Conjunto_Eletrico
        '
        Me.Btn_Cadastro_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Conjunto_Eletrico.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Conjunto_Eletrico.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Conjunto_Eletrico.Name = "Btn_Cadastro_Conjunto_Eletrico"
        Me.Btn_Cadastro_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Conjunto_Eletrico.TabIndex = 7
        Me.Btn_Cadastro_Conjunto_Eletrico.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Conjunto_Eletrico, "Cadastro")
        Me.Btn_Cadastro_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Conjunto_Eletrico
        '
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Name = "Btn_Reg_Prox_Conjunto_Eletrico"
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabIndex = 5
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Conjunto_Eletrico, "Próximo Registro")
        Me.Btn_Reg_Prox_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Alimentador
        '
        Me.Btn_Localiza_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Alimentador.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Alimentador.Name = "Btn_Localiza_Alimentador"
        Me.Btn_Localiza_Alimentador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Alimentador.TabIndex = 22
        Me.Btn_Localiza_Alimentador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Alimentador, "Localiza")
        Me.Btn_Localiza_Alimentador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Conjunto_Eletrico
        '
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Name = "Btn_Reg_Ant_Conjunto_Eletrico"
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabIndex = 4
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Conjunto_Eletrico, "Registro Anterior")
        Me.Btn_Reg_Ant_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Proprietario
        '
        Me.Btn_Reg_Ult_Proprietario.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Proprietario.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Proprietario.Name = "Btn_Reg_Ult_Proprietario"
        Me.Btn_Reg_Ult_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Proprietario.TabIndex = 46
        Me.Btn_Reg_Ult_Proprietario.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Proprietario, "Último Registro")
        Me.Btn_Reg_Ult_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Proprietario
        '
        Me.Btn_Reg_Pri_Proprietario.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Proprietario.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Proprietario.Name = "Btn_Reg_Pri_Proprietario"
        Me.Btn_Reg_Pri_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Proprietario.TabIndex = 43
        Me.Btn_Reg_Pri_Proprietario.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Proprietario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Proprietario
        '
        Me.Btn_Reg_Prox_Proprietario.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Proprietario.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Proprietario.Name = "Btn_Reg_Prox_Proprietario"
        Me.Btn_Reg_Prox_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Proprietario.TabIndex = 45
        Me.Btn_Reg_Prox_Proprietario.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Proprietario, "Próximo Registro")
        Me.Btn_Reg_Prox_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Proprietario
        '
        Me.Btn_Reg_Ant_Proprietario.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Proprietario.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Proprietario.Name = "Btn_Reg_Ant_Proprietario"
        Me.Btn_Reg_Ant_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Proprietario.TabIndex = 44
        Me.Btn_Reg_Ant_Proprietario.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Proprietario, "Registro Anterior")
        Me.Btn_Reg_Ant_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Proprietario
        '
        Me.Btn_Cadastro_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Proprietario.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Proprietario.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Proprietario.Name = "Btn_Cadastro_Proprietario"
        Me.Btn_Cadastro_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Proprietario.TabIndex = 47
        Me.Btn_Cadastro_Proprietario.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Proprietario, "Cadastro")
        Me.Btn_Cadastro_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Proprietario
        '
        Me.Btn_Localiza_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Proprietario.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Proprietario.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Proprietario.Name = "Btn_Localiza_Proprietario"
        Me.Btn_Localiza_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Proprietario.TabIndex = 42
        Me.Btn_Localiza_Proprietario.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Proprietario, "Localiza")
        Me.Btn_Localiza_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Subestacao
        '
        Me.Btn_Reg_Ult_Subestacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Subestacao.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Subestacao.Name = "Btn_Reg_Ult_Subestacao"
        Me.Btn_Reg_Ult_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Subestacao.TabIndex = 16
        Me.Btn_Reg_Ult_Subestacao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Subestacao, "Último Registro")
        Me.Btn_Reg_Ult_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Subestacao
        '
        Me.Btn_Reg_Pri_Subestacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Subestacao.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Subestacao.Name = "Btn_Reg_Pri_Subestacao"
        Me.Btn_Reg_Pri_Subestacao.Size = New System.Drawing.Size(23, 23)

    End Sub

End Class
