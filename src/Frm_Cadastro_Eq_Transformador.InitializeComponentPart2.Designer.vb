Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    'Observação: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Btn_Localiza_Tipo_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Transformador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Transformador.Location = New System.Drawing.Point(238, 239)
        Me.Btn_Localiza_Tipo_Transformador.Name = "Btn_Localiza_Tipo_Transformador"
        Me.Btn_Localiza_Tipo_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Transformador.TabIndex = 82
        Me.Btn_Localiza_Tipo_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Transformador, "Localiza")
        Me.Btn_Localiza_Tipo_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Location = New System.Drawing.Point(330, 210)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Name = "Btn_Reg_Ult_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabIndex = 76
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Classe_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Location = New System.Drawing.Point(261, 210)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Name = "Btn_Reg_Pri_Tipo_Classe_Tensao"
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabIndex = 73
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Classe_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Location = New System.Drawing.Point(307, 210)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Name = "Btn_Reg_Prox_Tipo_Classe_Tensao"
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabIndex = 75
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Classe_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Location = New System.Drawing.Point(284, 210)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Name = "Btn_Reg_Ant_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabIndex = 74
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Classe_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Classe_Tensao
        '
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Location = New System.Drawing.Point(353, 210)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Name = "Btn_Cadastro_Tipo_Classe_Tensao"
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabIndex = 77
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Classe_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Classe_Tensao
        '
        Me.Btn_Localiza_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Classe_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Classe_Tensao.Location = New System.Drawing.Point(238, 210)
        Me.Btn_Localiza_Tipo_Classe_Tensao.Name = "Btn_Localiza_Tipo_Classe_Tensao"
        Me.Btn_Localiza_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabIndex = 72
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Classe_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Tap
        '
        Me.Btn_Reg_Ult_Tipo_Tap.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Tap.Location = New System.Drawing.Point(330, 181)
        Me.Btn_Reg_Ult_Tipo_Tap.Name = "Btn_Reg_Ult_Tipo_Tap"
        Me.Btn_Reg_Ult_Tipo_Tap.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Tap.TabIndex = 66
        Me.Btn_Reg_Ult_Tipo_Tap.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Tap, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Tap.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Tap
        '
        Me.Btn_Reg_Pri_Tipo_Tap.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Tap.Location = New System.Drawing.Point(261, 181)
        Me.Btn_Reg_Pri_Tipo_Tap.Name = "Btn_Reg_Pri_Tipo_Tap"
        Me.Btn_Reg_Pri_Tipo_Tap.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Tap.TabIndex = 63
        Me.Btn_Reg_Pri_Tipo_Tap.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Tap, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Tap.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Tap
        '
        Me.Btn_Reg_Prox_Tipo_Tap.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Tap.Location = New System.Drawing.Point(307, 181)
        Me.Btn_Reg_Prox_Tipo_Tap.Name = "Btn_Reg_Prox_Tipo_Tap"
        Me.Btn_Reg_Prox_Tipo_Tap.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Tap.TabIndex = 65
        Me.Btn_Reg_Prox_Tipo_Tap.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Tap, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Tap.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Tap
        '
        Me.Btn_Reg_Ant_Tipo_Tap.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Tap.Location = New System.Drawing.Point(284, 181)
        Me.Btn_Reg_Ant_Tipo_Tap.Name = "Btn_Reg_Ant_Tipo_Tap"
        Me.Btn_Reg_Ant_Tipo_Tap.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Tap.TabIndex = 64
        Me.Btn_Reg_Ant_Tipo_Tap.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Tap, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Tap.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Tap
        '
        Me.Btn_Cadastro_Tipo_Tap.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Tap.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Tap.Location = New System.Drawing.Point(353, 181)
        Me.Btn_Cadastro_Tipo_Tap.Name = "Btn_Cadastro_Tipo_Tap"
        Me.Btn_Cadastro_Tipo_Tap.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Tap.TabIndex = 67
        Me.Btn_Cadastro_Tipo_Tap.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Tap, "Cadastro")
        Me.Btn_Cadastro_Tipo_Tap.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Tap
        '
        Me.Btn_Localiza_Tipo_Tap.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Tap.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Tap.Location = New System.Drawing.Point(238, 181)
        Me.Btn_Localiza_Tipo_Tap.Name = "Btn_Localiza_Tipo_Tap"
        Me.Btn_Localiza_Tipo_Tap.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Tap.TabIndex = 62
        Me.Btn_Localiza_Tipo_Tap.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Tap, "Localiza")
        Me.Btn_Localiza_Tipo_Tap.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador
        '
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador.Name = "Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador"
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Ligacao_Ventilacao
        '
        Me.Btn_Reg_Ult_Tipo_Ligacao_Ventilacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Ligacao_Ventilacao.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Ventilacao.Name = "Btn_Reg_Ult_Tipo_Ligacao_Ventilacao"
        Me.Btn_Reg_Ult_Tipo_Ligacao_Ventilacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Ventilacao.TabIndex = 56
        Me.Btn_Reg_Ult_Tipo_Ligacao_Ventilacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Ligacao_Ventilacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Ligacao_Ventilacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Ligacao_Ventilacao
        '
        Me.Btn_Reg_Pri_Tipo_Ligacao_Ventilacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Ligacao_Ventilacao.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Ventilacao.Name = "Btn_Reg_Pri_Tipo_Ligacao_Ventilacao"
        Me.Btn_Reg_Pri_Tipo_Ligacao_Ventilacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Ventilacao.TabIndex = 53
        Me.Btn_Reg_Pri_Tipo_Ligacao_Ventilacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Ligacao_Ventilacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Ligacao_Ventilacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador
        '
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador.Name = "Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador"
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Ligacao_Ventilacao
        '
        Me.Btn_Reg_Prox_Tipo_Ligacao_Ventilacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Ligacao_Ventilacao.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Ventilacao.Name = "Btn_Reg_Prox_Tipo_Ligacao_Ventilacao"
        Me.Btn_Reg_Prox_Tipo_Ligacao_Ventilacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Ventilacao.TabIndex = 55
        Me.Btn_Reg_Prox_Tipo_Ligacao_Ventilacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Ligacao_Ventilacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Ligacao_Ventilacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Ligacao_Ventilacao
        '
        Me.Btn_Reg_Ant_Tipo_Ligacao_Ventilacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Ligacao_Ventilacao.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Ventilacao.Name = "Btn_Reg_Ant_Tipo_Ligacao_Ventilacao"
        Me.Btn_Reg_Ant_Tipo_Ligacao_Ventilacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Ventilacao.TabIndex = 54
        Me.Btn_Reg_Ant_Tipo_Ligacao_Ventilacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Ligacao_Ventilacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Ligacao_Ventilacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador
        '
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador.Name = "Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador"
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Ligacao_Ventilacao
        '
        Me.Btn_Cadastro_Tipo_Ligacao_Ventilacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Ligacao_Ventilacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Ligacao_Ventilacao.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Tipo_Ligacao_Ventilacao.Name = "Btn_Cadastro_Tipo_Ligacao_Ventilacao"
        Me.Btn_Cadastro_Tipo_Ligacao_Ventilacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Ligacao_Ventilacao.TabIndex = 57
        Me.Btn_Cadastro_Tipo_Ligacao_Ventilacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Ligacao_Ventilacao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Ligacao_Ventilacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador
        '
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador.Name = "Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador"
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Ligacao_Interna_Transformador
        '
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Transformador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Transformador.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Transformador.Name = "Btn_Cadastro_Tipo_Ligacao_Interna_Transformador"
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Transformador.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Ligacao_Interna_Transformador, "Cadastro")
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Ligacao_Ventilacao
        '
        Me.Btn_Localiza_Tipo_Ligacao_Ventilacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Ligacao_Ventilacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Ligacao_Ventilacao.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Tipo_Ligacao_Ventilacao.Name = "Btn_Localiza_Tipo_Ligacao_Ventilacao"
        Me.Btn_Localiza_Tipo_Ligacao_Ventilacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Ligacao_Ventilacao.TabIndex = 52
        Me.Btn_Localiza_Tipo_Ligacao_Ventilacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Ligacao_Ventilacao, "Localiza")
        Me.Btn_Localiza_Tipo_Ligacao_Ventilacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Ligacao_Nucleo
        '
        Me.Btn_Reg_Ult_Tipo_Ligacao_Nucleo.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Ligacao_Nucleo.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Nucleo.Name = "Btn_Reg_Ult_Tipo_Ligacao_Nucleo"
        Me.Btn_Reg_Ult_Tipo_Ligacao_Nucleo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Nucleo.TabIndex = 46
        Me.Btn_Reg_Ult_Tipo_Ligacao_Nucleo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Ligacao_Nucleo, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Ligacao_Nucleo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Ligacao_Nucleo
        '
        Me.Btn_Reg_Pri_Tipo_Ligacao_Nucleo.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Ligacao_Nucleo.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Nucleo.Name = "Btn_Reg_Pri_Tipo_Ligacao_Nucleo"
        Me.Btn_Reg_Pri_Tipo_Ligacao_Nucleo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Nucleo.TabIndex = 43
        Me.Btn_Reg_Pri_Tipo_Ligacao_Nucleo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Ligacao_Nucleo, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Ligacao_Nucleo.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Ligacao_Interna_Transformador
        '
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Transformador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Transformador.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Transformador.Name = "Btn_Localiza_Tipo_Ligacao_Interna_Transformador"
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Transformador.TabIndex = 32
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Ligacao_Interna_Transformador, "Localiza")
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Ligacao_Nucleo
        '
        Me.Btn_Reg_Prox_Tipo_Ligacao_Nucleo.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Ligacao_Nucleo.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Nucleo.Name = "Btn_Reg_Prox_Tipo_Ligacao_Nucleo"
        Me.Btn_Reg_Prox_Tipo_Ligacao_Nucleo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Nucleo.TabIndex = 45
        Me.Btn_Reg_Prox_Tipo_Ligacao_Nucleo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Ligacao_Nucleo, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Ligacao_Nucleo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Ligacao_Nucleo
        '
        Me.Btn_Reg_Ant_Tipo_Ligacao_Nucleo.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Ligacao_Nucleo.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Nucleo.Name = "Btn_Reg_Ant_Tipo_Ligacao_Nucleo"
        Me.Btn_Reg_Ant_Tipo_Ligacao_Nucleo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Nucleo.TabIndex = 44
        Me.Btn_Reg_Ant_Tipo_Ligacao_Nucleo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Ligacao_Nucleo, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Ligacao_Nucleo.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Ligacao_Nucleo
        '
        Me.Btn_Cadastro_Tipo_Ligacao_Nucleo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Ligacao_Nucleo.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Ligacao_Nucleo.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Tipo_Ligacao_Nucleo.Name = "Btn_Cadastro_Tipo_Ligacao_Nucleo"
        Me.Btn_Cadastro_Tipo_Ligacao_Nucleo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Ligacao_Nucleo.TabIndex = 47
        Me.Btn_Cadastro_Tipo_Ligacao_Nucleo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Ligacao_Nucleo, "Cadastro")
        Me.Btn_Cadastro_Tipo_Ligacao_Nucleo.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Ligacao_Nucleo
        '
        Me.Btn_Localiza_Tipo_Ligacao_Nucleo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Ligacao_Nucleo.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Ligacao_Nucleo.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Tipo_Ligacao_Nucleo.Name = "Btn_Localiza_Tipo_Ligacao_Nucleo"
        Me.Btn_Localiza_Tipo_Ligacao_Nucleo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Ligacao_Nucleo.TabIndex = 42
        Me.Btn_Localiza_Tipo_Ligacao_Nucleo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Ligacao_Nucleo, "Localiza")
        Me.Btn_Localiza_Tipo_Ligacao_Nucleo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Ligacao_Transformador
        '
        Me.Btn_Reg_Ult_Tipo_Ligacao_Transformador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Ligacao_Transformador.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Transformador.Name = "Btn_Reg_Ult_Tipo_Ligacao_Transformador"
        Me.Btn_Reg_Ult_Tipo_Ligacao_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Transformador.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Ligacao_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Ligacao_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Ligacao_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Ligacao_Transformador
        '
        Me.Btn_Reg_Pri_Tipo_Ligacao_Transformador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Ligacao_Transformador.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Transformador.Name = "Btn_Reg_Pri_Tipo_Ligacao_Transformador"
        Me.Btn_Reg_Pri_Tipo_Ligacao_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Transformador.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Ligacao_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Ligacao_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Ligacao_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Ligacao_Transformador
        '
        Me.Btn_Reg_Prox_Tipo_Ligacao_Transformador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Ligacao_Transformador.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Transformador.Name = "Btn_Reg_Prox_Tipo_Ligacao_Transformador"
        Me.Btn_Reg_Prox_Tipo_Ligacao_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Transformador.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Ligacao_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Ligacao_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Ligacao_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Ligacao_Transformador
        '
        Me.Btn_Reg_Ant_Tipo_Ligacao_Transformador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Ligacao_Transformador.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Transformador.Name = "Btn_Reg_Ant_Tipo_Ligacao_Transformador"
        Me.Btn_Reg_Ant_Tipo_Ligacao_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Transformador.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Ligacao_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Ligacao_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Ligacao_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Ligacao_Transformador
        '
        Me.Btn_Cadastro_Tipo_Ligacao_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Ligacao_Transformador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Ligacao_Transformador.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Ligacao_Transformador.Name = "Btn_Cadastro_Tipo_Ligacao_Transformador"
        Me.Btn_Cadastro_Tipo_Ligacao_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Ligacao_Transformador.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Ligacao_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Ligacao_Transformador, "Cadastro")
        Me.Btn_Cadastro_Tipo_Ligacao_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Ligacao_Transformador
        '
        Me.Btn_Localiza_Tipo_Ligacao_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Ligacao_Transformador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Ligacao_Transformador.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Ligacao_Transformador.Name = "Btn_Localiza_Tipo_Ligacao_Transformador"
        Me.Btn_Localiza_Tipo_Ligacao_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Ligacao_Transformador.TabIndex = 22
        Me.Btn_Localiza_Tipo_Ligacao_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Ligacao_Transformador, "Localiza")
        Me.Btn_Localiza_Tipo_Ligacao_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Un_Transformador
        '
        Me.Btn_Reg_Ult_Un_Transformador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Un_Transformador.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Un_Transformador.Name = "Btn_Reg_Ult_Un_Transformador"
        Me.Btn_Reg_Ult_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Un_Transformador.TabIndex = 6
        Me.Btn_Reg_Ult_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Un_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Un_Transformador
        '
        Me.Btn_Reg_Pri_Un_Transformador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Un_Transformador.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Un_Transformador.Name = "Btn_Reg_Pri_Un_Transformador"
        Me.Btn_Reg_Pri_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Un_Transformador.TabIndex = 3
        Me.Btn_Reg_Pri_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Un_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Un_Transformador
        '
        Me.Btn_Reg_Prox_Un_Transformador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Un_Transformador.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Un_Transformador.Name = "Btn_Reg_Prox_Un_Transformador"
        Me.Btn_Reg_Prox_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Un_Transformador.TabIndex = 5
        Me.Btn_Reg_Prox_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Un_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Un_Transformador
        '
        Me.Btn_Reg_Ant_Un_Transformador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Un_Transformador.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Un_Transformador.Name = "Btn_Reg_Ant_Un_Transformador"
        Me.Btn_Reg_Ant_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Un_Transformador.TabIndex = 4
        Me.Btn_Reg_Ant_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Un_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Un_Transformador
        '
        Me.Btn_Cadastro_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Un_Transformador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Un_Transformador.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Un_Transformador.Name = "Btn_Cadastro_Un_Transformador"
        Me.Btn_Cadastro_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Un_Transformador.TabIndex = 7
        Me.Btn_Cadastro_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Un_Transformador, "Cadastro")
        Me.Btn_Cadastro_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Un_Transformador
        '
        Me.Btn_Localiza_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Transformador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Transformador.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Un_Transformador.Name = "Btn_Localiza_Un_Transformador"
        Me.Btn_Localiza_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Transformador.TabIndex = 2
        Me.Btn_Localiza_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Transformador, "Localiza")
        Me.Btn_Localiza_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Location = New System.Drawing.Point(329, 6)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Name = "Btn_Reg_Ult_Tipo_Fases_Polos"
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fases_Polos, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Location = New System.Drawing.Point(260, 6)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Name = "Btn_Reg_Pri_Tipo_Fases_Polos"
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fases_Polos, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Location = New System.Drawing.Point(306, 6)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Name = "Btn_Reg_Prox_Tipo_Fases_Polos"
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fases_Polos, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Location = New System.Drawing.Point(283, 6)
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Name = "Btn_Reg_Ant_Tipo_Fases_Polos"
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fases_Polos, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Fases_Polos
        '
        Me.Btn_Cadastro_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fases_Polos.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fases_Polos.Location = New System.Drawing.Point(352, 6)
        Me.Btn_Cadastro_Tipo_Fases_Polos.Name = "Btn_Cadastro_Tipo_Fases_Polos"
        Me.Btn_Cadastro_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fases_Polos.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fases_Polos, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Fases_Polos
        '
        Me.Btn_Localiza_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fases_Polos.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fases_Polos.Location = New System.Drawing.Point(237, 6)
        Me.Btn_Localiza_Tipo_Fases_Polos.Name = "Btn_Localiza_Tipo_Fases_Polos"
        Me.Btn_Localiza_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fases_Polos.TabIndex = 2
        Me.Btn_Localiza_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fases_Polos, "Localiza")
        Me.Btn_Localiza_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Tensao_Terciaria
        '
        Me.Btn_Reg_Ult_Tipo_Tensao_Terciaria.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Tensao_Terciaria.Location = New System.Drawing.Point(325, 76)
        Me.Btn_Reg_Ult_Tipo_Tensao_Terciaria.Name = "Btn_Reg_Ult_Tipo_Tensao_Terciaria"
        Me.Btn_Reg_Ult_Tipo_Tensao_Terciaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Tensao_Terciaria.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Tensao_Terciaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Tensao_Terciaria, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Tensao_Terciaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Tensao_Terciaria
        '
        Me.Btn_Reg_Pri_Tipo_Tensao_Terciaria.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Tensao_Terciaria.Location = New System.Drawing.Point(256, 76)
        Me.Btn_Reg_Pri_Tipo_Tensao_Terciaria.Name = "Btn_Reg_Pri_Tipo_Tensao_Terciaria"
        Me.Btn_Reg_Pri_Tipo_Tensao_Terciaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Tensao_Terciaria.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Tensao_Terciaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Tensao_Terciaria, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Tensao_Terciaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Tensao_Terciaria
        '
        Me.Btn_Reg_Prox_Tipo_Tensao_Terciaria.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Tensao_Terciaria.Location = New System.Drawing.Point(302, 76)
        Me.Btn_Reg_Prox_Tipo_Tensao_Terciaria.Name = "Btn_Reg_Prox_Tipo_Tensao_Terciaria"
        Me.Btn_Reg_Prox_Tipo_Tensao_Terciaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Tensao_Terciaria.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Tensao_Terciaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Tensao_Terciaria, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Tensao_Terciaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Tensao_Terciaria
        '
        Me.Btn_Reg_Ant_Tipo_Tensao_Terciaria.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Tensao_Terciaria.Location = New System.Drawing.Point(279, 76)
        Me.Btn_Reg_Ant_Tipo_Tensao_Terciaria.Name = "Btn_Reg_Ant_Tipo_Tensao_Terciaria"
        Me.Btn_Reg_Ant_Tipo_Tensao_Terciaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Tensao_Terciaria.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Tensao_Terciaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Tensao_Terciaria, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Tensao_Terciaria.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Tensao_Terciaria
        '
        Me.Btn_Cadastro_Tipo_Tensao_Terciaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Tensao_Terciaria.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Tensao_Terciaria.Location = New System.Drawing.Point(348, 76)
        Me.Btn_Cadastro_Tipo_Tensao_Terciaria.Name = "Btn_Cadastro_Tipo_Tensao_Terciaria"
        Me.Btn_Cadastro_Tipo_Tensao_Terciaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Tensao_Terciaria.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Tensao_Terciaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Tensao_Terciaria, "Cadastro")
        Me.Btn_Cadastro_Tipo_Tensao_Terciaria.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Tensao_Terciaria
        '
        Me.Btn_Localiza_Tipo_Tensao_Terciaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Tensao_Terciaria.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Tensao_Terciaria.Location = New System.Drawing.Point(233, 76)
        Me.Btn_Localiza_Tipo_Tensao_Terciaria.Name = "Btn_Localiza_Tipo_Tensao_Terciaria"
        Me.Btn_Localiza_Tipo_Tensao_Terciaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Tensao_Terciaria.TabIndex = 22
        Me.Btn_Localiza_Tipo_Tensao_Terciaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Tensao_Terciaria, "Localiza")
        Me.Btn_Localiza_Tipo_Tensao_Terciaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Tensao_Secundaria
        '
        Me.Btn_Reg_Ult_Tipo_Tensao_Secundaria.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Tensao_Secundaria.Location = New System.Drawing.Point(325, 47)
        Me.Btn_Reg_Ult_Tipo_Tensao_Secundaria.Name = "Btn_Reg_Ult_Tipo_Tensao_Secundaria"
        Me.Btn_Reg_Ult_Tipo_Tensao_Secundaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Tensao_Secundaria.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Tensao_Secundaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Tensao_Secundaria, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Tensao_Secundaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Tensao_Secundaria
        '
        Me.Btn_Reg_Pri_Tipo_Tensao_Secundaria.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Tensao_Secundaria.Location = New System.Drawing.Point(256, 47)
        Me.Btn_Reg_Pri_Tipo_Tensao_Secundaria.Name = "Btn_Reg_Pri_Tipo_Tensao_Secundaria"
        Me.Btn_Reg_Pri_Tipo_Tensao_Secundaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Tensao_Secundaria.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Tensao_Secundaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Tensao_Secundaria, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Tensao_Secundaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Tensao_Secundaria
        '
        Me.Btn_Reg_Prox_Tipo_Tensao_Secundaria.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Tensao_Secundaria.Location = New System.Drawing.Point(302, 47)
        Me.Btn_Reg_Prox_Tipo_Tensao_Secundaria.Name = "Btn_Reg_Prox_Tipo_Tensao_Secundaria"
        Me.Btn_Reg_Prox_Tipo_Tensao_Secundaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Tensao_Secundaria.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Tensao_Secundaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Tensao_Secundaria, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Tensao_Secundaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Tensao_Secundaria
        '
        Me.Btn_Reg_Ant_Tipo_Tensao_Secundaria.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Tensao_Secundaria.Location = New System.Drawing.Point(279, 47)
        Me.Btn_Reg_Ant_Tipo_Tensao_Secundaria.Name = "Btn_Reg_Ant_Tipo_Tensao_Secundaria"
        Me.Btn_Reg_Ant_Tipo_Tensao_Secundaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Tensao_Secundaria.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Tensao_Secundaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Tensao_Secundaria, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Tensao_Secundaria.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Tensao_Secundaria
        '
        Me.Btn_Cadastro_Tipo_Tensao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Tensao_Secundaria.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Tensao_Secundaria.Location = New System.Drawing.Point(348, 47)
        Me.Btn_Cadastro_Tipo_Tensao_Secundaria.Name = "Btn_Cadastro_Tipo_Tensao_Secundaria"
        Me.Btn_Cadastro_Tipo_Tensao_Secundaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Tensao_Secundaria.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Tensao_Secundaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Tensao_Secundaria, "Cadastro")
        Me.Btn_Cadastro_Tipo_Tensao_Secundaria.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Tensao_Secundaria
        '
        Me.Btn_Localiza_Tipo_Tensao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Tensao_Secundaria.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Tensao_Secundaria.Location = New System.Drawing.Point(233, 47)
        Me.Btn_Localiza_Tipo_Tensao_Secundaria.Name = "Btn_Localiza_Tipo_Tensao_Secundaria"
        Me.Btn_Localiza_Tipo_Tensao_Secundaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Tensao_Secundaria.TabIndex = 12
        Me.Btn_Localiza_Tipo_Tensao_Secundaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Tensao_Secundaria, "Localiza")
        Me.Btn_Localiza_Tipo_Tensao_Secundaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Tensao_Primaria
        '
        Me.Btn_Reg_Ult_Tipo_Tensao_Primaria.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Tensao_Primaria.Location = New System.Drawing.Point(325, 18)
        Me.Btn_Reg_Ult_Tipo_Tensao_Primaria.Name = "Btn_Reg_Ult_Tipo_Tensao_Primaria"
        Me.Btn_Reg_Ult_Tipo_Tensao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Tensao_Primaria.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Tensao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Tensao_Primaria, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Tensao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Tensao_Primaria
        '
        Me.Btn_Reg_Pri_Tipo_Tensao_Primaria.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Tensao_Primaria.Location = New System.Drawing.Point(256, 18)
        Me.Btn_Reg_Pri_Tipo_Tensao_Primaria.Name = "Btn_Reg_Pri_Tipo_Tensao_Primaria"
        Me.Btn_Reg_Pri_Tipo_Tensao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Tensao_Primaria.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Tensao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Tensao_Primaria, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Tensao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Tensao_Primaria
        '
        Me.Btn_Reg_Prox_Tipo_Tensao_Primaria.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Tensao_Primaria.Location = New System.Drawing.Point(302, 18)
        Me.Btn_Reg_Prox_Tipo_Tensao_Primaria.Name = "Btn_Reg_Prox_Tipo_Tensao_Primaria"
        Me.Btn_Reg_Prox_Tipo_Tensao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Tensao_Primaria.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Tensao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Tensao_Primaria, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Tensao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Tensao_Primaria
        '
        Me.Btn_Reg_Ant_Tipo_Tensao_Primaria.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Tensao_Primaria.Location = New System.Drawing.Point(279, 18)
        Me.Btn_Reg_Ant_Tipo_Tensao_Primaria.Name = "Btn_Reg_Ant_Tipo_Tensao_Primaria"
        Me.Btn_Reg_Ant_Tipo_Tensao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Tensao_Primaria.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Tensao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Tensao_Primaria, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Tensao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Tensao_Primaria
        '
        Me.Btn_Cadastro_Tipo_Tensao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Tensao_Primaria.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Tensao_Primaria.Location = New System.Drawing.Point(348, 18)
        Me.Btn_Cadastro_Tipo_Tensao_Primaria.Name = "Btn_Cadastro_Tipo_Tensao_Primaria"
        Me.Btn_Cadastro_Tipo_Tensao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Tensao_Primaria.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Tensao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Tensao_Primaria, "Cadastro")
        Me.Btn_Cadastro_Tipo_Tensao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Tensao_Primaria
        '
        Me.Btn_Localiza_Tipo_Tensao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Tensao_Primaria.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Tensao_Primaria.Location = New System.Drawing.Point(233, 18)
        Me.Btn_Localiza_Tipo_Tensao_Primaria.Name = "Btn_Localiza_Tipo_Tensao_Primaria"
        Me.Btn_Localiza_Tipo_Tensao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Tensao_Primaria.TabIndex = 2
        Me.Btn_Localiza_Tipo_Tensao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Tensao_Primaria, "Localiza")
        Me.Btn_Localiza_Tipo_Tensao_Primaria.UseVisualStyleBackColor = True
        '
    End Sub

End Class
