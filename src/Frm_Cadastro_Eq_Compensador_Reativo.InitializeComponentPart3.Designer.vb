Partial Class Frm_Cadastro_Eq_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Tipo_Eq_Compensador_Reativo, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Eq_Compensador_Reativo.UseVisualStyleBackColor = True
        'Btn_Cadastro_Tipo_Eq_Compensador_Reativo
        Me.Btn_Cadastro_Tipo_Eq_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Eq_Compensador_Reativo.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Eq_Compensador_Reativo.Location = New System.Drawing.Point(353, 122)
        Me.Btn_Cadastro_Tipo_Eq_Compensador_Reativo.Name = "Btn_Cadastro_Tipo_Eq_Compensador_Reativo"
        Me.Btn_Cadastro_Tipo_Eq_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Eq_Compensador_Reativo.TabIndex = 47
        Me.Btn_Cadastro_Tipo_Eq_Compensador_Reativo.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Eq_Compensador_Reativo, "Cadastro")
        Me.Btn_Cadastro_Tipo_Eq_Compensador_Reativo.UseVisualStyleBackColor = True
        'Btn_Localiza_Tipo_Eq_Compensador_Reativo
        Me.Btn_Localiza_Tipo_Eq_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Eq_Compensador_Reativo.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Eq_Compensador_Reativo.Location = New System.Drawing.Point(238, 122)
        Me.Btn_Localiza_Tipo_Eq_Compensador_Reativo.Name = "Btn_Localiza_Tipo_Eq_Compensador_Reativo"
        Me.Btn_Localiza_Tipo_Eq_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Eq_Compensador_Reativo.TabIndex = 42
        Me.Btn_Localiza_Tipo_Eq_Compensador_Reativo.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Eq_Compensador_Reativo, "Localiza")
        Me.Btn_Localiza_Tipo_Eq_Compensador_Reativo.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Tipo_Instalacao
        Me.Btn_Reg_Ult_Tipo_Instalacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Instalacao.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Tipo_Instalacao.Name = "Btn_Reg_Ult_Tipo_Instalacao"
        Me.Btn_Reg_Ult_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabIndex = 56
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Instalacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Instalacao.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Tipo_Instalacao
        Me.Btn_Reg_Pri_Tipo_Instalacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Instalacao.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Tipo_Instalacao.Name = "Btn_Reg_Pri_Tipo_Instalacao"
        Me.Btn_Reg_Pri_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabIndex = 53
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Instalacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Instalacao.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Tipo_Instalacao
        Me.Btn_Reg_Prox_Tipo_Instalacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Instalacao.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Tipo_Instalacao.Name = "Btn_Reg_Prox_Tipo_Instalacao"
        Me.Btn_Reg_Prox_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabIndex = 55
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Instalacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Instalacao.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Tipo_Instalacao
        Me.Btn_Reg_Ant_Tipo_Instalacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Instalacao.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Tipo_Instalacao.Name = "Btn_Reg_Ant_Tipo_Instalacao"
        Me.Btn_Reg_Ant_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabIndex = 54
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Instalacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Instalacao.UseVisualStyleBackColor = True
        'Btn_Cadastro_Tipo_Instalacao
        Me.Btn_Cadastro_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Instalacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Instalacao.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Tipo_Instalacao.Name = "Btn_Cadastro_Tipo_Instalacao"
        Me.Btn_Cadastro_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Instalacao.TabIndex = 57
        Me.Btn_Cadastro_Tipo_Instalacao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Instalacao, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Instalacao.UseVisualStyleBackColor = True
        'Btn_Localiza_Tipo_Instalacao
        Me.Btn_Localiza_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Instalacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Instalacao.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Tipo_Instalacao.Name = "Btn_Localiza_Tipo_Instalacao"
        Me.Btn_Localiza_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Instalacao.TabIndex = 52
        Me.Btn_Localiza_Tipo_Instalacao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Instalacao, "Localiza")
        Me.Btn_Localiza_Tipo_Instalacao.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Tipo_Controle
        Me.Btn_Reg_Ult_Tipo_Controle.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Controle.Location = New System.Drawing.Point(330, 180)
        Me.Btn_Reg_Ult_Tipo_Controle.Name = "Btn_Reg_Ult_Tipo_Controle"
        Me.Btn_Reg_Ult_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Controle.TabIndex = 75
        Me.Btn_Reg_Ult_Tipo_Controle.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Controle, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Controle.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Tipo_Controle
        Me.Btn_Reg_Pri_Tipo_Controle.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Controle.Location = New System.Drawing.Point(261, 180)
        Me.Btn_Reg_Pri_Tipo_Controle.Name = "Btn_Reg_Pri_Tipo_Controle"
        Me.Btn_Reg_Pri_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Controle.TabIndex = 72
        Me.Btn_Reg_Pri_Tipo_Controle.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Controle, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Controle.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Tipo_Controle
        Me.Btn_Reg_Prox_Tipo_Controle.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Controle.Location = New System.Drawing.Point(307, 180)
        Me.Btn_Reg_Prox_Tipo_Controle.Name = "Btn_Reg_Prox_Tipo_Controle"
        Me.Btn_Reg_Prox_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Controle.TabIndex = 74
        Me.Btn_Reg_Prox_Tipo_Controle.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Controle, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Controle.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Tipo_Controle
        Me.Btn_Reg_Ant_Tipo_Controle.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Controle.Location = New System.Drawing.Point(284, 180)
        Me.Btn_Reg_Ant_Tipo_Controle.Name = "Btn_Reg_Ant_Tipo_Controle"
        Me.Btn_Reg_Ant_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Controle.TabIndex = 73
        Me.Btn_Reg_Ant_Tipo_Controle.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Controle, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Controle.UseVisualStyleBackColor = True
        'Btn_Cadastro_Tipo_Controle
        Me.Btn_Cadastro_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Controle.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Controle.Location = New System.Drawing.Point(353, 180)
        Me.Btn_Cadastro_Tipo_Controle.Name = "Btn_Cadastro_Tipo_Controle"
        Me.Btn_Cadastro_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Controle.TabIndex = 76
        Me.Btn_Cadastro_Tipo_Controle.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Controle, "Cadastro")
        Me.Btn_Cadastro_Tipo_Controle.UseVisualStyleBackColor = True
        'Btn_Localiza_Tipo_Controle
        Me.Btn_Localiza_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Controle.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Controle.Location = New System.Drawing.Point(238, 180)
        Me.Btn_Localiza_Tipo_Controle.Name = "Btn_Localiza_Tipo_Controle"
        Me.Btn_Localiza_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Controle.TabIndex = 71
        Me.Btn_Localiza_Tipo_Controle.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Controle, "Localiza")
        Me.Btn_Localiza_Tipo_Controle.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Material_Almox
        Me.Btn_Reg_Ult_Material_Almox.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Material_Almox.Location = New System.Drawing.Point(328, 151)
        Me.Btn_Reg_Ult_Material_Almox.Name = "Btn_Reg_Ult_Material_Almox"
        Me.Btn_Reg_Ult_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Material_Almox.TabIndex = 56
        Me.Btn_Reg_Ult_Material_Almox.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Material_Almox, "Último Registro do Material no Almox")
        Me.Btn_Reg_Ult_Material_Almox.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Material_Almox
        Me.Btn_Reg_Pri_Material_Almox.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Material_Almox.Location = New System.Drawing.Point(259, 151)
        Me.Btn_Reg_Pri_Material_Almox.Name = "Btn_Reg_Pri_Material_Almox"
        Me.Btn_Reg_Pri_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Material_Almox.TabIndex = 53
        Me.Btn_Reg_Pri_Material_Almox.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Material_Almox, "Primeiro Registro do Material no Almox")
        Me.Btn_Reg_Pri_Material_Almox.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Material_Almox
        Me.Btn_Reg_Prox_Material_Almox.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Material_Almox.Location = New System.Drawing.Point(305, 151)
        Me.Btn_Reg_Prox_Material_Almox.Name = "Btn_Reg_Prox_Material_Almox"
        Me.Btn_Reg_Prox_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Material_Almox.TabIndex = 55
        Me.Btn_Reg_Prox_Material_Almox.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Material_Almox, "Próximo Registro do Material no Almox")
        Me.Btn_Reg_Prox_Material_Almox.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Material_Almox
        Me.Btn_Reg_Ant_Material_Almox.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Material_Almox.Location = New System.Drawing.Point(282, 151)
        Me.Btn_Reg_Ant_Material_Almox.Name = "Btn_Reg_Ant_Material_Almox"
        Me.Btn_Reg_Ant_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Material_Almox.TabIndex = 54
        Me.Btn_Reg_Ant_Material_Almox.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Material_Almox, "Registro Anterior do Material no Almox")
        Me.Btn_Reg_Ant_Material_Almox.UseVisualStyleBackColor = True
        'Btn_Localiza_Material_Almox
        Me.Btn_Localiza_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Material_Almox.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Material_Almox.Location = New System.Drawing.Point(236, 151)
        Me.Btn_Localiza_Material_Almox.Name = "Btn_Localiza_Material_Almox"
        Me.Btn_Localiza_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Material_Almox.TabIndex = 52
        Me.Btn_Localiza_Material_Almox.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Material_Almox, "Localiza o Material no Almox")
        Me.Btn_Localiza_Material_Almox.UseVisualStyleBackColor = True
        'Btn_Localiza_Regiao
        Me.Btn_Localiza_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Regiao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Regiao.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Regiao.Name = "Btn_Localiza_Regiao"
        Me.Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Regiao.TabIndex = 52
        Me.Btn_Localiza_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Regiao, "Localiza")
        Me.Btn_Localiza_Regiao.UseVisualStyleBackColor = True
        'Btn_Reg_Pri_Regiao
        Me.Btn_Reg_Pri_Regiao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Regiao.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Regiao.Name = "Btn_Reg_Pri_Regiao"
        Me.Btn_Reg_Pri_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Regiao.TabIndex = 53
        Me.Btn_Reg_Pri_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Regiao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Regiao.UseVisualStyleBackColor = True
        'Btn_Reg_Ant_Regiao
        Me.Btn_Reg_Ant_Regiao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Regiao.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Regiao.Name = "Btn_Reg_Ant_Regiao"
        Me.Btn_Reg_Ant_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Regiao.TabIndex = 54
        Me.Btn_Reg_Ant_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Regiao, "Registro Anterior")
        Me.Btn_Reg_Ant_Regiao.UseVisualStyleBackColor = True
        'Btn_Reg_Prox_Regiao
        Me.Btn_Reg_Prox_Regiao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Regiao.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Regiao.Name = "Btn_Reg_Prox_Regiao"
        Me.Btn_Reg_Prox_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Regiao.TabIndex = 55
        Me.Btn_Reg_Prox_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Regiao, "Próximo Registro")
        Me.Btn_Reg_Prox_Regiao.UseVisualStyleBackColor = True
        'Btn_Reg_Ult_Regiao
        Me.Btn_Reg_Ult_Regiao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Regiao.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Regiao.Name = "Btn_Reg_Ult_Regiao"
        Me.Btn_Reg_Ult_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Regiao.TabIndex = 56
        Me.Btn_Reg_Ult_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Regiao, "Último Registro")
        Me.Btn_Reg_Ult_Regiao.UseVisualStyleBackColor = True
        'Btn_Cadastro_Regiao
        Me.Btn_Cadastro_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Regiao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Regiao.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Regiao.Name = "Btn_Cadastro_Regiao"
        Me.Btn_Cadastro_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Regiao.TabIndex = 57
        Me.Btn_Cadastro_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Regiao, "Cadastro")
        Me.Btn_Cadastro_Regiao.UseVisualStyleBackColor = True
        'Btn_Refresh_Mcpse
        Me.Btn_Refresh_Mcpse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Refresh_Mcpse.Image = My.Resources.Resources._22
        Me.Btn_Refresh_Mcpse.Location = New System.Drawing.Point(326, 155)
        Me.Btn_Refresh_Mcpse.Name = "Btn_Refresh_Mcpse"
        Me.Btn_Refresh_Mcpse.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Refresh_Mcpse.TabIndex = 79
        Me.Btn_Refresh_Mcpse.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Me.Btn_Refresh_Mcpse, "Localiza")
        Me.Btn_Refresh_Mcpse.UseVisualStyleBackColor = True
        'Chk_Abertura_Carga
        Me.Chk_Abertura_Carga.AutoSize = True
        Me.Chk_Abertura_Carga.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Abertura_Carga.Checked = True
        Me.Chk_Abertura_Carga.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Abertura_Carga.Location = New System.Drawing.Point(209, 22)
        Me.Chk_Abertura_Carga.Name = "Chk_Abertura_Carga"
        Me.Chk_Abertura_Carga.Size = New System.Drawing.Size(109, 19)
        Me.Chk_Abertura_Carga.TabIndex = 2
        Me.Chk_Abertura_Carga.TabStop = False
        Me.Chk_Abertura_Carga.Text = "Abertura Carga:"
        Me.Chk_Abertura_Carga.UseVisualStyleBackColor = True
        'Txt_Tempo_Religamento
        Me.Txt_Tempo_Religamento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tempo_Religamento.Location = New System.Drawing.Point(893, 209)
        Me.Txt_Tempo_Religamento.MaxLength = 20
        Me.Txt_Tempo_Religamento.Name = "Txt_Tempo_Religamento"
        Me.Txt_Tempo_Religamento.Size = New System.Drawing.Size(45, 23)
        Me.Txt_Tempo_Religamento.TabIndex = 75
        Me.Txt_Tempo_Religamento.Text = "0,00"
        Me.Txt_Tempo_Religamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Gbx_Dados
        Me.Gbx_Dados.Controls.Add(Me.Chk_Abertura_Carga)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Location = New System.Drawing.Point(8, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(950, 81)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados do Equipamento Compensador Reativo"
        'Chk_Ativo
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(885, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 3
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        'Txt_Descricao
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(73, 49)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.Size = New System.Drawing.Size(869, 23)
        Me.Txt_Descricao.TabIndex = 5
        'Lbl_Descricao
        Me.Lbl_Descricao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Descricao.AutoSize = True
        Me.Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Descricao.Location = New System.Drawing.Point(6, 52)
        Me.Lbl_Descricao.Name = "Lbl_Descricao"
        Me.Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Descricao.TabIndex = 4
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Id
        Me.Txt_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id.Location = New System.Drawing.Point(73, 20)
        Me.Txt_Id.MaxLength = 20
        Me.Txt_Id.Name = "Txt_Id"
        Me.Txt_Id.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id.TabIndex = 1
        Me.Txt_Id.Text = "0"
        Me.Txt_Id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Lbl_Id
        Me.Lbl_Id.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Id.AutoSize = True
        Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id.Location = New System.Drawing.Point(6, 23)
        Me.Lbl_Id.Name = "Lbl_Id"
        Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id.TabIndex = 0
        Me.Lbl_Id.Text = "Código:"
        Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Tcl_Dados
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Outros)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Localizacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_MCPSE)
        Me.Tcl_Dados.Location = New System.Drawing.Point(8, 144)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(956, 268)
        Me.Tcl_Dados.TabIndex = 2
        'Tcl_Dados_Tpg_Principal
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Retirado)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Retirado)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Tempo_Religamento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Manutencao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tempo_Religamento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Manutencao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Movimentacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Inspencao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Qt_Fases)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Qt_Fases)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Fabricacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Compra)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Movimentacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Fabricacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Inspencao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Compra)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Posicao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Posicao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Posicao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Posicao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Posicao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Posicao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Posicao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Posicao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Posicao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Posicao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Situacao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Situacao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Situacao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Situacao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Situacao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Situacao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Situacao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Situacao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Situacao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Situacao_Eq_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_In_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(948, 240)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        'Dtp_Dt_Retirado
        Me.Dtp_Dt_Retirado.Enabled = False
        Me.Dtp_Dt_Retirado.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirado.Location = New System.Drawing.Point(104, 209)
        Me.Dtp_Dt_Retirado.Name = "Dtp_Dt_Retirado"
        Me.Dtp_Dt_Retirado.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Retirado.TabIndex = 61
        Me.Dtp_Dt_Retirado.TabStop = False
        'Lbl_Dt_Retirado
        Me.Lbl_Dt_Retirado.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado.AutoSize = True
        Me.Lbl_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado.Location = New System.Drawing.Point(7, 213)
        Me.Lbl_Dt_Retirado.Name = "Lbl_Dt_Retirado"
        Me.Lbl_Dt_Retirado.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Dt_Retirado.TabIndex = 60
        Me.Lbl_Dt_Retirado.Text = "Retirado:"
        Me.Lbl_Dt_Retirado.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Sg_Tipo_Eq_Compensador_Reativo
        Me.Txt_Sg_Tipo_Eq_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Eq_Compensador_Reativo.Enabled = False
        Me.Txt_Sg_Tipo_Eq_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Eq_Compensador_Reativo.Location = New System.Drawing.Point(380, 122)
        Me.Txt_Sg_Tipo_Eq_Compensador_Reativo.MaxLength = 2
        Me.Txt_Sg_Tipo_Eq_Compensador_Reativo.Name = "Txt_Sg_Tipo_Eq_Compensador_Reativo"
        Me.Txt_Sg_Tipo_Eq_Compensador_Reativo.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Eq_Compensador_Reativo.TabIndex = 48
        Me.Txt_Sg_Tipo_Eq_Compensador_Reativo.TabStop = False
        Me.Txt_Sg_Tipo_Eq_Compensador_Reativo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Lbl_Tipo_Eq_Compensador_Reativo
        Me.Lbl_Tipo_Eq_Compensador_Reativo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Eq_Compensador_Reativo.AutoSize = True
        Me.Lbl_Tipo_Eq_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Eq_Compensador_Reativo.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Tipo_Eq_Compensador_Reativo.Name = "Lbl_Tipo_Eq_Compensador_Reativo"
        Me.Lbl_Tipo_Eq_Compensador_Reativo.Size = New System.Drawing.Size(58, 15)
        Me.Lbl_Tipo_Eq_Compensador_Reativo.TabIndex = 40
        Me.Lbl_Tipo_Eq_Compensador_Reativo.Text = "Tp.Equip.:"
        Me.Lbl_Tipo_Eq_Compensador_Reativo.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Ds_Tipo_Eq_Compensador_Reativo
        Me.Txt_Ds_Tipo_Eq_Compensador_Reativo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Eq_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Eq_Compensador_Reativo.Enabled = False
        Me.Txt_Ds_Tipo_Eq_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Eq_Compensador_Reativo.Location = New System.Drawing.Point(422, 122)
        Me.Txt_Ds_Tipo_Eq_Compensador_Reativo.MaxLength = 255
        Me.Txt_Ds_Tipo_Eq_Compensador_Reativo.Name = "Txt_Ds_Tipo_Eq_Compensador_Reativo"
        Me.Txt_Ds_Tipo_Eq_Compensador_Reativo.Size = New System.Drawing.Size(516, 23)
        Me.Txt_Ds_Tipo_Eq_Compensador_Reativo.TabIndex = 49
        Me.Txt_Ds_Tipo_Eq_Compensador_Reativo.TabStop = False
        'Lbl_Material_Almox
        Me.Lbl_Material_Almox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Material_Almox.AutoSize = True
        Me.Lbl_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Material_Almox.Name = "Lbl_Material_Almox"
        Me.Lbl_Material_Almox.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Material_Almox.TabIndex = 50
        Me.Lbl_Material_Almox.Text = "Cód. Almox:"
        Me.Lbl_Material_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Id_Material_Almox
        Me.Txt_Id_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox.Location = New System.Drawing.Point(104, 151)
        Me.Txt_Id_Material_Almox.MaxLength = 20
        Me.Txt_Id_Material_Almox.Name = "Txt_Id_Material_Almox"
        Me.Txt_Id_Material_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox.TabIndex = 51
        Me.Txt_Id_Material_Almox.Text = "0"
        Me.Txt_Id_Material_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Txt_Ds_Material_Almox
        Me.Txt_Ds_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox.Enabled = False
        Me.Txt_Ds_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox.Location = New System.Drawing.Point(357, 151)
        Me.Txt_Ds_Material_Almox.MaxLength = 255
        Me.Txt_Ds_Material_Almox.Name = "Txt_Ds_Material_Almox"
        Me.Txt_Ds_Material_Almox.Size = New System.Drawing.Size(581, 23)
        Me.Txt_Ds_Material_Almox.TabIndex = 57
        'Txt_Id_Tipo_Eq_Compensador_Reativo
        Me.Txt_Id_Tipo_Eq_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Eq_Compensador_Reativo.Location = New System.Drawing.Point(104, 122)
        Me.Txt_Id_Tipo_Eq_Compensador_Reativo.MaxLength = 20
        Me.Txt_Id_Tipo_Eq_Compensador_Reativo.Name = "Txt_Id_Tipo_Eq_Compensador_Reativo"
        Me.Txt_Id_Tipo_Eq_Compensador_Reativo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Eq_Compensador_Reativo.TabIndex = 41
        Me.Txt_Id_Tipo_Eq_Compensador_Reativo.Text = "0"
        Me.Txt_Id_Tipo_Eq_Compensador_Reativo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Lbl_Dt_Manutencao
        Me.Lbl_Dt_Manutencao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Manutencao.AutoSize = True
        Me.Lbl_Dt_Manutencao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Manutencao.Location = New System.Drawing.Point(207, 184)
        Me.Lbl_Dt_Manutencao.Name = "Lbl_Dt_Manutencao"
        Me.Lbl_Dt_Manutencao.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Dt_Manutencao.TabIndex = 62
        Me.Lbl_Dt_Manutencao.Text = "Manutenção:"
        Me.Lbl_Dt_Manutencao.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Lbl_Tempo_Religamento
        Me.Lbl_Tempo_Religamento.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tempo_Religamento.AutoSize = True
        Me.Lbl_Tempo_Religamento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tempo_Religamento.Location = New System.Drawing.Point(771, 213)
        Me.Lbl_Tempo_Religamento.Name = "Lbl_Tempo_Religamento"
        Me.Lbl_Tempo_Religamento.Size = New System.Drawing.Size(116, 15)
        Me.Lbl_Tempo_Religamento.TabIndex = 74
        Me.Lbl_Tempo_Religamento.Text = "Tempo Religamento:"
        Me.Lbl_Tempo_Religamento.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Dtp_Dt_Manutencao
        Me.Dtp_Dt_Manutencao.Enabled = False
        Me.Dtp_Dt_Manutencao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Manutencao.Location = New System.Drawing.Point(303, 180)
        Me.Dtp_Dt_Manutencao.Name = "Dtp_Dt_Manutencao"
        Me.Dtp_Dt_Manutencao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Manutencao.TabIndex = 63
        Me.Dtp_Dt_Manutencao.TabStop = False
        'Lbl_Dt_Movimentacao
        Me.Lbl_Dt_Movimentacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Movimentacao.AutoSize = True
        Me.Lbl_Dt_Movimentacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Movimentacao.Location = New System.Drawing.Point(207, 213)
        Me.Lbl_Dt_Movimentacao.Name = "Lbl_Dt_Movimentacao"
        Me.Lbl_Dt_Movimentacao.Size = New System.Drawing.Size(90, 15)
        Me.Lbl_Dt_Movimentacao.TabIndex = 64
        Me.Lbl_Dt_Movimentacao.Text = "Movimentação:"
        Me.Lbl_Dt_Movimentacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Lbl_Dt_Inspencao
        Me.Lbl_Dt_Inspencao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Inspencao.AutoSize = True
        Me.Lbl_Dt_Inspencao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Inspencao.Location = New System.Drawing.Point(417, 184)
        Me.Lbl_Dt_Inspencao.Name = "Lbl_Dt_Inspencao"
        Me.Lbl_Dt_Inspencao.Size = New System.Drawing.Size(64, 15)
        Me.Lbl_Dt_Inspencao.TabIndex = 66
        Me.Lbl_Dt_Inspencao.Text = "Inspenção:"
        Me.Lbl_Dt_Inspencao.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Qt_Fases
        Me.Txt_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qt_Fases.Location = New System.Drawing.Point(893, 180)
        Me.Txt_Qt_Fases.MaxLength = 1
        Me.Txt_Qt_Fases.Name = "Txt_Qt_Fases"
        Me.Txt_Qt_Fases.Size = New System.Drawing.Size(45, 23)
        Me.Txt_Qt_Fases.TabIndex = 73
        Me.Txt_Qt_Fases.Text = "0"
        Me.Txt_Qt_Fases.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Lbl_Qt_Fases
        Me.Lbl_Qt_Fases.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases.AutoSize = True
        Me.Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases.Location = New System.Drawing.Point(771, 184)
        Me.Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
        Me.Lbl_Qt_Fases.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases.TabIndex = 72
        Me.Lbl_Qt_Fases.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Lbl_Dt_Fabricacao
        Me.Lbl_Dt_Fabricacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Fabricacao.AutoSize = True
        Me.Lbl_Dt_Fabricacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Fabricacao.Location = New System.Drawing.Point(597, 213)
        Me.Lbl_Dt_Fabricacao.Name = "Lbl_Dt_Fabricacao"
        Me.Lbl_Dt_Fabricacao.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_Dt_Fabricacao.TabIndex = 70
        Me.Lbl_Dt_Fabricacao.Text = "Fabricação:"
        Me.Lbl_Dt_Fabricacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Lbl_Dt_Compra
        Me.Lbl_Dt_Compra.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Compra.AutoSize = True
        Me.Lbl_Dt_Compra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Compra.Location = New System.Drawing.Point(597, 184)
        Me.Lbl_Dt_Compra.Name = "Lbl_Dt_Compra"
        Me.Lbl_Dt_Compra.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Dt_Compra.TabIndex = 68
        Me.Lbl_Dt_Compra.Text = "Compra:"
        Me.Lbl_Dt_Compra.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Dtp_Dt_Movimentacao
        Me.Dtp_Dt_Movimentacao.Enabled = False
        Me.Dtp_Dt_Movimentacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Movimentacao.Location = New System.Drawing.Point(303, 209)
        Me.Dtp_Dt_Movimentacao.Name = "Dtp_Dt_Movimentacao"
        Me.Dtp_Dt_Movimentacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Movimentacao.TabIndex = 65
        Me.Dtp_Dt_Movimentacao.TabStop = False
        'Dtp_Dt_Fabricacao
        Me.Dtp_Dt_Fabricacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Fabricacao.Location = New System.Drawing.Point(670, 209)
        Me.Dtp_Dt_Fabricacao.Name = "Dtp_Dt_Fabricacao"
        Me.Dtp_Dt_Fabricacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Fabricacao.TabIndex = 71
        'Lbl_Dt_Instalacao
        Me.Lbl_Dt_Instalacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(7, 184)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 58
        Me.Lbl_Dt_Instalacao.Text = "Instalação:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Dtp_Dt_Inspencao
        Me.Dtp_Dt_Inspencao.Enabled = False
        Me.Dtp_Dt_Inspencao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Inspencao.Location = New System.Drawing.Point(487, 180)
        Me.Dtp_Dt_Inspencao.Name = "Dtp_Dt_Inspencao"
        Me.Dtp_Dt_Inspencao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Inspencao.TabIndex = 67
        'Dtp_Dt_Compra
        Me.Dtp_Dt_Compra.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Compra.Location = New System.Drawing.Point(670, 180)
        Me.Dtp_Dt_Compra.Name = "Dtp_Dt_Compra"
        Me.Dtp_Dt_Compra.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Compra.TabIndex = 69
        'Dtp_Dt_Instalacao
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(104, 180)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 59
        'Txt_Sg_Posicao_Eq_Compensador_Reativo
        Me.Txt_Sg_Posicao_Eq_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Posicao_Eq_Compensador_Reativo.Enabled = False
        Me.Txt_Sg_Posicao_Eq_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Posicao_Eq_Compensador_Reativo.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Posicao_Eq_Compensador_Reativo.MaxLength = 20
        Me.Txt_Sg_Posicao_Eq_Compensador_Reativo.Name = "Txt_Sg_Posicao_Eq_Compensador_Reativo"
        Me.Txt_Sg_Posicao_Eq_Compensador_Reativo.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Posicao_Eq_Compensador_Reativo.TabIndex = 38
        Me.Txt_Sg_Posicao_Eq_Compensador_Reativo.TabStop = False
        Me.Txt_Sg_Posicao_Eq_Compensador_Reativo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Lbl_Posicao_Eq_Compensador_Reativo
        Me.Lbl_Posicao_Eq_Compensador_Reativo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Posicao_Eq_Compensador_Reativo.AutoSize = True
        Me.Lbl_Posicao_Eq_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_Eq_Compensador_Reativo.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Posicao_Eq_Compensador_Reativo.Name = "Lbl_Posicao_Eq_Compensador_Reativo"
        Me.Lbl_Posicao_Eq_Compensador_Reativo.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_Eq_Compensador_Reativo.TabIndex = 30
        Me.Lbl_Posicao_Eq_Compensador_Reativo.Text = "Posição:"
        Me.Lbl_Posicao_Eq_Compensador_Reativo.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Txt_Ds_Posicao_Eq_Compensador_Reativo
        Me.Txt_Ds_Posicao_Eq_Compensador_Reativo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Posicao_Eq_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Posicao_Eq_Compensador_Reativo.Enabled = False
        Me.Txt_Ds_Posicao_Eq_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Posicao_Eq_Compensador_Reativo.Location = New System.Drawing.Point(487, 94)
        Me.Txt_Ds_Posicao_Eq_Compensador_Reativo.MaxLength = 255
    End Sub

End Class
