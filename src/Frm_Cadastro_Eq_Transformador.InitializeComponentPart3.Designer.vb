Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria.Location = New System.Drawing.Point(325, 76)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria.Name = "Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria"
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria
        '
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria.Location = New System.Drawing.Point(256, 76)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria.Name = "Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria"
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria
        '
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria.Location = New System.Drawing.Point(302, 76)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria.Name = "Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria"
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria
        '
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria.Location = New System.Drawing.Point(279, 76)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria.Name = "Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria"
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Fase_Conexao_Terciaria
        '
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Terciaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Terciaria.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Terciaria.Location = New System.Drawing.Point(348, 76)
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Terciaria.Name = "Btn_Cadastro_Tipo_Fase_Conexao_Terciaria"
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Terciaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Terciaria.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Terciaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fase_Conexao_Terciaria, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Terciaria.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Fase_Conexao_Terciaria
        '
        Me.Btn_Localiza_Tipo_Fase_Conexao_Terciaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fase_Conexao_Terciaria.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fase_Conexao_Terciaria.Location = New System.Drawing.Point(233, 76)
        Me.Btn_Localiza_Tipo_Fase_Conexao_Terciaria.Name = "Btn_Localiza_Tipo_Fase_Conexao_Terciaria"
        Me.Btn_Localiza_Tipo_Fase_Conexao_Terciaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao_Terciaria.TabIndex = 22
        Me.Btn_Localiza_Tipo_Fase_Conexao_Terciaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fase_Conexao_Terciaria, "Localiza")
        Me.Btn_Localiza_Tipo_Fase_Conexao_Terciaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria
        '
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(325, 47)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria.Name = "Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria"
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria
        '
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(256, 47)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria.Name = "Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria"
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria
        '
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(302, 47)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria.Name = "Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria"
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria
        '
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(279, 47)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria.Name = "Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria"
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Fase_Conexao_Secundaria
        '
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Secundaria.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(348, 47)
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Secundaria.Name = "Btn_Cadastro_Tipo_Fase_Conexao_Secundaria"
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Secundaria.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Secundaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fase_Conexao_Secundaria, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Secundaria.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Fase_Conexao_Secundaria
        '
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(233, 47)
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.Name = "Btn_Localiza_Tipo_Fase_Conexao_Secundaria"
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.TabIndex = 12
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria, "Localiza")
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria
        '
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(325, 18)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.Name = "Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria"
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Fase_Conexao_Primaria
        '
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(233, 18)
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.Name = "Btn_Localiza_Tipo_Fase_Conexao_Primaria"
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.TabIndex = 2
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria, "Localiza")
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria
        '
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(256, 18)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.Name = "Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria"
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria
        '
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(302, 18)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.Name = "Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria"
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria
        '
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(279, 18)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.Name = "Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria"
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Fase_Conexao_Primaria
        '
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(348, 18)
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.Name = "Btn_Cadastro_Tipo_Fase_Conexao_Primaria"
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria, "Cadastro")
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Comutacao
        '
        Me.Btn_Reg_Ult_Tipo_Comutacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Comutacao.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Tipo_Comutacao.Name = "Btn_Reg_Ult_Tipo_Comutacao"
        Me.Btn_Reg_Ult_Tipo_Comutacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Comutacao.TabIndex = 56
        Me.Btn_Reg_Ult_Tipo_Comutacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Comutacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Comutacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Protecao
        '
        Me.Btn_Reg_Ult_Tipo_Protecao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Protecao.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Tipo_Protecao.Name = "Btn_Reg_Ult_Tipo_Protecao"
        Me.Btn_Reg_Ult_Tipo_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Protecao.TabIndex = 46
        Me.Btn_Reg_Ult_Tipo_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Protecao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Comutacao
        '
        Me.Btn_Reg_Pri_Tipo_Comutacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Comutacao.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Tipo_Comutacao.Name = "Btn_Reg_Pri_Tipo_Comutacao"
        Me.Btn_Reg_Pri_Tipo_Comutacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Comutacao.TabIndex = 53
        Me.Btn_Reg_Pri_Tipo_Comutacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Comutacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Comutacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Comutacao
        '
        Me.Btn_Reg_Prox_Tipo_Comutacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Comutacao.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Tipo_Comutacao.Name = "Btn_Reg_Prox_Tipo_Comutacao"
        Me.Btn_Reg_Prox_Tipo_Comutacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Comutacao.TabIndex = 55
        Me.Btn_Reg_Prox_Tipo_Comutacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Comutacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Comutacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Protecao
        '
        Me.Btn_Reg_Pri_Tipo_Protecao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Protecao.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Tipo_Protecao.Name = "Btn_Reg_Pri_Tipo_Protecao"
        Me.Btn_Reg_Pri_Tipo_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Protecao.TabIndex = 43
        Me.Btn_Reg_Pri_Tipo_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Protecao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Comutacao
        '
        Me.Btn_Reg_Ant_Tipo_Comutacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Comutacao.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Tipo_Comutacao.Name = "Btn_Reg_Ant_Tipo_Comutacao"
        Me.Btn_Reg_Ant_Tipo_Comutacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Comutacao.TabIndex = 54
        Me.Btn_Reg_Ant_Tipo_Comutacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Comutacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Comutacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Comutacao
        '
        Me.Btn_Cadastro_Tipo_Comutacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Comutacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Comutacao.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Tipo_Comutacao.Name = "Btn_Cadastro_Tipo_Comutacao"
        Me.Btn_Cadastro_Tipo_Comutacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Comutacao.TabIndex = 57
        Me.Btn_Cadastro_Tipo_Comutacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Comutacao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Comutacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Protecao
        '
        Me.Btn_Reg_Prox_Tipo_Protecao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Protecao.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Tipo_Protecao.Name = "Btn_Reg_Prox_Tipo_Protecao"
        Me.Btn_Reg_Prox_Tipo_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Protecao.TabIndex = 45
        Me.Btn_Reg_Prox_Tipo_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Protecao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Comutacao
        '
        Me.Btn_Localiza_Tipo_Comutacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Comutacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Comutacao.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Tipo_Comutacao.Name = "Btn_Localiza_Tipo_Comutacao"
        Me.Btn_Localiza_Tipo_Comutacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Comutacao.TabIndex = 52
        Me.Btn_Localiza_Tipo_Comutacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Comutacao, "Localiza")
        Me.Btn_Localiza_Tipo_Comutacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Perdas_Trafo
        '
        Me.Btn_Reg_Ult_Perdas_Trafo.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Perdas_Trafo.Location = New System.Drawing.Point(330, 181)
        Me.Btn_Reg_Ult_Perdas_Trafo.Name = "Btn_Reg_Ult_Perdas_Trafo"
        Me.Btn_Reg_Ult_Perdas_Trafo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Perdas_Trafo.TabIndex = 66
        Me.Btn_Reg_Ult_Perdas_Trafo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Perdas_Trafo, "Último Registro")
        Me.Btn_Reg_Ult_Perdas_Trafo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Perdas_Trafo
        '
        Me.Btn_Reg_Pri_Perdas_Trafo.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Perdas_Trafo.Location = New System.Drawing.Point(261, 181)
        Me.Btn_Reg_Pri_Perdas_Trafo.Name = "Btn_Reg_Pri_Perdas_Trafo"
        Me.Btn_Reg_Pri_Perdas_Trafo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Perdas_Trafo.TabIndex = 63
        Me.Btn_Reg_Pri_Perdas_Trafo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Perdas_Trafo, "Primeiro Registro")
        Me.Btn_Reg_Pri_Perdas_Trafo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Perdas_Trafo
        '
        Me.Btn_Reg_Prox_Perdas_Trafo.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Perdas_Trafo.Location = New System.Drawing.Point(307, 181)
        Me.Btn_Reg_Prox_Perdas_Trafo.Name = "Btn_Reg_Prox_Perdas_Trafo"
        Me.Btn_Reg_Prox_Perdas_Trafo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Perdas_Trafo.TabIndex = 65
        Me.Btn_Reg_Prox_Perdas_Trafo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Perdas_Trafo, "Próximo Registro")
        Me.Btn_Reg_Prox_Perdas_Trafo.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Protecao
        '
        Me.Btn_Localiza_Tipo_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Protecao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Protecao.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Tipo_Protecao.Name = "Btn_Localiza_Tipo_Protecao"
        Me.Btn_Localiza_Tipo_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Protecao.TabIndex = 42
        Me.Btn_Localiza_Tipo_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Protecao, "Localiza")
        Me.Btn_Localiza_Tipo_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Perdas_Trafo
        '
        Me.Btn_Reg_Ant_Perdas_Trafo.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Perdas_Trafo.Location = New System.Drawing.Point(284, 181)
        Me.Btn_Reg_Ant_Perdas_Trafo.Name = "Btn_Reg_Ant_Perdas_Trafo"
        Me.Btn_Reg_Ant_Perdas_Trafo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Perdas_Trafo.TabIndex = 64
        Me.Btn_Reg_Ant_Perdas_Trafo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Perdas_Trafo, "Registro Anterior")
        Me.Btn_Reg_Ant_Perdas_Trafo.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Perdas_Trafo
        '
        Me.Btn_Cadastro_Perdas_Trafo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Perdas_Trafo.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Perdas_Trafo.Location = New System.Drawing.Point(353, 181)
        Me.Btn_Cadastro_Perdas_Trafo.Name = "Btn_Cadastro_Perdas_Trafo"
        Me.Btn_Cadastro_Perdas_Trafo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Perdas_Trafo.TabIndex = 67
        Me.Btn_Cadastro_Perdas_Trafo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Perdas_Trafo, "Cadastro")
        Me.Btn_Cadastro_Perdas_Trafo.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Protecao
        '
        Me.Btn_Cadastro_Tipo_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Protecao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Protecao.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Tipo_Protecao.Name = "Btn_Cadastro_Tipo_Protecao"
        Me.Btn_Cadastro_Tipo_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Protecao.TabIndex = 47
        Me.Btn_Cadastro_Tipo_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Protecao, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Protecao
        '
        Me.Btn_Reg_Ant_Tipo_Protecao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Protecao.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Tipo_Protecao.Name = "Btn_Reg_Ant_Tipo_Protecao"
        Me.Btn_Reg_Ant_Tipo_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Protecao.TabIndex = 44
        Me.Btn_Reg_Ant_Tipo_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Protecao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Perdas_Trafo
        '
        Me.Btn_Localiza_Perdas_Trafo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Perdas_Trafo.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Perdas_Trafo.Location = New System.Drawing.Point(238, 181)
        Me.Btn_Localiza_Perdas_Trafo.Name = "Btn_Localiza_Perdas_Trafo"
        Me.Btn_Localiza_Perdas_Trafo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Perdas_Trafo.TabIndex = 62
        Me.Btn_Localiza_Perdas_Trafo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Perdas_Trafo, "Localiza")
        Me.Btn_Localiza_Perdas_Trafo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador
        '
        Me.Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador.Name = "Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador"
        Me.Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador
        '
        Me.Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador.Name = "Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador"
        Me.Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador
        '
        Me.Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador.Name = "Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador"
        Me.Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador
        '
        Me.Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador.Name = "Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador"
        Me.Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Instalacao_Eq_Transformador
        '
        Me.Btn_Cadastro_Tipo_Instalacao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Instalacao_Eq_Transformador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Instalacao_Eq_Transformador.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Instalacao_Eq_Transformador.Name = "Btn_Cadastro_Tipo_Instalacao_Eq_Transformador"
        Me.Btn_Cadastro_Tipo_Instalacao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Instalacao_Eq_Transformador.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Instalacao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Instalacao_Eq_Transformador, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Instalacao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Instalacao_Eq_Transformador
        '
        Me.Btn_Localiza_Tipo_Instalacao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Instalacao_Eq_Transformador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Instalacao_Eq_Transformador.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Instalacao_Eq_Transformador.Name = "Btn_Localiza_Tipo_Instalacao_Eq_Transformador"
        Me.Btn_Localiza_Tipo_Instalacao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Instalacao_Eq_Transformador.TabIndex = 32
        Me.Btn_Localiza_Tipo_Instalacao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Instalacao_Eq_Transformador, "Localiza")
        Me.Btn_Localiza_Tipo_Instalacao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Posicao_Eq_Transformador
        '
        Me.Btn_Reg_Ult_Posicao_Eq_Transformador.Enabled = False
        Me.Btn_Reg_Ult_Posicao_Eq_Transformador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Posicao_Eq_Transformador.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Posicao_Eq_Transformador.Name = "Btn_Reg_Ult_Posicao_Eq_Transformador"
        Me.Btn_Reg_Ult_Posicao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Posicao_Eq_Transformador.TabIndex = 26
        Me.Btn_Reg_Ult_Posicao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Posicao_Eq_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Posicao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Posicao_Eq_Transformador
        '
        Me.Btn_Reg_Pri_Posicao_Eq_Transformador.Enabled = False
        Me.Btn_Reg_Pri_Posicao_Eq_Transformador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Posicao_Eq_Transformador.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Posicao_Eq_Transformador.Name = "Btn_Reg_Pri_Posicao_Eq_Transformador"
        Me.Btn_Reg_Pri_Posicao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Posicao_Eq_Transformador.TabIndex = 23
        Me.Btn_Reg_Pri_Posicao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Posicao_Eq_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Posicao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Posicao_Eq_Transformador
        '
        Me.Btn_Reg_Prox_Posicao_Eq_Transformador.Enabled = False
        Me.Btn_Reg_Prox_Posicao_Eq_Transformador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Posicao_Eq_Transformador.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Posicao_Eq_Transformador.Name = "Btn_Reg_Prox_Posicao_Eq_Transformador"
        Me.Btn_Reg_Prox_Posicao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Posicao_Eq_Transformador.TabIndex = 25
        Me.Btn_Reg_Prox_Posicao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Posicao_Eq_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Posicao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Posicao_Eq_Transformador
        '
        Me.Btn_Reg_Ant_Posicao_Eq_Transformador.Enabled = False
        Me.Btn_Reg_Ant_Posicao_Eq_Transformador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Posicao_Eq_Transformador.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Posicao_Eq_Transformador.Name = "Btn_Reg_Ant_Posicao_Eq_Transformador"
        Me.Btn_Reg_Ant_Posicao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Posicao_Eq_Transformador.TabIndex = 24
        Me.Btn_Reg_Ant_Posicao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Posicao_Eq_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Posicao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Posicao_Eq_Transformador
        '
        Me.Btn_Cadastro_Posicao_Eq_Transformador.Enabled = False
        Me.Btn_Cadastro_Posicao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Posicao_Eq_Transformador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Posicao_Eq_Transformador.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Posicao_Eq_Transformador.Name = "Btn_Cadastro_Posicao_Eq_Transformador"
        Me.Btn_Cadastro_Posicao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Posicao_Eq_Transformador.TabIndex = 27
        Me.Btn_Cadastro_Posicao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Posicao_Eq_Transformador, "Cadastro")
        Me.Btn_Cadastro_Posicao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Potencia_Aparente
        '
        Me.Btn_Localiza_Tipo_Potencia_Aparente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Potencia_Aparente.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Potencia_Aparente.Name = "Btn_Localiza_Tipo_Potencia_Aparente"
        Me.Btn_Localiza_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Potencia_Aparente.TabIndex = 2
        Me.Btn_Localiza_Tipo_Potencia_Aparente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Potencia_Aparente, "Localiza")
        Me.Btn_Localiza_Tipo_Potencia_Aparente.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Posicao_Eq_Transformador
        '
        Me.Btn_Localiza_Posicao_Eq_Transformador.Enabled = False
        Me.Btn_Localiza_Posicao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Posicao_Eq_Transformador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Posicao_Eq_Transformador.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Posicao_Eq_Transformador.Name = "Btn_Localiza_Posicao_Eq_Transformador"
        Me.Btn_Localiza_Posicao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Posicao_Eq_Transformador.TabIndex = 22
        Me.Btn_Localiza_Posicao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Posicao_Eq_Transformador, "Localiza")
        Me.Btn_Localiza_Posicao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Potencia_Aparente
        '
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.Name = "Btn_Cadastro_Tipo_Potencia_Aparente"
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Potencia_Aparente, "Cadastro")
        Me.Btn_Cadastro_Tipo_Potencia_Aparente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Potencia_Aparente
        '
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.Name = "Btn_Reg_Ant_Tipo_Potencia_Aparente"
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Potencia_Aparente, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Potencia_Aparente
        '
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.Name = "Btn_Reg_Prox_Tipo_Potencia_Aparente"
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Potencia_Aparente, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Situacao_Eq_Transformador
        '
        Me.Btn_Localiza_Situacao_Eq_Transformador.Enabled = False
        Me.Btn_Localiza_Situacao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Eq_Transformador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Eq_Transformador.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Situacao_Eq_Transformador.Name = "Btn_Localiza_Situacao_Eq_Transformador"
        Me.Btn_Localiza_Situacao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Eq_Transformador.TabIndex = 12
        Me.Btn_Localiza_Situacao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Eq_Transformador, "Localiza")
        Me.Btn_Localiza_Situacao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Situacao_Eq_Transformador
        '
        Me.Btn_Cadastro_Situacao_Eq_Transformador.Enabled = False
        Me.Btn_Cadastro_Situacao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Situacao_Eq_Transformador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Situacao_Eq_Transformador.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Situacao_Eq_Transformador.Name = "Btn_Cadastro_Situacao_Eq_Transformador"
        Me.Btn_Cadastro_Situacao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Eq_Transformador.TabIndex = 17
        Me.Btn_Cadastro_Situacao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Eq_Transformador, "Cadastro")
        Me.Btn_Cadastro_Situacao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Potencia_Aparente
        '
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.Name = "Btn_Reg_Pri_Tipo_Potencia_Aparente"
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Potencia_Aparente, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Situacao_Eq_Transformador
        '
        Me.Btn_Reg_Ant_Situacao_Eq_Transformador.Enabled = False
        Me.Btn_Reg_Ant_Situacao_Eq_Transformador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Situacao_Eq_Transformador.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Situacao_Eq_Transformador.Name = "Btn_Reg_Ant_Situacao_Eq_Transformador"
        Me.Btn_Reg_Ant_Situacao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Situacao_Eq_Transformador.TabIndex = 14
        Me.Btn_Reg_Ant_Situacao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Situacao_Eq_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Situacao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Potencia_Aparente
        '
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.Name = "Btn_Reg_Ult_Tipo_Potencia_Aparente"
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Potencia_Aparente, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Situacao_Eq_Transformador
        '
        Me.Btn_Reg_Prox_Situacao_Eq_Transformador.Enabled = False
        Me.Btn_Reg_Prox_Situacao_Eq_Transformador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Situacao_Eq_Transformador.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Situacao_Eq_Transformador.Name = "Btn_Reg_Prox_Situacao_Eq_Transformador"
        Me.Btn_Reg_Prox_Situacao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Situacao_Eq_Transformador.TabIndex = 15
        Me.Btn_Reg_Prox_Situacao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Situacao_Eq_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Situacao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Situacao_Eq_Transformador
        '
        Me.Btn_Reg_Ult_Situacao_Eq_Transformador.Enabled = False
        Me.Btn_Reg_Ult_Situacao_Eq_Transformador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Situacao_Eq_Transformador.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Situacao_Eq_Transformador.Name = "Btn_Reg_Ult_Situacao_Eq_Transformador"
        Me.Btn_Reg_Ult_Situacao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Situacao_Eq_Transformador.TabIndex = 16
        Me.Btn_Reg_Ult_Situacao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Situacao_Eq_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Situacao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Situacao_Eq_Transformador
        '
        Me.Btn_Reg_Pri_Situacao_Eq_Transformador.Enabled = False
        Me.Btn_Reg_Pri_Situacao_Eq_Transformador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Situacao_Eq_Transformador.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Situacao_Eq_Transformador.Name = "Btn_Reg_Pri_Situacao_Eq_Transformador"
        Me.Btn_Reg_Pri_Situacao_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Situacao_Eq_Transformador.TabIndex = 13
        Me.Btn_Reg_Pri_Situacao_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Situacao_Eq_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Situacao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Regiao
        '
        Me.Btn_Localiza_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Regiao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Regiao.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Regiao.Name = "Btn_Localiza_Regiao"
        Me.Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Regiao.TabIndex = 52
        Me.Btn_Localiza_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Regiao, "Localiza")
        Me.Btn_Localiza_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Regiao
        '
        Me.Btn_Reg_Pri_Regiao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Regiao.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Regiao.Name = "Btn_Reg_Pri_Regiao"
        Me.Btn_Reg_Pri_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Regiao.TabIndex = 53
        Me.Btn_Reg_Pri_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Regiao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Regiao
        '
        Me.Btn_Reg_Ant_Regiao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Regiao.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Regiao.Name = "Btn_Reg_Ant_Regiao"
        Me.Btn_Reg_Ant_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Regiao.TabIndex = 54
        Me.Btn_Reg_Ant_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Regiao, "Registro Anterior")
        Me.Btn_Reg_Ant_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Regiao
        '
        Me.Btn_Reg_Prox_Regiao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Regiao.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Regiao.Name = "Btn_Reg_Prox_Regiao"
        Me.Btn_Reg_Prox_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Regiao.TabIndex = 55
        Me.Btn_Reg_Prox_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Regiao, "Próximo Registro")
        Me.Btn_Reg_Prox_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Regiao
        '
        Me.Btn_Reg_Ult_Regiao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Regiao.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Regiao.Name = "Btn_Reg_Ult_Regiao"
        Me.Btn_Reg_Ult_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Regiao.TabIndex = 56
        Me.Btn_Reg_Ult_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Regiao, "Último Registro")
        Me.Btn_Reg_Ult_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Regiao
        '
        Me.Btn_Cadastro_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Regiao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Regiao.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Regiao.Name = "Btn_Cadastro_Regiao"
        Me.Btn_Cadastro_Regiao.Size = New System.Drawing.Size(23, 23)
    End Sub

End Class
