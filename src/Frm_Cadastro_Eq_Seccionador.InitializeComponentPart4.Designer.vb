Partial Class Frm_Cadastro_Eq_Seccionador
     Inherits System.Windows.Forms.Form

     <System.Diagnostics.DebuggerStepThrough()> _
     Private Sub InitializeComponentPart4()

          Btn_Reg_Ult_Material_Almox.UseVisualStyleBackColor = True
          '
          'Btn_Reg_Pri_Material_Almox
          '
          Btn_Reg_Pri_Material_Almox.Image = My.Resources.Resources.seta_primeiro
          Btn_Reg_Pri_Material_Almox.Location = New System.Drawing.Point(259, 209)
          Btn_Reg_Pri_Material_Almox.Name = "Btn_Reg_Pri_Material_Almox"
          Btn_Reg_Pri_Material_Almox.Size = New System.Drawing.Size(23, 23)
          Btn_Reg_Pri_Material_Almox.TabIndex = 72
          Btn_Reg_Pri_Material_Almox.TabStop = False
          Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Material_Almox, "Primeiro Registro do Material no Almox")
          Btn_Reg_Pri_Material_Almox.UseVisualStyleBackColor = True
          '
          'Btn_Reg_Prox_Material_Almox
          '
          Btn_Reg_Prox_Material_Almox.Image = My.Resources.Resources.seta_proximo
          Btn_Reg_Prox_Material_Almox.Location = New System.Drawing.Point(305, 209)
          Btn_Reg_Prox_Material_Almox.Name = "Btn_Reg_Prox_Material_Almox"
          Btn_Reg_Prox_Material_Almox.Size = New System.Drawing.Size(23, 23)
          Btn_Reg_Prox_Material_Almox.TabIndex = 74
          Btn_Reg_Prox_Material_Almox.TabStop = False
          Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Material_Almox, "Próximo Registro do Material no Almox")
          Btn_Reg_Prox_Material_Almox.UseVisualStyleBackColor = True
          '
          'Btn_Reg_Ant_Material_Almox
          '
          Btn_Reg_Ant_Material_Almox.Image = My.Resources.Resources.seta_anterior
          Btn_Reg_Ant_Material_Almox.Location = New System.Drawing.Point(282, 209)
          Btn_Reg_Ant_Material_Almox.Name = "Btn_Reg_Ant_Material_Almox"
          Btn_Reg_Ant_Material_Almox.Size = New System.Drawing.Size(23, 23)
          Btn_Reg_Ant_Material_Almox.TabIndex = 73
          Btn_Reg_Ant_Material_Almox.TabStop = False
          Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Material_Almox, "Registro Anterior do Material no Almox")
          Btn_Reg_Ant_Material_Almox.UseVisualStyleBackColor = True
          '
          'Btn_Localiza_Material_Almox
          '
          Btn_Localiza_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Btn_Localiza_Material_Almox.Image = My.Resources.Resources.search1
          Btn_Localiza_Material_Almox.Location = New System.Drawing.Point(236, 209)
          Btn_Localiza_Material_Almox.Name = "Btn_Localiza_Material_Almox"
          Btn_Localiza_Material_Almox.Size = New System.Drawing.Size(23, 23)
          Btn_Localiza_Material_Almox.TabIndex = 71
          Btn_Localiza_Material_Almox.TabStop = False
          Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Material_Almox, "Localiza o Material no Almox")
          Btn_Localiza_Material_Almox.UseVisualStyleBackColor = True
          '
          'Btn_Localiza_Regiao
          '
          Btn_Localiza_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Btn_Localiza_Regiao.Image = My.Resources.Resources.search1
          Btn_Localiza_Regiao.Location = New System.Drawing.Point(238, 152)
          Btn_Localiza_Regiao.Name = "Btn_Localiza_Regiao"
          Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
          Btn_Localiza_Regiao.TabIndex = 52
          Btn_Localiza_Regiao.TabStop = False
          Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Regiao, "Localiza")
          Btn_Localiza_Regiao.UseVisualStyleBackColor = True
          '
          'Btn_Reg_Pri_Regiao
          '
          Btn_Reg_Pri_Regiao.Image = My.Resources.Resources.seta_primeiro
          Btn_Reg_Pri_Regiao.Location = New System.Drawing.Point(261, 152)
          Btn_Reg_Pri_Regiao.Name = "Btn_Reg_Pri_Regiao"
          Btn_Reg_Pri_Regiao.Size = New System.Drawing.Size(23, 23)
          Btn_Reg_Pri_Regiao.TabIndex = 53
          Btn_Reg_Pri_Regiao.TabStop = False
          Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Regiao, "Primeiro Registro")
          Btn_Reg_Pri_Regiao.UseVisualStyleBackColor = True
          '
          'Btn_Reg_Ant_Regiao
          '
          Btn_Reg_Ant_Regiao.Image = My.Resources.Resources.seta_anterior
          Btn_Reg_Ant_Regiao.Location = New System.Drawing.Point(284, 152)
          Btn_Reg_Ant_Regiao.Name = "Btn_Reg_Ant_Regiao"
          Btn_Reg_Ant_Regiao.Size = New System.Drawing.Size(23, 23)
          Btn_Reg_Ant_Regiao.TabIndex = 54
          Btn_Reg_Ant_Regiao.TabStop = False
          Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Regiao, "Registro Anterior")
          Btn_Reg_Ant_Regiao.UseVisualStyleBackColor = True
          '
          'Btn_Reg_Prox_Regiao
          '
          Btn_Reg_Prox_Regiao.Image = My.Resources.Resources.seta_proximo
          Btn_Reg_Prox_Regiao.Location = New System.Drawing.Point(307, 152)
          Btn_Reg_Prox_Regiao.Name = "Btn_Reg_Prox_Regiao"
          Btn_Reg_Prox_Regiao.Size = New System.Drawing.Size(23, 23)
          Btn_Reg_Prox_Regiao.TabIndex = 55
          Btn_Reg_Prox_Regiao.TabStop = False
          Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Regiao, "Próximo Registro")
          Btn_Reg_Prox_Regiao.UseVisualStyleBackColor = True
          '
          'Btn_Reg_Ult_Regiao
          '
          Btn_Reg_Ult_Regiao.Image = My.Resources.Resources.seta_ultimo
          Btn_Reg_Ult_Regiao.Location = New System.Drawing.Point(330, 152)
          Btn_Reg_Ult_Regiao.Name = "Btn_Reg_Ult_Regiao"
          Btn_Reg_Ult_Regiao.Size = New System.Drawing.Size(23, 23)
          Btn_Reg_Ult_Regiao.TabIndex = 56
          Btn_Reg_Ult_Regiao.TabStop = False
          Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Regiao, "Último Registro")
          Btn_Reg_Ult_Regiao.UseVisualStyleBackColor = True
          '
          'Btn_Cadastro_Regiao
          '
          Btn_Cadastro_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Btn_Cadastro_Regiao.Image = My.Resources.Resources.add1
          Btn_Cadastro_Regiao.Location = New System.Drawing.Point(353, 152)
          Btn_Cadastro_Regiao.Name = "Btn_Cadastro_Regiao"
          Btn_Cadastro_Regiao.Size = New System.Drawing.Size(23, 23)
          Btn_Cadastro_Regiao.TabIndex = 57
          Btn_Cadastro_Regiao.TabStop = False
          Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Regiao, "Cadastro")
          Btn_Cadastro_Regiao.UseVisualStyleBackColor = True
          '
          'Btn_Refresh_Mcpse
          '
          Btn_Refresh_Mcpse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Btn_Refresh_Mcpse.Image = My.Resources.Resources._22
          Btn_Refresh_Mcpse.Location = New System.Drawing.Point(305, 155)
          Btn_Refresh_Mcpse.Name = "Btn_Refresh_Mcpse"
          Btn_Refresh_Mcpse.Size = New System.Drawing.Size(23, 23)
          Btn_Refresh_Mcpse.TabIndex = 117
          Btn_Refresh_Mcpse.TabStop = False
          Ttp_TextoAjuda.SetToolTip(Btn_Refresh_Mcpse, "Localiza")
          Btn_Refresh_Mcpse.UseVisualStyleBackColor = True
          '
          'Txt_Tempo_Religamento
          '
          Txt_Tempo_Religamento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Tempo_Religamento.Location = New System.Drawing.Point(104, 152)
          Txt_Tempo_Religamento.MaxLength = 20
          Txt_Tempo_Religamento.Name = "Txt_Tempo_Religamento"
          Txt_Tempo_Religamento.Size = New System.Drawing.Size(45, 23)
          Txt_Tempo_Religamento.TabIndex = 51
          Txt_Tempo_Religamento.Text = "0,00"
          Txt_Tempo_Religamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Chk_Abertura_Carga
          '
          Chk_Abertura_Carga.AutoSize = True
          Chk_Abertura_Carga.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
          Chk_Abertura_Carga.Checked = True
          Chk_Abertura_Carga.CheckState = System.Windows.Forms.CheckState.Checked
          Chk_Abertura_Carga.Location = New System.Drawing.Point(209, 22)
          Chk_Abertura_Carga.Name = "Chk_Abertura_Carga"
          Chk_Abertura_Carga.Size = New System.Drawing.Size(109, 19)
          Chk_Abertura_Carga.TabIndex = 2
          Chk_Abertura_Carga.TabStop = False
          Chk_Abertura_Carga.Text = "Abertura Carga:"
          Chk_Abertura_Carga.UseVisualStyleBackColor = True
          '
          'Gbx_Dados
          '
          Gbx_Dados.Controls.Add(Chk_Abertura_Carga)
          Gbx_Dados.Controls.Add(Chk_Ativo)
          Gbx_Dados.Controls.Add(Txt_Descricao)
          Gbx_Dados.Controls.Add(Lbl_Descricao)
          Gbx_Dados.Controls.Add(Txt_Id)
          Gbx_Dados.Controls.Add(Lbl_Id)
          Gbx_Dados.Location = New System.Drawing.Point(8, 57)
          Gbx_Dados.Name = "Gbx_Dados"
          Gbx_Dados.Size = New System.Drawing.Size(952, 81)
          Gbx_Dados.TabIndex = 1
          Gbx_Dados.TabStop = False
          Gbx_Dados.Text = "Dados do Equipamento Seccionador"
          '
          'Chk_Ativo
          '
          Chk_Ativo.AutoSize = True
          Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
          Chk_Ativo.Checked = True
          Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
          Chk_Ativo.Enabled = False
          Chk_Ativo.Location = New System.Drawing.Point(887, 22)
          Chk_Ativo.Name = "Chk_Ativo"
          Chk_Ativo.Size = New System.Drawing.Size(57, 19)
          Chk_Ativo.TabIndex = 3
          Chk_Ativo.TabStop = False
          Chk_Ativo.Text = "Ativo:"
          Chk_Ativo.UseVisualStyleBackColor = True
          '
          'Txt_Descricao
          '
          Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Descricao.Location = New System.Drawing.Point(73, 49)
          Txt_Descricao.MaxLength = 255
          Txt_Descricao.Name = "Txt_Descricao"
          Txt_Descricao.Size = New System.Drawing.Size(871, 23)
          Txt_Descricao.TabIndex = 5
          '
          'Lbl_Descricao
          '
          Lbl_Descricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                      Or System.Windows.Forms.AnchorStyles.Left) _
                     Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
          Lbl_Descricao.AutoSize = True
          Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Lbl_Descricao.Location = New System.Drawing.Point(6, 52)
          Lbl_Descricao.Name = "Lbl_Descricao"
          Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
          Lbl_Descricao.TabIndex = 4
          Lbl_Descricao.Text = "Descrição:"
          Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
          '
          'Txt_Id
          '
          Txt_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Id.Location = New System.Drawing.Point(73, 20)
          Txt_Id.MaxLength = 20
          Txt_Id.Name = "Txt_Id"
          Txt_Id.Size = New System.Drawing.Size(130, 23)
          Txt_Id.TabIndex = 1
          Txt_Id.Text = "0"
          Txt_Id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Lbl_Id
          '
          Lbl_Id.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                      Or System.Windows.Forms.AnchorStyles.Left) _
                     Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
          Lbl_Id.AutoSize = True
          Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Lbl_Id.Location = New System.Drawing.Point(6, 23)
          Lbl_Id.Name = "Lbl_Id"
          Lbl_Id.Size = New System.Drawing.Size(49, 15)
          Lbl_Id.TabIndex = 0
          Lbl_Id.Text = "Código:"
          Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
          '
          'Tcl_Dados
          '
          Tcl_Dados.Controls.Add(Tcl_Dados_Tpg_Principal)
          Tcl_Dados.Controls.Add(Tcl_Dados_Tpg_Faseamento)
          Tcl_Dados.Controls.Add(Tcl_Dados_Tpg_Outros)
          Tcl_Dados.Controls.Add(Tcl_Dados_Tpg_Localizacao)
          Tcl_Dados.Controls.Add(Tcl_Dados_Tpg_Instalacao)
          Tcl_Dados.Controls.Add(Tcl_Dados_Tpg_MCPSE)
          Tcl_Dados.Location = New System.Drawing.Point(8, 143)
          Tcl_Dados.Name = "Tcl_Dados"
          Tcl_Dados.SelectedIndex = 0
          Tcl_Dados.Size = New System.Drawing.Size(956, 271)
          Tcl_Dados.TabIndex = 2
          '
          'Tcl_Dados_Tpg_Principal
          '
          Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ult_Material_Almox)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ult_Tipo_Controle)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Pri_Tipo_Controle)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Pri_Material_Almox)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Prox_Tipo_Controle)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ant_Tipo_Controle)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Prox_Material_Almox)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Cadastro_Tipo_Controle)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Sg_Tipo_Controle)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ant_Material_Almox)
          Tcl_Dados_Tpg_Principal.Controls.Add(Lbl_Tipo_Controle)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Ds_Tipo_Controle)
          Tcl_Dados_Tpg_Principal.Controls.Add(Lbl_Material_Almox)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Localiza_Tipo_Controle)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Id_Material_Almox)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Ds_Material_Almox)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Id_Tipo_Controle)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Localiza_Material_Almox)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Vl_Interrupcao_Assimetrica)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Id_Relacao_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Localiza_Relacao_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Lbl_Interrupcao_Assimetrica)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ult_Tipo_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Pri_Tipo_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Ds_Interrupcao_Assimetrica)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Ds_Relacao_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Prox_Tipo_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ant_Tipo_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Id_Interrupcao_Assimetrica)
          Tcl_Dados_Tpg_Principal.Controls.Add(Lbl_Relacao_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Cadastro_Tipo_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Sg_Tipo_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Cadastro_Relacao_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Lbl_Tipo_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ant_Relacao_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Ds_Tipo_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Prox_Relacao_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Id_Tipo_Classe_Tensao)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Pri_Relacao_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Localiza_Tipo_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ult_Relacao_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Localiza_Tipo_Classe_Tensao)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Localiza_Interrupcao_Assimetrica)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Id_Tipo_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ult_Interrupcao_Assimetrica)
          Tcl_Dados_Tpg_Principal.Controls.Add(Lbl_Tipo_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Cadastro_Interrupcao_Assimetrica)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Id_Tipo_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ant_Interrupcao_Assimetrica)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Vl_Tipo_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Prox_Interrupcao_Assimetrica)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Cadastro_Tipo_Classe_Tensao)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Pri_Interrupcao_Assimetrica)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Localiza_Tipo_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Ds_Tipo_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ant_Tipo_Classe_Tensao)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Cadastro_Tipo_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Prox_Tipo_Classe_Tensao)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ant_Tipo_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Pri_Tipo_Classe_Tensao)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Prox_Tipo_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ult_Tipo_Classe_Tensao)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Pri_Tipo_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Ds_Tipo_Classe_Tensao)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ult_Tipo_Corrente)
          Tcl_Dados_Tpg_Principal.Controls.Add(Lbl_Tipo_Classe_Tensao)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Vl_Tipo_Classe_Tensao)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ult_Tipo_Eq_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Pri_Tipo_Eq_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Prox_Tipo_Eq_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Reg_Ant_Tipo_Eq_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Cadastro_Tipo_Eq_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Sg_Tipo_Eq_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Lbl_Tipo_Eq_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Ds_Tipo_Eq_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Btn_Localiza_Tipo_Eq_Seccionador)
          Tcl_Dados_Tpg_Principal.Controls.Add(Txt_Id_Tipo_Eq_Seccionador)
          Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
          Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
          Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
          Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(948, 243)
          Tcl_Dados_Tpg_Principal.TabIndex = 0
          Tcl_Dados_Tpg_Principal.Text = "Dados"
          '
          'Txt_Sg_Tipo_Controle
          '
          Txt_Sg_Tipo_Controle.BackColor = System.Drawing.SystemColors.Control
          Txt_Sg_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Sg_Tipo_Controle.Location = New System.Drawing.Point(380, 180)
          Txt_Sg_Tipo_Controle.MaxLength = 2
          Txt_Sg_Tipo_Controle.Name = "Txt_Sg_Tipo_Controle"
          Txt_Sg_Tipo_Controle.ReadOnly = True
          Txt_Sg_Tipo_Controle.Size = New System.Drawing.Size(33, 23)
          Txt_Sg_Tipo_Controle.TabIndex = 67
          Txt_Sg_Tipo_Controle.TabStop = False
          Txt_Sg_Tipo_Controle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
          '
          'Lbl_Tipo_Controle
          '
          Lbl_Tipo_Controle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                      Or System.Windows.Forms.AnchorStyles.Left) _
                     Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
          Lbl_Tipo_Controle.AutoSize = True
          Lbl_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Lbl_Tipo_Controle.Location = New System.Drawing.Point(7, 184)
          Lbl_Tipo_Controle.Name = "Lbl_Tipo_Controle"
          Lbl_Tipo_Controle.Size = New System.Drawing.Size(82, 15)
          Lbl_Tipo_Controle.TabIndex = 59
          Lbl_Tipo_Controle.Text = "Tipo Controle:"
          Lbl_Tipo_Controle.TextAlign = System.Drawing.ContentAlignment.TopRight
          '
          'Txt_Ds_Tipo_Controle
          '
          Txt_Ds_Tipo_Controle.BackColor = System.Drawing.SystemColors.Control
          Txt_Ds_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Ds_Tipo_Controle.Location = New System.Drawing.Point(419, 180)
          Txt_Ds_Tipo_Controle.MaxLength = 255
          Txt_Ds_Tipo_Controle.Name = "Txt_Ds_Tipo_Controle"
          Txt_Ds_Tipo_Controle.ReadOnly = True
          Txt_Ds_Tipo_Controle.Size = New System.Drawing.Size(517, 23)
          Txt_Ds_Tipo_Controle.TabIndex = 68
          Txt_Ds_Tipo_Controle.TabStop = False
          '
          'Lbl_Material_Almox
          '
          Lbl_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                      Or System.Windows.Forms.AnchorStyles.Left) _
                     Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
          Lbl_Material_Almox.AutoSize = True
          Lbl_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Lbl_Material_Almox.Location = New System.Drawing.Point(7, 213)
          Lbl_Material_Almox.Name = "Lbl_Material_Almox"
          Lbl_Material_Almox.Size = New System.Drawing.Size(73, 15)
          Lbl_Material_Almox.TabIndex = 69
          Lbl_Material_Almox.Text = "Cód. Almox:"
          Lbl_Material_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
          '
          'Txt_Id_Material_Almox
          '
          Txt_Id_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Id_Material_Almox.Location = New System.Drawing.Point(104, 209)
          Txt_Id_Material_Almox.MaxLength = 20
          Txt_Id_Material_Almox.Name = "Txt_Id_Material_Almox"
          Txt_Id_Material_Almox.Size = New System.Drawing.Size(130, 23)
          Txt_Id_Material_Almox.TabIndex = 70
          Txt_Id_Material_Almox.Text = "0"
          Txt_Id_Material_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Txt_Ds_Material_Almox
          '
          Txt_Ds_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                      Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
          Txt_Ds_Material_Almox.BackColor = System.Drawing.SystemColors.Control
          Txt_Ds_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Ds_Material_Almox.Location = New System.Drawing.Point(357, 209)
          Txt_Ds_Material_Almox.MaxLength = 255
          Txt_Ds_Material_Almox.Name = "Txt_Ds_Material_Almox"
          Txt_Ds_Material_Almox.ReadOnly = True
          Txt_Ds_Material_Almox.Size = New System.Drawing.Size(579, 23)
          Txt_Ds_Material_Almox.TabIndex = 76
          Txt_Ds_Material_Almox.TabStop = False
          '
          'Txt_Id_Tipo_Controle
          '
          Txt_Id_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Id_Tipo_Controle.Location = New System.Drawing.Point(104, 180)
          Txt_Id_Tipo_Controle.MaxLength = 20
          Txt_Id_Tipo_Controle.Name = "Txt_Id_Tipo_Controle"
          Txt_Id_Tipo_Controle.Size = New System.Drawing.Size(130, 23)
          Txt_Id_Tipo_Controle.TabIndex = 60
          Txt_Id_Tipo_Controle.Text = "0"
          Txt_Id_Tipo_Controle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Txt_Vl_Interrupcao_Assimetrica
          '
          Txt_Vl_Interrupcao_Assimetrica.BackColor = System.Drawing.SystemColors.Control
          Txt_Vl_Interrupcao_Assimetrica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Vl_Interrupcao_Assimetrica.Location = New System.Drawing.Point(380, 152)
          Txt_Vl_Interrupcao_Assimetrica.MaxLength = 20
          Txt_Vl_Interrupcao_Assimetrica.Name = "Txt_Vl_Interrupcao_Assimetrica"
          Txt_Vl_Interrupcao_Assimetrica.ReadOnly = True
          Txt_Vl_Interrupcao_Assimetrica.Size = New System.Drawing.Size(101, 23)
          Txt_Vl_Interrupcao_Assimetrica.TabIndex = 57
          Txt_Vl_Interrupcao_Assimetrica.TabStop = False
          Txt_Vl_Interrupcao_Assimetrica.Text = "0"
          Txt_Vl_Interrupcao_Assimetrica.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Txt_Id_Relacao_Corrente
          '
          Txt_Id_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Id_Relacao_Corrente.Location = New System.Drawing.Point(104, 123)
          Txt_Id_Relacao_Corrente.MaxLength = 20
          Txt_Id_Relacao_Corrente.Name = "Txt_Id_Relacao_Corrente"
          Txt_Id_Relacao_Corrente.Size = New System.Drawing.Size(130, 23)
          Txt_Id_Relacao_Corrente.TabIndex = 41
          Txt_Id_Relacao_Corrente.Text = "0"
          Txt_Id_Relacao_Corrente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Lbl_Interrupcao_Assimetrica
          '
          Lbl_Interrupcao_Assimetrica.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                      Or System.Windows.Forms.AnchorStyles.Left) _
                     Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
          Lbl_Interrupcao_Assimetrica.AutoSize = True
          Lbl_Interrupcao_Assimetrica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Lbl_Interrupcao_Assimetrica.Location = New System.Drawing.Point(7, 156)
          Lbl_Interrupcao_Assimetrica.Name = "Lbl_Interrupcao_Assimetrica"
          Lbl_Interrupcao_Assimetrica.Size = New System.Drawing.Size(88, 15)
          Lbl_Interrupcao_Assimetrica.TabIndex = 49
          Lbl_Interrupcao_Assimetrica.Text = "Int.Assimétrica:"
          Lbl_Interrupcao_Assimetrica.TextAlign = System.Drawing.ContentAlignment.TopRight
          '
          'Txt_Ds_Interrupcao_Assimetrica
          '
          Txt_Ds_Interrupcao_Assimetrica.BackColor = System.Drawing.SystemColors.Control
          Txt_Ds_Interrupcao_Assimetrica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Ds_Interrupcao_Assimetrica.Location = New System.Drawing.Point(487, 152)
          Txt_Ds_Interrupcao_Assimetrica.MaxLength = 255
          Txt_Ds_Interrupcao_Assimetrica.Name = "Txt_Ds_Interrupcao_Assimetrica"
          Txt_Ds_Interrupcao_Assimetrica.ReadOnly = True
          Txt_Ds_Interrupcao_Assimetrica.Size = New System.Drawing.Size(449, 23)
          Txt_Ds_Interrupcao_Assimetrica.TabIndex = 58
          Txt_Ds_Interrupcao_Assimetrica.TabStop = False
          '
          'Txt_Ds_Relacao_Corrente
          '
          Txt_Ds_Relacao_Corrente.BackColor = System.Drawing.SystemColors.Control
          Txt_Ds_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Ds_Relacao_Corrente.Location = New System.Drawing.Point(380, 123)
          Txt_Ds_Relacao_Corrente.MaxLength = 255
          Txt_Ds_Relacao_Corrente.Name = "Txt_Ds_Relacao_Corrente"
          Txt_Ds_Relacao_Corrente.ReadOnly = True
          Txt_Ds_Relacao_Corrente.Size = New System.Drawing.Size(556, 23)
          Txt_Ds_Relacao_Corrente.TabIndex = 48
          Txt_Ds_Relacao_Corrente.TabStop = False
          '
          'Txt_Id_Interrupcao_Assimetrica
          '
          Txt_Id_Interrupcao_Assimetrica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Id_Interrupcao_Assimetrica.Location = New System.Drawing.Point(104, 152)
          Txt_Id_Interrupcao_Assimetrica.MaxLength = 20
          Txt_Id_Interrupcao_Assimetrica.Name = "Txt_Id_Interrupcao_Assimetrica"
          Txt_Id_Interrupcao_Assimetrica.Size = New System.Drawing.Size(130, 23)
          Txt_Id_Interrupcao_Assimetrica.TabIndex = 50
          Txt_Id_Interrupcao_Assimetrica.Text = "0"
          Txt_Id_Interrupcao_Assimetrica.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Lbl_Relacao_Corrente
          '
          Lbl_Relacao_Corrente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                      Or System.Windows.Forms.AnchorStyles.Left) _
                     Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
          Lbl_Relacao_Corrente.AutoSize = True
          Lbl_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Lbl_Relacao_Corrente.Location = New System.Drawing.Point(7, 127)
          Lbl_Relacao_Corrente.Name = "Lbl_Relacao_Corrente"
          Lbl_Relacao_Corrente.Size = New System.Drawing.Size(75, 15)
          Lbl_Relacao_Corrente.TabIndex = 40
          Lbl_Relacao_Corrente.Text = "Rel.Corrente:"
          Lbl_Relacao_Corrente.TextAlign = System.Drawing.ContentAlignment.TopRight
          '
          'Txt_Sg_Tipo_Seccionador
          '
          Txt_Sg_Tipo_Seccionador.BackColor = System.Drawing.SystemColors.Control
          Txt_Sg_Tipo_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Sg_Tipo_Seccionador.Location = New System.Drawing.Point(380, 36)
          Txt_Sg_Tipo_Seccionador.MaxLength = 2
          Txt_Sg_Tipo_Seccionador.Name = "Txt_Sg_Tipo_Seccionador"
          Txt_Sg_Tipo_Seccionador.ReadOnly = True
          Txt_Sg_Tipo_Seccionador.Size = New System.Drawing.Size(36, 23)
          Txt_Sg_Tipo_Seccionador.TabIndex = 18
          Txt_Sg_Tipo_Seccionador.TabStop = False
          Txt_Sg_Tipo_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
          '
          'Lbl_Tipo_Seccionador
          '
          Lbl_Tipo_Seccionador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                      Or System.Windows.Forms.AnchorStyles.Left) _
                     Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
          Lbl_Tipo_Seccionador.AutoSize = True
          Lbl_Tipo_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Lbl_Tipo_Seccionador.Location = New System.Drawing.Point(7, 40)
          Lbl_Tipo_Seccionador.Name = "Lbl_Tipo_Seccionador"
          Lbl_Tipo_Seccionador.Size = New System.Drawing.Size(80, 15)
          Lbl_Tipo_Seccionador.TabIndex = 10
          Lbl_Tipo_Seccionador.Text = "Tipo Seccion.:"
          Lbl_Tipo_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
          '
          'Txt_Ds_Tipo_Seccionador
          '
          Txt_Ds_Tipo_Seccionador.BackColor = System.Drawing.SystemColors.Control
          Txt_Ds_Tipo_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Ds_Tipo_Seccionador.Location = New System.Drawing.Point(422, 36)
          Txt_Ds_Tipo_Seccionador.MaxLength = 255
          Txt_Ds_Tipo_Seccionador.Name = "Txt_Ds_Tipo_Seccionador"
          Txt_Ds_Tipo_Seccionador.ReadOnly = True
          Txt_Ds_Tipo_Seccionador.Size = New System.Drawing.Size(514, 23)
          Txt_Ds_Tipo_Seccionador.TabIndex = 19
          Txt_Ds_Tipo_Seccionador.TabStop = False
          '
          'Txt_Id_Tipo_Classe_Tensao
          '
          Txt_Id_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Id_Tipo_Classe_Tensao.Location = New System.Drawing.Point(104, 65)
          Txt_Id_Tipo_Classe_Tensao.MaxLength = 20
          Txt_Id_Tipo_Classe_Tensao.Name = "Txt_Id_Tipo_Classe_Tensao"
          Txt_Id_Tipo_Classe_Tensao.Size = New System.Drawing.Size(130, 23)
          Txt_Id_Tipo_Classe_Tensao.TabIndex = 21
          Txt_Id_Tipo_Classe_Tensao.Text = "0"
          Txt_Id_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Txt_Id_Tipo_Seccionador
          '
          Txt_Id_Tipo_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Id_Tipo_Seccionador.Location = New System.Drawing.Point(104, 36)
          Txt_Id_Tipo_Seccionador.MaxLength = 20
          Txt_Id_Tipo_Seccionador.Name = "Txt_Id_Tipo_Seccionador"
          Txt_Id_Tipo_Seccionador.Size = New System.Drawing.Size(130, 23)
          Txt_Id_Tipo_Seccionador.TabIndex = 11
          Txt_Id_Tipo_Seccionador.Text = "0"
          Txt_Id_Tipo_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Lbl_Tipo_Corrente
          '
          Lbl_Tipo_Corrente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                      Or System.Windows.Forms.AnchorStyles.Left) _
                     Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
          Lbl_Tipo_Corrente.AutoSize = True
          Lbl_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Lbl_Tipo_Corrente.Location = New System.Drawing.Point(7, 98)
          Lbl_Tipo_Corrente.Name = "Lbl_Tipo_Corrente"
          Lbl_Tipo_Corrente.Size = New System.Drawing.Size(81, 15)
          Lbl_Tipo_Corrente.TabIndex = 30
          Lbl_Tipo_Corrente.Text = "Cor. Nom.(A):"
          Lbl_Tipo_Corrente.TextAlign = System.Drawing.ContentAlignment.TopRight
          '
          'Txt_Id_Tipo_Corrente
          '
          Txt_Id_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Id_Tipo_Corrente.Location = New System.Drawing.Point(104, 94)
          Txt_Id_Tipo_Corrente.MaxLength = 20
          Txt_Id_Tipo_Corrente.Name = "Txt_Id_Tipo_Corrente"
          Txt_Id_Tipo_Corrente.Size = New System.Drawing.Size(130, 23)
          Txt_Id_Tipo_Corrente.TabIndex = 31
          Txt_Id_Tipo_Corrente.Text = "0"
          Txt_Id_Tipo_Corrente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Txt_Vl_Tipo_Corrente
          '
          Txt_Vl_Tipo_Corrente.BackColor = System.Drawing.SystemColors.Control
          Txt_Vl_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Vl_Tipo_Corrente.Location = New System.Drawing.Point(380, 94)
          Txt_Vl_Tipo_Corrente.MaxLength = 18
          Txt_Vl_Tipo_Corrente.Name = "Txt_Vl_Tipo_Corrente"
          Txt_Vl_Tipo_Corrente.ReadOnly = True
          Txt_Vl_Tipo_Corrente.Size = New System.Drawing.Size(101, 23)
          Txt_Vl_Tipo_Corrente.TabIndex = 38
          Txt_Vl_Tipo_Corrente.TabStop = False
          Txt_Vl_Tipo_Corrente.Text = "0,00"
          Txt_Vl_Tipo_Corrente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Txt_Ds_Tipo_Corrente
          '
          Txt_Ds_Tipo_Corrente.BackColor = System.Drawing.SystemColors.Control
          Txt_Ds_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Ds_Tipo_Corrente.Location = New System.Drawing.Point(487, 94)
          Txt_Ds_Tipo_Corrente.MaxLength = 255
          Txt_Ds_Tipo_Corrente.Name = "Txt_Ds_Tipo_Corrente"
          Txt_Ds_Tipo_Corrente.ReadOnly = True
          Txt_Ds_Tipo_Corrente.Size = New System.Drawing.Size(449, 23)
          Txt_Ds_Tipo_Corrente.TabIndex = 39
          Txt_Ds_Tipo_Corrente.TabStop = False
          '
          'Txt_Ds_Tipo_Classe_Tensao
          '
          Txt_Ds_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
          Txt_Ds_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Ds_Tipo_Classe_Tensao.Location = New System.Drawing.Point(487, 65)
          Txt_Ds_Tipo_Classe_Tensao.MaxLength = 255
          Txt_Ds_Tipo_Classe_Tensao.Name = "Txt_Ds_Tipo_Classe_Tensao"
          Txt_Ds_Tipo_Classe_Tensao.ReadOnly = True
          Txt_Ds_Tipo_Classe_Tensao.Size = New System.Drawing.Size(449, 23)
          Txt_Ds_Tipo_Classe_Tensao.TabIndex = 29
          Txt_Ds_Tipo_Classe_Tensao.TabStop = False
          '
          'Lbl_Tipo_Classe_Tensao
          '
          Lbl_Tipo_Classe_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                      Or System.Windows.Forms.AnchorStyles.Left) _
                     Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
          Lbl_Tipo_Classe_Tensao.AutoSize = True
          Lbl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Lbl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(7, 69)
          Lbl_Tipo_Classe_Tensao.Name = "Lbl_Tipo_Classe_Tensao"
          Lbl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(82, 15)
          Lbl_Tipo_Classe_Tensao.TabIndex = 20
          Lbl_Tipo_Classe_Tensao.Text = "Classe Tensão:"
          Lbl_Tipo_Classe_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
          '
          'Txt_Vl_Tipo_Classe_Tensao
          '
          Txt_Vl_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
          Txt_Vl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Vl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(380, 65)
          Txt_Vl_Tipo_Classe_Tensao.MaxLength = 18
          Txt_Vl_Tipo_Classe_Tensao.Name = "Txt_Vl_Tipo_Classe_Tensao"
          Txt_Vl_Tipo_Classe_Tensao.ReadOnly = True
          Txt_Vl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(101, 23)
          Txt_Vl_Tipo_Classe_Tensao.TabIndex = 28
          Txt_Vl_Tipo_Classe_Tensao.TabStop = False
          Txt_Vl_Tipo_Classe_Tensao.Text = "0,00"
          Txt_Vl_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Txt_Sg_Tipo_Eq_Seccionador
          '
          Txt_Sg_Tipo_Eq_Seccionador.BackColor = System.Drawing.SystemColors.Control
          Txt_Sg_Tipo_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Sg_Tipo_Eq_Seccionador.Location = New System.Drawing.Point(380, 7)
          Txt_Sg_Tipo_Eq_Seccionador.MaxLength = 2
          Txt_Sg_Tipo_Eq_Seccionador.Name = "Txt_Sg_Tipo_Eq_Seccionador"
          Txt_Sg_Tipo_Eq_Seccionador.ReadOnly = True
          Txt_Sg_Tipo_Eq_Seccionador.Size = New System.Drawing.Size(36, 23)
          Txt_Sg_Tipo_Eq_Seccionador.TabIndex = 8
          Txt_Sg_Tipo_Eq_Seccionador.TabStop = False
          Txt_Sg_Tipo_Eq_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
          '
          'Lbl_Tipo_Eq_Seccionador
          '
          Lbl_Tipo_Eq_Seccionador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                      Or System.Windows.Forms.AnchorStyles.Left) _
                     Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
          Lbl_Tipo_Eq_Seccionador.AutoSize = True
          Lbl_Tipo_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Lbl_Tipo_Eq_Seccionador.Location = New System.Drawing.Point(7, 11)
          Lbl_Tipo_Eq_Seccionador.Name = "Lbl_Tipo_Eq_Seccionador"
          Lbl_Tipo_Eq_Seccionador.Size = New System.Drawing.Size(69, 15)
          Lbl_Tipo_Eq_Seccionador.TabIndex = 0
          Lbl_Tipo_Eq_Seccionador.Text = "Tipo Equip.:"
          Lbl_Tipo_Eq_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
          '
          'Txt_Ds_Tipo_Eq_Seccionador
          '
          Txt_Ds_Tipo_Eq_Seccionador.BackColor = System.Drawing.SystemColors.Control
          Txt_Ds_Tipo_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Ds_Tipo_Eq_Seccionador.Location = New System.Drawing.Point(422, 7)
          Txt_Ds_Tipo_Eq_Seccionador.MaxLength = 255
          Txt_Ds_Tipo_Eq_Seccionador.Name = "Txt_Ds_Tipo_Eq_Seccionador"
          Txt_Ds_Tipo_Eq_Seccionador.ReadOnly = True
          Txt_Ds_Tipo_Eq_Seccionador.Size = New System.Drawing.Size(514, 23)
          Txt_Ds_Tipo_Eq_Seccionador.TabIndex = 9
          Txt_Ds_Tipo_Eq_Seccionador.TabStop = False
          '
          'Txt_Id_Tipo_Eq_Seccionador
          '
          Txt_Id_Tipo_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Id_Tipo_Eq_Seccionador.Location = New System.Drawing.Point(104, 7)
          Txt_Id_Tipo_Eq_Seccionador.MaxLength = 20
          Txt_Id_Tipo_Eq_Seccionador.Name = "Txt_Id_Tipo_Eq_Seccionador"
          Txt_Id_Tipo_Eq_Seccionador.Size = New System.Drawing.Size(130, 23)
          Txt_Id_Tipo_Eq_Seccionador.TabIndex = 1
          Txt_Id_Tipo_Eq_Seccionador.Text = "0"
          Txt_Id_Tipo_Eq_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Tcl_Dados_Tpg_Faseamento
          '
          Tcl_Dados_Tpg_Faseamento.BackColor = System.Drawing.SystemColors.Control
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Dtp_Dt_Retirado)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Lbl_Dt_Retirado)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Btn_Reg_Ult_Tipo_Fase_Conexao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Lbl_Dt_Manutencao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Txt_Qt_Fases)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Btn_Reg_Ult_Tipo_Fases_Polos)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Dtp_Dt_Manutencao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Lbl_Dt_Movimentacao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Lbl_Qt_Fases)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Btn_Reg_Pri_Tipo_Fases_Polos)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Dtp_Dt_Movimentacao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Lbl_Dt_Inspencao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Dtp_Dt_Compra)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Lbl_Dt_Compra)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Btn_Reg_Pri_Tipo_Fase_Conexao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Dtp_Dt_Instalacao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Lbl_Dt_Fabricacao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Btn_Reg_Prox_Tipo_Fases_Polos)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Dtp_Dt_Fabricacao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Btn_Reg_Ant_Tipo_Fases_Polos)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Dtp_Dt_Inspencao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Btn_Reg_Prox_Tipo_Fase_Conexao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Btn_Cadastro_Tipo_Fases_Polos)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Lbl_Dt_Instalacao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Txt_Sg_Tipo_Fases_Polos)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Txt_Id_Tipo_Fase_Conexao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Lbl_Tipo_Fases_Polos)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Txt_Ds_Tipo_Fases_Polos)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Txt_Ds_Tipo_Fase_Conexao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Lbl_Tipo_Fase_Conexao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Txt_Id_Tipo_Fases_Polos)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Txt_Sg_Tipo_Fase_Conexao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Btn_Localiza_Tipo_Fase_Conexao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Btn_Reg_Ant_Tipo_Fase_Conexao)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Btn_Localiza_Tipo_Fases_Polos)
          Tcl_Dados_Tpg_Faseamento.Controls.Add(Btn_Cadastro_Tipo_Fase_Conexao)
          Tcl_Dados_Tpg_Faseamento.Location = New System.Drawing.Point(4, 24)
          Tcl_Dados_Tpg_Faseamento.Name = "Tcl_Dados_Tpg_Faseamento"
          Tcl_Dados_Tpg_Faseamento.Size = New System.Drawing.Size(948, 243)
          Tcl_Dados_Tpg_Faseamento.TabIndex = 4
          Tcl_Dados_Tpg_Faseamento.Text = "Fases/Polos/Datas"
          '
          'Dtp_Dt_Retirado
          '
          Dtp_Dt_Retirado.Enabled = False
          Dtp_Dt_Retirado.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
          Dtp_Dt_Retirado.Location = New System.Drawing.Point(380, 97)
          Dtp_Dt_Retirado.Name = "Dtp_Dt_Retirado"
          Dtp_Dt_Retirado.Size = New System.Drawing.Size(95, 23)
          Dtp_Dt_Retirado.TabIndex = 25
          Dtp_Dt_Retirado.TabStop = False
          '
          'Lbl_Dt_Retirado
          '
          Lbl_Dt_Retirado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                      Or System.Windows.Forms.AnchorStyles.Left) _
                     Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
          Lbl_Dt_Retirado.AutoSize = True
          Lbl_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Lbl_Dt_Retirado.Location = New System.Drawing.Point(311, 101)
          Lbl_Dt_Retirado.Name = "Lbl_Dt_Retirado"
          Lbl_Dt_Retirado.Size = New System.Drawing.Size(54, 15)
          Lbl_Dt_Retirado.TabIndex = 24
          Lbl_Dt_Retirado.Text = "Retirado:"
          Lbl_Dt_Retirado.TextAlign = System.Drawing.ContentAlignment.TopRight
          '
          'Lbl_Dt_Manutencao
          '
          Lbl_Dt_Manutencao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                      Or System.Windows.Forms.AnchorStyles.Left) _
                     Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
          Lbl_Dt_Manutencao.AutoSize = True
          Lbl_Dt_Manutencao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Lbl_Dt_Manutencao.Location = New System.Drawing.Point(746, 101)
          Lbl_Dt_Manutencao.Name = "Lbl_Dt_Manutencao"
          Lbl_Dt_Manutencao.Size = New System.Drawing.Size(77, 15)
          Lbl_Dt_Manutencao.TabIndex = 32
          Lbl_Dt_Manutencao.Text = "Manutenção:"
          Lbl_Dt_Manutencao.TextAlign = System.Drawing.ContentAlignment.TopRight
          '
          'Txt_Qt_Fases
          '
          Txt_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
          Txt_Qt_Fases.Location = New System.Drawing.Point(104, 65)
          Txt_Qt_Fases.MaxLength = 1
          Txt_Qt_Fases.Name = "Txt_Qt_Fases"
          Txt_Qt_Fases.Size = New System.Drawing.Size(45, 23)
          Txt_Qt_Fases.TabIndex = 21
          Txt_Qt_Fases.Text = "0"
          Txt_Qt_Fases.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
          '
          'Dtp_Dt_Manutencao
          '
          Dtp_Dt_Manutencao.Enabled = False
          Dtp_Dt_Manutencao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
          Dtp_Dt_Manutencao.Location = New System.Drawing.Point(842, 97)
          Dtp_Dt_Manutencao.Name = "Dtp_Dt_Manutencao"
          Dtp_Dt_Manutencao.Size = New System.Drawing.Size(95, 23)
          Dtp_Dt_Manutencao.TabIndex = 33
          Dtp_Dt_Manutencao.TabStop = False
          '
          'Lbl_Dt_Movimentacao
          '
          Lbl_Dt_Movimentacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                      Or System.Windows.Forms.AnchorStyles.Left) _
                     Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
          Lbl_Dt_Movimentacao.AutoSize = True
     End Sub

End Class
