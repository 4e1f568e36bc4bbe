Partial Public Class Frm_Cadastro_Eq_Regulador
    Inherits System.Windows.Forms.Form

#Region "Componentes Graficos"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Btn_Localiza_Situacao_Eq_Regulador
        '
        Me.Btn_Localiza_Situacao_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Situacao_Eq_Regulador
        '
        Me.Btn_Cadastro_Situacao_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Situacao_Eq_Regulador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Situacao_Eq_Regulador.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Situacao_Eq_Regulador.Name = "Btn_Cadastro_Situacao_Eq_Regulador"
        Me.Btn_Cadastro_Situacao_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Eq_Regulador.TabIndex = 7
        Me.Btn_Cadastro_Situacao_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Eq_Regulador, "Cadastro")
        Me.Btn_Cadastro_Situacao_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Situacao_Eq_Regulador
        '
        Me.Btn_Reg_Ant_Situacao_Eq_Regulador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Situacao_Eq_Regulador.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Situacao_Eq_Regulador.Name = "Btn_Reg_Ant_Situacao_Eq_Regulador"
        Me.Btn_Reg_Ant_Situacao_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Situacao_Eq_Regulador.TabIndex = 4
        Me.Btn_Reg_Ant_Situacao_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Situacao_Eq_Regulador, "Registro Anterior")
        Me.Btn_Reg_Ant_Situacao_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Situacao_Eq_Regulador
        '
        Me.Btn_Reg_Prox_Situacao_Eq_Regulador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Situacao_Eq_Regulador.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Situacao_Eq_Regulador.Name = "Btn_Reg_Prox_Situacao_Eq_Regulador"
        Me.Btn_Reg_Prox_Situacao_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Situacao_Eq_Regulador.TabIndex = 5
        Me.Btn_Reg_Prox_Situacao_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Situacao_Eq_Regulador, "Próximo Registro")
        Me.Btn_Reg_Prox_Situacao_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Situacao_Eq_Regulador
        '
        Me.Btn_Reg_Ult_Situacao_Eq_Regulador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Situacao_Eq_Regulador.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Situacao_Eq_Regulador.Name = "Btn_Reg_Ult_Situacao_Eq_Regulador"
        Me.Btn_Reg_Ult_Situacao_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Situacao_Eq_Regulador.TabIndex = 6
        Me.Btn_Reg_Ult_Situacao_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Situacao_Eq_Regulador, "Último Registro")
        Me.Btn_Reg_Ult_Situacao_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Situacao_Eq_Regulador
        '
        Me.Btn_Reg_Pri_Situacao_Eq_Regulador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Situacao_Eq_Regulador.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Situacao_Eq_Regulador.Name = "Btn_Reg_Pri_Situacao_Eq_Regulador"
        Me.Btn_Reg_Pri_Situacao_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Situacao_Eq_Regulador.TabIndex = 3
        Me.Btn_Reg_Pri_Situacao_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Situacao_Eq_Regulador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Situacao_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Relacao_Potencia
        '
        Me.Btn_Localiza_Relacao_Potencia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Relacao_Potencia.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Relacao_Potencia.Location = New System.Drawing.Point(238, 181)
        Me.Btn_Localiza_Relacao_Potencia.Name = "Btn_Localiza_Relacao_Potencia"
        Me.Btn_Localiza_Relacao_Potencia.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Relacao_Potencia.TabIndex = 61
        Me.Btn_Localiza_Relacao_Potencia.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Relacao_Potencia, "Localiza")
        Me.Btn_Localiza_Relacao_Potencia.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Relacao_Potencia
        '
        Me.Btn_Cadastro_Relacao_Potencia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Relacao_Potencia.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Relacao_Potencia.Location = New System.Drawing.Point(353, 181)
        Me.Btn_Cadastro_Relacao_Potencia.Name = "Btn_Cadastro_Relacao_Potencia"
        Me.Btn_Cadastro_Relacao_Potencia.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Relacao_Potencia.TabIndex = 66
        Me.Btn_Cadastro_Relacao_Potencia.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Relacao_Potencia, "Cadastro")
        Me.Btn_Cadastro_Relacao_Potencia.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Relacao_Potencia
        '
        Me.Btn_Reg_Ant_Relacao_Potencia.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Relacao_Potencia.Location = New System.Drawing.Point(284, 181)
        Me.Btn_Reg_Ant_Relacao_Potencia.Name = "Btn_Reg_Ant_Relacao_Potencia"
        Me.Btn_Reg_Ant_Relacao_Potencia.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Relacao_Potencia.TabIndex = 63
        Me.Btn_Reg_Ant_Relacao_Potencia.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Relacao_Potencia, "Registro Anterior")
        Me.Btn_Reg_Ant_Relacao_Potencia.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Relacao_Potencia
        '
        Me.Btn_Reg_Prox_Relacao_Potencia.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Relacao_Potencia.Location = New System.Drawing.Point(307, 181)
        Me.Btn_Reg_Prox_Relacao_Potencia.Name = "Btn_Reg_Prox_Relacao_Potencia"
        Me.Btn_Reg_Prox_Relacao_Potencia.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Relacao_Potencia.TabIndex = 64
        Me.Btn_Reg_Prox_Relacao_Potencia.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Relacao_Potencia, "Próximo Registro")
        Me.Btn_Reg_Prox_Relacao_Potencia.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Relacao_Potencia
        '
        Me.Btn_Reg_Pri_Relacao_Potencia.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Relacao_Potencia.Location = New System.Drawing.Point(261, 181)
        Me.Btn_Reg_Pri_Relacao_Potencia.Name = "Btn_Reg_Pri_Relacao_Potencia"
        Me.Btn_Reg_Pri_Relacao_Potencia.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Relacao_Potencia.TabIndex = 62
        Me.Btn_Reg_Pri_Relacao_Potencia.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Relacao_Potencia, "Primeiro Registro")
        Me.Btn_Reg_Pri_Relacao_Potencia.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Relacao_Potencia
        '
        Me.Btn_Reg_Ult_Relacao_Potencia.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Relacao_Potencia.Location = New System.Drawing.Point(330, 181)
        Me.Btn_Reg_Ult_Relacao_Potencia.Name = "Btn_Reg_Ult_Relacao_Potencia"
        Me.Btn_Reg_Ult_Relacao_Potencia.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Relacao_Potencia.TabIndex = 65
        Me.Btn_Reg_Ult_Relacao_Potencia.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Relacao_Potencia, "Último Registro")
        Me.Btn_Reg_Ult_Relacao_Potencia.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Location = New System.Drawing.Point(330, 7)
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
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Location = New System.Drawing.Point(261, 7)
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
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Location = New System.Drawing.Point(307, 7)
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
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Location = New System.Drawing.Point(284, 7)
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
        Me.Btn_Cadastro_Tipo_Fases_Polos.Location = New System.Drawing.Point(353, 7)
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
        Me.Btn_Localiza_Tipo_Fases_Polos.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Fases_Polos.Name = "Btn_Localiza_Tipo_Fases_Polos"
        Me.Btn_Localiza_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Fases_Polos.TabIndex = 2
        Me.Btn_Localiza_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Fases_Polos, "Localiza")
        Me.Btn_Localiza_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Instalacao
        '
        Me.Btn_Reg_Ult_Tipo_Instalacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Instalacao.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Instalacao.Name = "Btn_Reg_Ult_Tipo_Instalacao"
        Me.Btn_Reg_Ult_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Instalacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Instalacao
        '
        Me.Btn_Reg_Pri_Tipo_Instalacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Instalacao.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Instalacao.Name = "Btn_Reg_Pri_Tipo_Instalacao"
        Me.Btn_Reg_Pri_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Instalacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Instalacao
        '
        Me.Btn_Reg_Prox_Tipo_Instalacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Instalacao.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Instalacao.Name = "Btn_Reg_Prox_Tipo_Instalacao"
        Me.Btn_Reg_Prox_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Instalacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Instalacao
        '
        Me.Btn_Reg_Ant_Tipo_Instalacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Instalacao.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Instalacao.Name = "Btn_Reg_Ant_Tipo_Instalacao"
        Me.Btn_Reg_Ant_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Instalacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Instalacao
        '
        Me.Btn_Cadastro_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Instalacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Instalacao.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Instalacao.Name = "Btn_Cadastro_Tipo_Instalacao"
        Me.Btn_Cadastro_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Instalacao.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Instalacao, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Instalacao
        '
        Me.Btn_Localiza_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Instalacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Instalacao.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Instalacao.Name = "Btn_Localiza_Tipo_Instalacao"
        Me.Btn_Localiza_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Instalacao.TabIndex = 22
        Me.Btn_Localiza_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Instalacao, "Localiza")
        Me.Btn_Localiza_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Txt_Vl_Tr
        '
        Me.Txt_Vl_Tr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tr.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Vl_Tr.MaxLength = 20
        Me.Txt_Vl_Tr.Name = "Txt_Vl_Tr"
        Me.Txt_Vl_Tr.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Tr.TabIndex = 39
        Me.Txt_Vl_Tr.Text = "0,00000"
        Me.Txt_Vl_Tr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Tr, "Reatância percentual do primário para o secundário(%)")
        '
        'Btn_Reg_Ult_Material_Almox
        '
        Me.Btn_Reg_Ult_Material_Almox.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Material_Almox.Location = New System.Drawing.Point(328, 210)
        Me.Btn_Reg_Ult_Material_Almox.Name = "Btn_Reg_Ult_Material_Almox"
        Me.Btn_Reg_Ult_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Material_Almox.TabIndex = 74
        Me.Btn_Reg_Ult_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Material_Almox, "Último Registro do Material no Almox")
        Me.Btn_Reg_Ult_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Material_Almox
        '
        Me.Btn_Reg_Pri_Material_Almox.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Material_Almox.Location = New System.Drawing.Point(259, 210)
        Me.Btn_Reg_Pri_Material_Almox.Name = "Btn_Reg_Pri_Material_Almox"
        Me.Btn_Reg_Pri_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Material_Almox.TabIndex = 71
        Me.Btn_Reg_Pri_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Material_Almox, "Primeiro Registro do Material no Almox")
        Me.Btn_Reg_Pri_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Material_Almox
        '
        Me.Btn_Reg_Prox_Material_Almox.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Material_Almox.Location = New System.Drawing.Point(305, 210)
        Me.Btn_Reg_Prox_Material_Almox.Name = "Btn_Reg_Prox_Material_Almox"
        Me.Btn_Reg_Prox_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Material_Almox.TabIndex = 73
        Me.Btn_Reg_Prox_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Material_Almox, "Próximo Registro do Material no Almox")
        Me.Btn_Reg_Prox_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Material_Almox
        '
        Me.Btn_Reg_Ant_Material_Almox.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Material_Almox.Location = New System.Drawing.Point(282, 210)
        Me.Btn_Reg_Ant_Material_Almox.Name = "Btn_Reg_Ant_Material_Almox"
        Me.Btn_Reg_Ant_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Material_Almox.TabIndex = 72
        Me.Btn_Reg_Ant_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Material_Almox, "Registro Anterior do Material no Almox")
        Me.Btn_Reg_Ant_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Material_Almox
        '
        Me.Btn_Localiza_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Material_Almox.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Material_Almox.Location = New System.Drawing.Point(236, 210)
        Me.Btn_Localiza_Material_Almox.Name = "Btn_Localiza_Material_Almox"
        Me.Btn_Localiza_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Material_Almox.TabIndex = 70
        Me.Btn_Localiza_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Material_Almox, "Localiza o Material no Almox")
        Me.Btn_Localiza_Material_Almox.UseVisualStyleBackColor = True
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
        Me.Btn_Cadastro_Regiao.TabIndex = 57
        Me.Btn_Cadastro_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Regiao, "Cadastro")
        Me.Btn_Cadastro_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Refresh_Mcpse
        '
        Me.Btn_Refresh_Mcpse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Refresh_Mcpse.Image = My.Resources.Resources._22
        Me.Btn_Refresh_Mcpse.Location = New System.Drawing.Point(345, 155)
        Me.Btn_Refresh_Mcpse.Name = "Btn_Refresh_Mcpse"
        Me.Btn_Refresh_Mcpse.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Refresh_Mcpse.TabIndex = 78
        Me.Btn_Refresh_Mcpse.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Refresh_Mcpse, "Localiza")
        Me.Btn_Refresh_Mcpse.UseVisualStyleBackColor = True
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Location = New System.Drawing.Point(8, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(956, 80)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados do Equipamento Regulador"
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(893, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 2
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Txt_Descricao
        '
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(73, 49)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.Size = New System.Drawing.Size(877, 23)
        Me.Txt_Descricao.TabIndex = 4
        '
        'Lbl_Descricao
        '
        Me.Lbl_Descricao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Descricao.AutoSize = True
        Me.Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Descricao.Location = New System.Drawing.Point(6, 52)
        Me.Lbl_Descricao.Name = "Lbl_Descricao"
        Me.Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Descricao.TabIndex = 3
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Faseamento)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Outros)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Localizacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_MCPSE)
        Me.Tcl_Dados.Location = New System.Drawing.Point(8, 143)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(956, 266)
        Me.Tcl_Dados.TabIndex = 2
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Relacao_Potencia)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Relacao_Potencia)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Relacao_Potencia)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Relacao_Potencia)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Relacao_Potencia)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Relacao_Potencia)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Relacao_Potencia)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Relacao_Potencia)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Relacao_Potencia)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Material_Almox)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Relacao_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Eq_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Eq_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Eq_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Eq_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Eq_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Eq_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Eq_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Eq_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Eq_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Eq_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Un_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Un_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Un_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Un_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Un_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_In_Un_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Un_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Un_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Un_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Un_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(948, 238)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Lbl_Relacao_Potencia
        '
        Me.Lbl_Relacao_Potencia.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Relacao_Potencia.AutoSize = True
        Me.Lbl_Relacao_Potencia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Relacao_Potencia.Location = New System.Drawing.Point(7, 185)
        Me.Lbl_Relacao_Potencia.Name = "Lbl_Relacao_Potencia"
        Me.Lbl_Relacao_Potencia.Size = New System.Drawing.Size(75, 15)
        Me.Lbl_Relacao_Potencia.TabIndex = 59
        Me.Lbl_Relacao_Potencia.Text = "Rel.Potência:"
        Me.Lbl_Relacao_Potencia.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Relacao_Potencia
        '
        Me.Txt_Id_Relacao_Potencia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Relacao_Potencia.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Id_Relacao_Potencia.MaxLength = 20
        Me.Txt_Id_Relacao_Potencia.Name = "Txt_Id_Relacao_Potencia"
        Me.Txt_Id_Relacao_Potencia.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Relacao_Potencia.TabIndex = 60
        Me.Txt_Id_Relacao_Potencia.Text = "0"
        Me.Txt_Id_Relacao_Potencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Relacao_Potencia
        '
        Me.Txt_Ds_Relacao_Potencia.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Relacao_Potencia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Relacao_Potencia.Location = New System.Drawing.Point(380, 181)
        Me.Txt_Ds_Relacao_Potencia.MaxLength = 255
        Me.Txt_Ds_Relacao_Potencia.Name = "Txt_Ds_Relacao_Potencia"
        Me.Txt_Ds_Relacao_Potencia.ReadOnly = True
        Me.Txt_Ds_Relacao_Potencia.Size = New System.Drawing.Size(562, 23)
        Me.Txt_Ds_Relacao_Potencia.TabIndex = 67
        Me.Txt_Ds_Relacao_Potencia.TabStop = False
        '
        'Lbl_Material_Almox
        '
        Me.Lbl_Material_Almox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Material_Almox.AutoSize = True
        Me.Lbl_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox.Location = New System.Drawing.Point(7, 214)
        Me.Lbl_Material_Almox.Name = "Lbl_Material_Almox"
        Me.Lbl_Material_Almox.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Material_Almox.TabIndex = 68
        Me.Lbl_Material_Almox.Text = "Cód. Almox:"
        Me.Lbl_Material_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Material_Almox
        '
        Me.Txt_Id_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox.Location = New System.Drawing.Point(104, 210)
        Me.Txt_Id_Material_Almox.MaxLength = 20
        Me.Txt_Id_Material_Almox.Name = "Txt_Id_Material_Almox"
        Me.Txt_Id_Material_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox.TabIndex = 69
        Me.Txt_Id_Material_Almox.Text = "0"
        Me.Txt_Id_Material_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Material_Almox
        '
        Me.Txt_Ds_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox.Location = New System.Drawing.Point(357, 210)
        Me.Txt_Ds_Material_Almox.MaxLength = 255
        Me.Txt_Ds_Material_Almox.Name = "Txt_Ds_Material_Almox"
        Me.Txt_Ds_Material_Almox.ReadOnly = True
        Me.Txt_Ds_Material_Almox.Size = New System.Drawing.Size(589, 23)
        Me.Txt_Ds_Material_Almox.TabIndex = 75
        Me.Txt_Ds_Material_Almox.TabStop = False
        '
        'Lbl_Relacao_Corrente
        '
        Me.Lbl_Relacao_Corrente.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Relacao_Corrente.AutoSize = True
        Me.Lbl_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Relacao_Corrente.Location = New System.Drawing.Point(7, 156)
        Me.Lbl_Relacao_Corrente.Name = "Lbl_Relacao_Corrente"
        Me.Lbl_Relacao_Corrente.Size = New System.Drawing.Size(75, 15)
        Me.Lbl_Relacao_Corrente.TabIndex = 50
        Me.Lbl_Relacao_Corrente.Text = "Rel.Corrente:"
        Me.Lbl_Relacao_Corrente.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Relacao_Corrente
        '
        Me.Txt_Ds_Relacao_Corrente.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Relacao_Corrente.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Ds_Relacao_Corrente.MaxLength = 255
        Me.Txt_Ds_Relacao_Corrente.Name = "Txt_Ds_Relacao_Corrente"
        Me.Txt_Ds_Relacao_Corrente.ReadOnly = True
        Me.Txt_Ds_Relacao_Corrente.Size = New System.Drawing.Size(562, 23)
        Me.Txt_Ds_Relacao_Corrente.TabIndex = 58
        Me.Txt_Ds_Relacao_Corrente.TabStop = False
        '
        'Txt_Id_Relacao_Corrente
        '
        Me.Txt_Id_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Relacao_Corrente.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Relacao_Corrente.MaxLength = 20
        Me.Txt_Id_Relacao_Corrente.Name = "Txt_Id_Relacao_Corrente"
        Me.Txt_Id_Relacao_Corrente.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Relacao_Corrente.TabIndex = 51
        Me.Txt_Id_Relacao_Corrente.Text = "0"
        Me.Txt_Id_Relacao_Corrente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Corrente
        '
        Me.Lbl_Tipo_Corrente.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Corrente.AutoSize = True
        Me.Lbl_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Corrente.Location = New System.Drawing.Point(7, 127)
        Me.Lbl_Tipo_Corrente.Name = "Lbl_Tipo_Corrente"
        Me.Lbl_Tipo_Corrente.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Tipo_Corrente.TabIndex = 40
        Me.Lbl_Tipo_Corrente.Text = "Cor. Nom.(A):"
        Me.Lbl_Tipo_Corrente.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Tipo_Corrente
        '
        Me.Txt_Vl_Tipo_Corrente.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Corrente.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Vl_Tipo_Corrente.MaxLength = 18
        Me.Txt_Vl_Tipo_Corrente.Name = "Txt_Vl_Tipo_Corrente"
        Me.Txt_Vl_Tipo_Corrente.ReadOnly = True
        Me.Txt_Vl_Tipo_Corrente.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Corrente.TabIndex = 48
        Me.Txt_Vl_Tipo_Corrente.TabStop = False
        Me.Txt_Vl_Tipo_Corrente.Text = "0,00"
        Me.Txt_Vl_Tipo_Corrente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Corrente
        '
        Me.Txt_Ds_Tipo_Corrente.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Corrente.Location = New System.Drawing.Point(487, 123)
        Me.Txt_Ds_Tipo_Corrente.MaxLength = 255
        Me.Txt_Ds_Tipo_Corrente.Name = "Txt_Ds_Tipo_Corrente"
        Me.Txt_Ds_Tipo_Corrente.ReadOnly = True
        Me.Txt_Ds_Tipo_Corrente.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Corrente.TabIndex = 49
        Me.Txt_Ds_Tipo_Corrente.TabStop = False
        '
        'Txt_Id_Tipo_Corrente
        '
        Me.Txt_Id_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Corrente.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Tipo_Corrente.MaxLength = 20
        Me.Txt_Id_Tipo_Corrente.Name = "Txt_Id_Tipo_Corrente"
        Me.Txt_Id_Tipo_Corrente.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Corrente.TabIndex = 41
        Me.Txt_Id_Tipo_Corrente.Text = "0"
        Me.Txt_Id_Tipo_Corrente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Potencia_Aparente
        '
        Me.Txt_Ds_Tipo_Potencia_Aparente.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Potencia_Aparente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(487, 94)
        Me.Txt_Ds_Tipo_Potencia_Aparente.MaxLength = 255
        Me.Txt_Ds_Tipo_Potencia_Aparente.Name = "Txt_Ds_Tipo_Potencia_Aparente"
        Me.Txt_Ds_Tipo_Potencia_Aparente.ReadOnly = True
        Me.Txt_Ds_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Potencia_Aparente.TabIndex = 39
        Me.Txt_Ds_Tipo_Potencia_Aparente.TabStop = False
        '
        'Txt_Id_Tipo_Potencia_Aparente
        '
        Me.Txt_Id_Tipo_Potencia_Aparente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Tipo_Potencia_Aparente.MaxLength = 20
        Me.Txt_Id_Tipo_Potencia_Aparente.Name = "Txt_Id_Tipo_Potencia_Aparente"
        Me.Txt_Id_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Potencia_Aparente.TabIndex = 31
        Me.Txt_Id_Tipo_Potencia_Aparente.Text = "0"
        Me.Txt_Id_Tipo_Potencia_Aparente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Potencia_Aparente
        '
        Me.Lbl_Tipo_Potencia_Aparente.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Potencia_Aparente.AutoSize = True
        Me.Lbl_Tipo_Potencia_Aparente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Tipo_Potencia_Aparente.Name = "Lbl_Tipo_Potencia_Aparente"
        Me.Lbl_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Tipo_Potencia_Aparente.TabIndex = 30
        Me.Lbl_Tipo_Potencia_Aparente.Text = "Pot.Nominal:"
        Me.Lbl_Tipo_Potencia_Aparente.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Tipo_Potencia_Aparente
        '
        Me.Txt_Vl_Tipo_Potencia_Aparente.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Potencia_Aparente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Vl_Tipo_Potencia_Aparente.MaxLength = 18
        Me.Txt_Vl_Tipo_Potencia_Aparente.Name = "Txt_Vl_Tipo_Potencia_Aparente"
        Me.Txt_Vl_Tipo_Potencia_Aparente.ReadOnly = True
        Me.Txt_Vl_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Potencia_Aparente.TabIndex = 38
        Me.Txt_Vl_Tipo_Potencia_Aparente.TabStop = False
        Me.Txt_Vl_Tipo_Potencia_Aparente.Text = "0,00"
        Me.Txt_Vl_Tipo_Potencia_Aparente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Tipo_Classe_Tensao
        '
        Me.Txt_Vl_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Vl_Tipo_Classe_Tensao.MaxLength = 20
        Me.Txt_Vl_Tipo_Classe_Tensao.Name = "Txt_Vl_Tipo_Classe_Tensao"
        Me.Txt_Vl_Tipo_Classe_Tensao.ReadOnly = True
        Me.Txt_Vl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(101, 23)
    End Sub
#End Region
End Class
