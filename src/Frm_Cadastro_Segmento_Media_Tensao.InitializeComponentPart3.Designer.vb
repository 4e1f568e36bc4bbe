Partial Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponentPart3()
    '
    'Btn_Reg_Ant_Subestacao
    '
    Me.Btn_Reg_Ant_Subestacao.Name = "Btn_Reg_Ant_Subestacao"
    Me.Btn_Reg_Ant_Subestacao.Size = New System.Drawing.Size(23, 23)
    Me.Btn_Reg_Ant_Subestacao.TabIndex = 14
    Me.Btn_Reg_Ant_Subestacao.TabStop = False
    Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Subestacao, "Registro Anterior")
    Me.Btn_Reg_Ant_Subestacao.UseVisualStyleBackColor = True
    '
    'Btn_Cadastro_Subestacao
    '
    Me.Btn_Cadastro_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Btn_Cadastro_Subestacao.Image = Global.Falcon_Cad.My.Resources.Resources.add1
    Me.Btn_Cadastro_Subestacao.Location = New System.Drawing.Point(353, 36)
    Me.Btn_Cadastro_Subestacao.Name = "Btn_Cadastro_Subestacao"
    Me.Btn_Cadastro_Subestacao.Size = New System.Drawing.Size(23, 23)
    Me.Btn_Cadastro_Subestacao.TabIndex = 17
    Me.Btn_Cadastro_Subestacao.TabStop = False
    Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Subestacao, "Cadastro")
    Me.Btn_Cadastro_Subestacao.UseVisualStyleBackColor = True
    '
    'Btn_Reg_Prox_Subestacao
    '
    Me.Btn_Reg_Prox_Subestacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
    Me.Btn_Reg_Prox_Subestacao.Location = New System.Drawing.Point(307, 36)
    Me.Btn_Reg_Prox_Subestacao.Name = "Btn_Reg_Prox_Subestacao"
    Me.Btn_Reg_Prox_Subestacao.Size = New System.Drawing.Size(23, 23)
    Me.Btn_Reg_Prox_Subestacao.TabIndex = 15
    Me.Btn_Reg_Prox_Subestacao.TabStop = False
    Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Subestacao, "Próximo Registro")
    Me.Btn_Reg_Prox_Subestacao.UseVisualStyleBackColor = True
    '
    'Btn_Localiza_Subestacao
    '
    Me.Btn_Localiza_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Btn_Localiza_Subestacao.Image = Global.Falcon_Cad.My.Resources.Resources.search1
    Me.Btn_Localiza_Subestacao.Location = New System.Drawing.Point(238, 36)
    Me.Btn_Localiza_Subestacao.Name = "Btn_Localiza_Subestacao"
    Me.Btn_Localiza_Subestacao.Size = New System.Drawing.Size(23, 23)
    Me.Btn_Localiza_Subestacao.TabIndex = 12
    Me.Btn_Localiza_Subestacao.TabStop = False
    Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Subestacao, "Localiza")
    Me.Btn_Localiza_Subestacao.UseVisualStyleBackColor = True
    '
    'Btn_Reg_Prox_Alimentador
    '
    Me.Btn_Reg_Prox_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
    Me.Btn_Reg_Prox_Alimentador.Location = New System.Drawing.Point(307, 65)
    Me.Btn_Reg_Prox_Alimentador.Name = "Btn_Reg_Prox_Alimentador"
    Me.Btn_Reg_Prox_Alimentador.Size = New System.Drawing.Size(23, 23)
    Me.Btn_Reg_Prox_Alimentador.TabIndex = 25
    Me.Btn_Reg_Prox_Alimentador.TabStop = False
    Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Alimentador, "Próximo Registro")
    Me.Btn_Reg_Prox_Alimentador.UseVisualStyleBackColor = True
    '
    'Btn_Reg_Pri_Alimentador
    '
    Me.Btn_Reg_Pri_Alimentador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
    Me.Btn_Reg_Pri_Alimentador.Location = New System.Drawing.Point(261, 65)
    Me.Btn_Reg_Pri_Alimentador.Name = "Btn_Reg_Pri_Alimentador"
    Me.Btn_Reg_Pri_Alimentador.Size = New System.Drawing.Size(23, 23)
    Me.Btn_Reg_Pri_Alimentador.TabIndex = 23
    Me.Btn_Reg_Pri_Alimentador.TabStop = False
    Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Alimentador, "Primeiro Registro")
    Me.Btn_Reg_Pri_Alimentador.UseVisualStyleBackColor = True
    '
    'Btn_No_Carga
    '
    Me.Btn_No_Carga.Image = Global.Falcon_Cad.My.Resources.Resources.Alfinete16x16
    Me.Btn_No_Carga.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Btn_No_Carga.Location = New System.Drawing.Point(6, 140)
    Me.Btn_No_Carga.Name = "Btn_No_Carga"
    Me.Btn_No_Carga.Size = New System.Drawing.Size(77, 23)
    Me.Btn_No_Carga.TabIndex = 11
    Me.Btn_No_Carga.TabStop = False
    Me.Btn_No_Carga.Text = "Carga"
    Me.Btn_No_Carga.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Carga, "Aponta as Coordenadas (x, y) do Desenho")
    Me.Btn_No_Carga.UseVisualStyleBackColor = True
    '
    'Btn_No_Fonte
    '
    Me.Btn_No_Fonte.Image = Global.Falcon_Cad.My.Resources.Resources.Alfinete16x16
    Me.Btn_No_Fonte.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Btn_No_Fonte.Location = New System.Drawing.Point(6, 6)
    Me.Btn_No_Fonte.Name = "Btn_No_Fonte"
    Me.Btn_No_Fonte.Size = New System.Drawing.Size(77, 23)
    Me.Btn_No_Fonte.TabIndex = 0
    Me.Btn_No_Fonte.TabStop = False
    Me.Btn_No_Fonte.Text = "Fonte"
    Me.Btn_No_Fonte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Fonte, "Aponta as Coordenadas (x, y) do Ponto Notável")
    Me.Btn_No_Fonte.UseVisualStyleBackColor = True
    '
    'Btn_Refresh_Mcpse
    '
    Me.Btn_Refresh_Mcpse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Btn_Refresh_Mcpse.Image = Global.Falcon_Cad.My.Resources.Resources._22
    Me.Btn_Refresh_Mcpse.Location = New System.Drawing.Point(119, 3)
    Me.Btn_Refresh_Mcpse.Name = "Btn_Refresh_Mcpse"
    Me.Btn_Refresh_Mcpse.Size = New System.Drawing.Size(23, 23)
    Me.Btn_Refresh_Mcpse.TabIndex = 2
    Me.Btn_Refresh_Mcpse.TabStop = False
    Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Refresh_Mcpse, "Localiza")
    Me.Btn_Refresh_Mcpse.UseVisualStyleBackColor = True
    '
    'Btn_Deslocamento
    '
    Me.Btn_Deslocamento.AutoSize = True
    Me.Btn_Deslocamento.Image = Global.Falcon_Cad.My.Resources.Resources.xy24x24
    Me.Btn_Deslocamento.Location = New System.Drawing.Point(919, 4)
    Me.Btn_Deslocamento.Name = "Btn_Deslocamento"
    Me.Btn_Deslocamento.Size = New System.Drawing.Size(32, 30)
    Me.Btn_Deslocamento.TabIndex = 22
    Me.Btn_Deslocamento.TabStop = False
    Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Deslocamento, "Deslocamento")
    Me.Btn_Deslocamento.UseVisualStyleBackColor = True
    '
    'Gbx_Dados
    '
    Me.Gbx_Dados.Controls.Add(Me.Btn_Retirar_Segmento_Media_Tensao_Dmv)
    Me.Gbx_Dados.Controls.Add(Me.Btn_Segmento_Media_Tensao_Dmv)
    Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
    Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Distribuidora)
    Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
    Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
    Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
    Me.Gbx_Dados.Controls.Add(Me.Lbl_Distribuidora)
    Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Distribuidora)
    Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla)
    Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
    Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
    Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Distribuidora)
    Me.Gbx_Dados.Location = New System.Drawing.Point(6, 6)
    Me.Gbx_Dados.MinimumSize = New System.Drawing.Size(965, 107)
    Me.Gbx_Dados.Name = "Gbx_Dados"
    Me.Gbx_Dados.Size = New System.Drawing.Size(965, 107)
    Me.Gbx_Dados.TabIndex = 0
    Me.Gbx_Dados.TabStop = False
    Me.Gbx_Dados.Text = "Dados do Segmento de Média Tensão"
    '
    'Chk_Ativo
    '
    Me.Chk_Ativo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Chk_Ativo.AutoSize = True
    Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Chk_Ativo.Checked = True
    Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
    Me.Chk_Ativo.Enabled = False
    Me.Chk_Ativo.Location = New System.Drawing.Point(902, 22)
    Me.Chk_Ativo.Name = "Chk_Ativo"
    Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
    Me.Chk_Ativo.TabIndex = 6
    Me.Chk_Ativo.TabStop = False
    Me.Chk_Ativo.Text = "Ativo:"
    Me.Chk_Ativo.UseVisualStyleBackColor = True
    '
    'Txt_Ds_Distribuidora
    '
    Me.Txt_Ds_Distribuidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Ds_Distribuidora.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Ds_Distribuidora.Enabled = False
    Me.Txt_Ds_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Ds_Distribuidora.Location = New System.Drawing.Point(302, 78)
    Me.Txt_Ds_Distribuidora.MaxLength = 255
    Me.Txt_Ds_Distribuidora.Name = "Txt_Ds_Distribuidora"
    Me.Txt_Ds_Distribuidora.Size = New System.Drawing.Size(657, 23)
    Me.Txt_Ds_Distribuidora.TabIndex = 12
    Me.Txt_Ds_Distribuidora.TabStop = False
    '
    'Txt_Descricao
    '
    Me.Txt_Descricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Descricao.Location = New System.Drawing.Point(73, 49)
    Me.Txt_Descricao.MaxLength = 255
    Me.Txt_Descricao.Name = "Txt_Descricao"
    Me.Txt_Descricao.ReadOnly = True
    Me.Txt_Descricao.Size = New System.Drawing.Size(886, 23)
    Me.Txt_Descricao.TabIndex = 8
    Me.Txt_Descricao.TabStop = False
    '
    'Lbl_Descricao
    '
    Me.Lbl_Descricao.AutoSize = True
    Me.Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Descricao.Location = New System.Drawing.Point(6, 52)
    Me.Lbl_Descricao.Name = "Lbl_Descricao"
    Me.Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
    Me.Lbl_Descricao.TabIndex = 7
    Me.Lbl_Descricao.Text = "Descrição:"
    Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Sigla
    '
    Me.Txt_Sigla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Sigla.Location = New System.Drawing.Point(316, 20)
    Me.Txt_Sigla.MaxLength = 50
    Me.Txt_Sigla.Name = "Txt_Sigla"
    Me.Txt_Sigla.ReadOnly = True
    Me.Txt_Sigla.Size = New System.Drawing.Size(580, 23)
    Me.Txt_Sigla.TabIndex = 5
    Me.Txt_Sigla.TabStop = False
    '
    'Lbl_Distribuidora
    '
    Me.Lbl_Distribuidora.AutoSize = True
    Me.Lbl_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Distribuidora.Location = New System.Drawing.Point(6, 82)
    Me.Lbl_Distribuidora.Name = "Lbl_Distribuidora"
    Me.Lbl_Distribuidora.Size = New System.Drawing.Size(47, 15)
    Me.Lbl_Distribuidora.TabIndex = 9
    Me.Lbl_Distribuidora.Text = "Distrib.:"
    Me.Lbl_Distribuidora.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Sg_Distribuidora
    '
    Me.Txt_Sg_Distribuidora.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Sg_Distribuidora.Enabled = False
    Me.Txt_Sg_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Sg_Distribuidora.Location = New System.Drawing.Point(140, 78)
    Me.Txt_Sg_Distribuidora.MaxLength = 30
    Me.Txt_Sg_Distribuidora.Name = "Txt_Sg_Distribuidora"
    Me.Txt_Sg_Distribuidora.Size = New System.Drawing.Size(163, 23)
    Me.Txt_Sg_Distribuidora.TabIndex = 11
    Me.Txt_Sg_Distribuidora.TabStop = False
    '
    'Lbl_Sigla
    '
    Me.Lbl_Sigla.AutoSize = True
    Me.Lbl_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Sigla.Location = New System.Drawing.Point(275, 24)
    Me.Lbl_Sigla.Name = "Lbl_Sigla"
    Me.Lbl_Sigla.Size = New System.Drawing.Size(35, 15)
    Me.Lbl_Sigla.TabIndex = 4
    Me.Lbl_Sigla.Text = "Sigla:"
    Me.Lbl_Sigla.TextAlign = System.Drawing.ContentAlignment.TopRight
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
    Me.Lbl_Id.AutoSize = True
    Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Id.Location = New System.Drawing.Point(6, 23)
    Me.Lbl_Id.Name = "Lbl_Id"
    Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
    Me.Lbl_Id.TabIndex = 0
    Me.Lbl_Id.Text = "Código:"
    Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Id_Distribuidora
    '
    Me.Txt_Id_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Id_Distribuidora.Location = New System.Drawing.Point(73, 78)
    Me.Txt_Id_Distribuidora.MaxLength = 20
    Me.Txt_Id_Distribuidora.Name = "Txt_Id_Distribuidora"
    Me.Txt_Id_Distribuidora.ReadOnly = True
    Me.Txt_Id_Distribuidora.Size = New System.Drawing.Size(68, 23)
    Me.Txt_Id_Distribuidora.TabIndex = 10
    Me.Txt_Id_Distribuidora.TabStop = False
    Me.Txt_Id_Distribuidora.Text = "0"
    Me.Txt_Id_Distribuidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Tcl_Dados
    '
    Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
    Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Condutores)
    Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Localizacao)
    Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Coordenadas)
    Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_MCPSE)
    Me.Tcl_Dados.Location = New System.Drawing.Point(6, 119)
    Me.Tcl_Dados.MinimumSize = New System.Drawing.Size(965, 301)
    Me.Tcl_Dados.Name = "Tcl_Dados"
    Me.Tcl_Dados.SelectedIndex = 0
    Me.Tcl_Dados.Size = New System.Drawing.Size(965, 301)
    Me.Tcl_Dados.TabIndex = 1
    '
    'Tcl_Dados_Tpg_Principal
    '
    Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Distancia)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Alteracao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Alteracao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_X3)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Total_Kg_Neutro)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Total_Kg_Neutro)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Total_Kg_Fase)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Total_Kg_Fase)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_X3)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Nr_Barra)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Nr_Barra)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Comprimento_Extra)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Comprimento_Extra)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_X2)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_X2)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_X1)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_X1)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fases_Polos)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fases_Polos)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fases_Polos)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fases_Polos)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Fases_Polos)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Fases_Polos)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Fases_Polos)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Fases_Polos)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Fases_Polos)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Fases_Polos)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Qt_Fases)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Qt_Fases)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Qt_Fios)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Comprimento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Qt_Fios)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fase_Conexao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Retirado)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Nivel)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fase_Conexao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Retirado)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fase_Conexao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Chk_Energizada)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fase_Conexao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Comprimento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Dt_Instalacao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Fase_Conexao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Chk_Espacador)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Fase_Conexao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Nivel)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Instalacao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Fase_Conexao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Nivel_Poste)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Fase_Conexao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Nivel_Poste)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Fase_Conexao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Fase_Conexao)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Jumper_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Jumper_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Jumper_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Jumper_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Jumper_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Jumper_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Jumper_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Jumper_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Jumper_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Jumper_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Natureza_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Natureza_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Natureza_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Natureza_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Natureza_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Natureza_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Natureza_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Natureza_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Natureza_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Natureza_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Trecho_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Trecho_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Trecho_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Trecho_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Trecho_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Trecho_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Trecho_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Trecho_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Trecho_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Trecho_Segmento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Distancia)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Total_Comprimento)
    Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Total_Comprimento)
    Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
    Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
    Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
    Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(957, 273)
    Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
    Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
    '
    'Txt_Distancia
    '
    Me.Txt_Distancia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Distancia.Location = New System.Drawing.Point(317, 239)
    Me.Txt_Distancia.MaxLength = 17
    Me.Txt_Distancia.Name = "Txt_Distancia"
    Me.Txt_Distancia.ReadOnly = True
    Me.Txt_Distancia.Size = New System.Drawing.Size(99, 23)
    Me.Txt_Distancia.TabIndex = 81
    Me.Txt_Distancia.TabStop = False
    Me.Txt_Distancia.Text = "0,00000"
    Me.Txt_Distancia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Lbl_Dt_Alteracao
    '
    Me.Lbl_Dt_Alteracao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Lbl_Dt_Alteracao.AutoSize = True
    Me.Lbl_Dt_Alteracao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Dt_Alteracao.Location = New System.Drawing.Point(792, 243)
    Me.Lbl_Dt_Alteracao.Name = "Lbl_Dt_Alteracao"
    Me.Lbl_Dt_Alteracao.Size = New System.Drawing.Size(60, 15)
    Me.Lbl_Dt_Alteracao.TabIndex = 94
    Me.Lbl_Dt_Alteracao.Text = "Alteração:"
    Me.Lbl_Dt_Alteracao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Dtp_Dt_Alteracao
    '
    Me.Dtp_Dt_Alteracao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Dtp_Dt_Alteracao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.Dtp_Dt_Alteracao.Location = New System.Drawing.Point(856, 239)
    Me.Dtp_Dt_Alteracao.Name = "Dtp_Dt_Alteracao"
    Me.Dtp_Dt_Alteracao.Size = New System.Drawing.Size(95, 23)
    Me.Dtp_Dt_Alteracao.TabIndex = 95
    '
    'Lbl_X3
    '
    Me.Lbl_X3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Lbl_X3.AutoSize = True
    Me.Lbl_X3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_X3.Location = New System.Drawing.Point(898, 127)
    Me.Lbl_X3.Name = "Lbl_X3"
    Me.Lbl_X3.Size = New System.Drawing.Size(23, 15)
    Me.Lbl_X3.TabIndex = 58
    Me.Lbl_X3.Text = "X3:"
    Me.Lbl_X3.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Lbl_Vl_Total_Kg_Neutro
    '
    Me.Lbl_Vl_Total_Kg_Neutro.AutoSize = True
    Me.Lbl_Vl_Total_Kg_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Vl_Total_Kg_Neutro.Location = New System.Drawing.Point(238, 214)
    Me.Lbl_Vl_Total_Kg_Neutro.Name = "Lbl_Vl_Total_Kg_Neutro"
    Me.Lbl_Vl_Total_Kg_Neutro.Size = New System.Drawing.Size(69, 15)
    Me.Lbl_Vl_Total_Kg_Neutro.TabIndex = 78
    Me.Lbl_Vl_Total_Kg_Neutro.Text = "Neutro(Kg):"
    Me.Lbl_Vl_Total_Kg_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Vl_Total_Kg_Neutro
    '
    Me.Txt_Vl_Total_Kg_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Vl_Total_Kg_Neutro.Location = New System.Drawing.Point(317, 210)
    Me.Txt_Vl_Total_Kg_Neutro.MaxLength = 17
    Me.Txt_Vl_Total_Kg_Neutro.Name = "Txt_Vl_Total_Kg_Neutro"
    Me.Txt_Vl_Total_Kg_Neutro.ReadOnly = True
    Me.Txt_Vl_Total_Kg_Neutro.Size = New System.Drawing.Size(99, 23)
    Me.Txt_Vl_Total_Kg_Neutro.TabIndex = 79
    Me.Txt_Vl_Total_Kg_Neutro.TabStop = False
    Me.Txt_Vl_Total_Kg_Neutro.Text = "0,00000"
    Me.Txt_Vl_Total_Kg_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Lbl_Vl_Total_Kg_Fase
    '
    Me.Lbl_Vl_Total_Kg_Fase.AutoSize = True
    Me.Lbl_Vl_Total_Kg_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Vl_Total_Kg_Fase.Location = New System.Drawing.Point(238, 185)
    Me.Lbl_Vl_Total_Kg_Fase.Name = "Lbl_Vl_Total_Kg_Fase"
    Me.Lbl_Vl_Total_Kg_Fase.Size = New System.Drawing.Size(55, 15)
    Me.Lbl_Vl_Total_Kg_Fase.TabIndex = 76
    Me.Lbl_Vl_Total_Kg_Fase.Text = "Fase(Kg):"
    Me.Lbl_Vl_Total_Kg_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Vl_Total_Kg_Fase
    '
    Me.Txt_Vl_Total_Kg_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Vl_Total_Kg_Fase.Location = New System.Drawing.Point(317, 181)
    Me.Txt_Vl_Total_Kg_Fase.MaxLength = 17
    Me.Txt_Vl_Total_Kg_Fase.Name = "Txt_Vl_Total_Kg_Fase"
    Me.Txt_Vl_Total_Kg_Fase.ReadOnly = True
    Me.Txt_Vl_Total_Kg_Fase.Size = New System.Drawing.Size(99, 23)
    Me.Txt_Vl_Total_Kg_Fase.TabIndex = 77
    Me.Txt_Vl_Total_Kg_Fase.TabStop = False
    Me.Txt_Vl_Total_Kg_Fase.Text = "0,00000"
    Me.Txt_Vl_Total_Kg_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Txt_X3
    '
    Me.Txt_X3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_X3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.Txt_X3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_X3.Location = New System.Drawing.Point(925, 122)
    Me.Txt_X3.MaxLength = 1
    Me.Txt_X3.Name = "Txt_X3"
    Me.Txt_X3.Size = New System.Drawing.Size(26, 23)
    Me.Txt_X3.TabIndex = 59
    '
    'Txt_Nr_Barra
    '
    Me.Txt_Nr_Barra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Nr_Barra.Location = New System.Drawing.Point(491, 239)
    Me.Txt_Nr_Barra.MaxLength = 11
    Me.Txt_Nr_Barra.Name = "Txt_Nr_Barra"
    Me.Txt_Nr_Barra.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Nr_Barra.TabIndex = 87
    Me.Txt_Nr_Barra.Text = "0"
    Me.Txt_Nr_Barra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Lbl_Nr_Barra
    '
    Me.Lbl_Nr_Barra.AutoSize = True
    Me.Lbl_Nr_Barra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Nr_Barra.Location = New System.Drawing.Point(422, 243)
    Me.Lbl_Nr_Barra.Name = "Lbl_Nr_Barra"
    Me.Lbl_Nr_Barra.Size = New System.Drawing.Size(53, 15)
    Me.Lbl_Nr_Barra.TabIndex = 86
    Me.Lbl_Nr_Barra.Text = "Nr.Barra:"
    Me.Lbl_Nr_Barra.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Lbl_Vl_Comprimento_Extra
    '
    Me.Lbl_Vl_Comprimento_Extra.AutoSize = True
    Me.Lbl_Vl_Comprimento_Extra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Vl_Comprimento_Extra.Location = New System.Drawing.Point(7, 214)
    Me.Lbl_Vl_Comprimento_Extra.Name = "Lbl_Vl_Comprimento_Extra"
    Me.Lbl_Vl_Comprimento_Extra.Size = New System.Drawing.Size(72, 15)
    Me.Lbl_Vl_Comprimento_Extra.TabIndex = 72
    Me.Lbl_Vl_Comprimento_Extra.Text = "Comp.Extra:"
    Me.Lbl_Vl_Comprimento_Extra.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Vl_Comprimento_Extra
    '
    Me.Txt_Vl_Comprimento_Extra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Vl_Comprimento_Extra.Location = New System.Drawing.Point(104, 210)
    Me.Txt_Vl_Comprimento_Extra.MaxLength = 17
    Me.Txt_Vl_Comprimento_Extra.Name = "Txt_Vl_Comprimento_Extra"
    Me.Txt_Vl_Comprimento_Extra.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Vl_Comprimento_Extra.TabIndex = 73
    Me.Txt_Vl_Comprimento_Extra.Text = "0,00"
    Me.Txt_Vl_Comprimento_Extra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Lbl_X2
    '
    Me.Lbl_X2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Lbl_X2.AutoSize = True
    Me.Lbl_X2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_X2.Location = New System.Drawing.Point(839, 127)
    Me.Lbl_X2.Name = "Lbl_X2"
    Me.Lbl_X2.Size = New System.Drawing.Size(23, 15)
    Me.Lbl_X2.TabIndex = 56
    Me.Lbl_X2.Text = "X2:"
    Me.Lbl_X2.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_X2
    '
    Me.Txt_X2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_X2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.Txt_X2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_X2.Location = New System.Drawing.Point(866, 123)
    Me.Txt_X2.MaxLength = 1
    Me.Txt_X2.Name = "Txt_X2"
    Me.Txt_X2.Size = New System.Drawing.Size(26, 23)
    Me.Txt_X2.TabIndex = 57
    '
    'Txt_Sg_Tipo_Instalacao
    '
    Me.Txt_Sg_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Sg_Tipo_Instalacao.Enabled = False
    Me.Txt_Sg_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Sg_Tipo_Instalacao.Location = New System.Drawing.Point(380, 152)
    Me.Txt_Sg_Tipo_Instalacao.MaxLength = 15
    Me.Txt_Sg_Tipo_Instalacao.Name = "Txt_Sg_Tipo_Instalacao"
    Me.Txt_Sg_Tipo_Instalacao.Size = New System.Drawing.Size(101, 23)
    Me.Txt_Sg_Tipo_Instalacao.TabIndex = 68
    Me.Txt_Sg_Tipo_Instalacao.TabStop = False
    Me.Txt_Sg_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Lbl_Tipo_Instalacao
    '
    Me.Lbl_Tipo_Instalacao.AutoSize = True
    Me.Lbl_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Tipo_Instalacao.Location = New System.Drawing.Point(7, 155)
    Me.Lbl_Tipo_Instalacao.Name = "Lbl_Tipo_Instalacao"
    Me.Lbl_Tipo_Instalacao.Size = New System.Drawing.Size(89, 15)
    Me.Lbl_Tipo_Instalacao.TabIndex = 60
    Me.Lbl_Tipo_Instalacao.Text = "Tipo Instalação:"
    Me.Lbl_Tipo_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Ds_Tipo_Instalacao
    '
    Me.Txt_Ds_Tipo_Instalacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Ds_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Ds_Tipo_Instalacao.Enabled = False
    Me.Txt_Ds_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Ds_Tipo_Instalacao.Location = New System.Drawing.Point(480, 152)
    Me.Txt_Ds_Tipo_Instalacao.MaxLength = 255
    Me.Txt_Ds_Tipo_Instalacao.Name = "Txt_Ds_Tipo_Instalacao"
    Me.Txt_Ds_Tipo_Instalacao.Size = New System.Drawing.Size(471, 23)
    Me.Txt_Ds_Tipo_Instalacao.TabIndex = 69
    Me.Txt_Ds_Tipo_Instalacao.TabStop = False
    '
    'Lbl_X1
    '
    Me.Lbl_X1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Lbl_X1.AutoSize = True
    Me.Lbl_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_X1.Location = New System.Drawing.Point(776, 127)
    Me.Lbl_X1.Name = "Lbl_X1"
    Me.Lbl_X1.Size = New System.Drawing.Size(23, 15)
    Me.Lbl_X1.TabIndex = 54
    Me.Lbl_X1.Text = "X1:"
    Me.Lbl_X1.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Id_Tipo_Instalacao
    '
    Me.Txt_Id_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Id_Tipo_Instalacao.Location = New System.Drawing.Point(104, 152)
    Me.Txt_Id_Tipo_Instalacao.MaxLength = 20
    Me.Txt_Id_Tipo_Instalacao.Name = "Txt_Id_Tipo_Instalacao"
    Me.Txt_Id_Tipo_Instalacao.ReadOnly = True
    Me.Txt_Id_Tipo_Instalacao.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Id_Tipo_Instalacao.TabIndex = 61
    Me.Txt_Id_Tipo_Instalacao.TabStop = False
    Me.Txt_Id_Tipo_Instalacao.Text = "0"
    Me.Txt_Id_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Txt_X1
    '
    Me.Txt_X1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_X1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.Txt_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_X1.Location = New System.Drawing.Point(807, 123)
    Me.Txt_X1.MaxLength = 1
    Me.Txt_X1.Name = "Txt_X1"
    Me.Txt_X1.Size = New System.Drawing.Size(26, 23)
    Me.Txt_X1.TabIndex = 55
    '
    'Txt_Sg_Tipo_Fases_Polos
    '
    Me.Txt_Sg_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Sg_Tipo_Fases_Polos.Enabled = False
    Me.Txt_Sg_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Sg_Tipo_Fases_Polos.Location = New System.Drawing.Point(380, 123)
    Me.Txt_Sg_Tipo_Fases_Polos.MaxLength = 1
    Me.Txt_Sg_Tipo_Fases_Polos.Name = "Txt_Sg_Tipo_Fases_Polos"
    Me.Txt_Sg_Tipo_Fases_Polos.Size = New System.Drawing.Size(48, 23)
    Me.Txt_Sg_Tipo_Fases_Polos.TabIndex = 52
    Me.Txt_Sg_Tipo_Fases_Polos.TabStop = False
    Me.Txt_Sg_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Lbl_Tipo_Fases_Polos
    '
    Me.Lbl_Tipo_Fases_Polos.AutoSize = True
    Me.Lbl_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Tipo_Fases_Polos.Location = New System.Drawing.Point(7, 127)
    Me.Lbl_Tipo_Fases_Polos.Name = "Lbl_Tipo_Fases_Polos"
    Me.Lbl_Tipo_Fases_Polos.Size = New System.Drawing.Size(72, 15)
    Me.Lbl_Tipo_Fases_Polos.TabIndex = 44
    Me.Lbl_Tipo_Fases_Polos.Text = "Fases/Polos:"
    Me.Lbl_Tipo_Fases_Polos.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Ds_Tipo_Fases_Polos
    '
    Me.Txt_Ds_Tipo_Fases_Polos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Ds_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Ds_Tipo_Fases_Polos.Enabled = False
    Me.Txt_Ds_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Ds_Tipo_Fases_Polos.Location = New System.Drawing.Point(427, 123)
    Me.Txt_Ds_Tipo_Fases_Polos.MaxLength = 255
    Me.Txt_Ds_Tipo_Fases_Polos.Name = "Txt_Ds_Tipo_Fases_Polos"
    Me.Txt_Ds_Tipo_Fases_Polos.Size = New System.Drawing.Size(343, 23)
    Me.Txt_Ds_Tipo_Fases_Polos.TabIndex = 53
    Me.Txt_Ds_Tipo_Fases_Polos.TabStop = False
    '
    'Txt_Id_Tipo_Fases_Polos
    '
    Me.Txt_Id_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Id_Tipo_Fases_Polos.Location = New System.Drawing.Point(104, 123)
    Me.Txt_Id_Tipo_Fases_Polos.MaxLength = 20
    Me.Txt_Id_Tipo_Fases_Polos.Name = "Txt_Id_Tipo_Fases_Polos"
    Me.Txt_Id_Tipo_Fases_Polos.ReadOnly = True
    Me.Txt_Id_Tipo_Fases_Polos.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Id_Tipo_Fases_Polos.TabIndex = 45
    Me.Txt_Id_Tipo_Fases_Polos.TabStop = False
    Me.Txt_Id_Tipo_Fases_Polos.Text = "0"
    Me.Txt_Id_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Txt_Qt_Fases
    '
    Me.Txt_Qt_Fases.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Qt_Fases.Location = New System.Drawing.Point(898, 94)
    Me.Txt_Qt_Fases.MaxLength = 1
    Me.Txt_Qt_Fases.Name = "Txt_Qt_Fases"
    Me.Txt_Qt_Fases.ReadOnly = True
    Me.Txt_Qt_Fases.Size = New System.Drawing.Size(53, 23)
    Me.Txt_Qt_Fases.TabIndex = 43
    Me.Txt_Qt_Fases.TabStop = False
    Me.Txt_Qt_Fases.Text = "0"
    Me.Txt_Qt_Fases.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Lbl_Qt_Fases
    '
    Me.Lbl_Qt_Fases.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Lbl_Qt_Fases.AutoSize = True
    Me.Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Qt_Fases.Location = New System.Drawing.Point(860, 98)
    Me.Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
    Me.Lbl_Qt_Fases.Size = New System.Drawing.Size(38, 15)
    Me.Lbl_Qt_Fases.TabIndex = 42
    Me.Lbl_Qt_Fases.Text = "Fases:"
    Me.Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Lbl_Qt_Fios
    '
    Me.Lbl_Qt_Fios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Lbl_Qt_Fios.AutoSize = True
    Me.Lbl_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Qt_Fios.Location = New System.Drawing.Point(776, 98)
    Me.Lbl_Qt_Fios.Name = "Lbl_Qt_Fios"
    Me.Lbl_Qt_Fios.Size = New System.Drawing.Size(31, 15)
    Me.Lbl_Qt_Fios.TabIndex = 40
    Me.Lbl_Qt_Fios.Text = "Fios:"
    Me.Lbl_Qt_Fios.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Lbl_Vl_Comprimento
    '
    Me.Lbl_Vl_Comprimento.AutoSize = True
    Me.Lbl_Vl_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Vl_Comprimento.Location = New System.Drawing.Point(7, 185)
    Me.Lbl_Vl_Comprimento.Name = "Lbl_Vl_Comprimento"
    Me.Lbl_Vl_Comprimento.Size = New System.Drawing.Size(85, 15)
    Me.Lbl_Vl_Comprimento.TabIndex = 70
    Me.Lbl_Vl_Comprimento.Text = "Comprimento:"
    Me.Lbl_Vl_Comprimento.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Qt_Fios
    '
    Me.Txt_Qt_Fios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Qt_Fios.Location = New System.Drawing.Point(807, 94)
    Me.Txt_Qt_Fios.MaxLength = 1
    Me.Txt_Qt_Fios.Name = "Txt_Qt_Fios"
    Me.Txt_Qt_Fios.ReadOnly = True
    Me.Txt_Qt_Fios.Size = New System.Drawing.Size(53, 23)
    Me.Txt_Qt_Fios.TabIndex = 41
    Me.Txt_Qt_Fios.TabStop = False
    Me.Txt_Qt_Fios.Text = "0"
    Me.Txt_Qt_Fios.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Lbl_Dt_Retirado
    '
    Me.Lbl_Dt_Retirado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Lbl_Dt_Retirado.AutoSize = True
    Me.Lbl_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Dt_Retirado.Location = New System.Drawing.Point(792, 214)
    Me.Lbl_Dt_Retirado.Name = "Lbl_Dt_Retirado"
    Me.Lbl_Dt_Retirado.Size = New System.Drawing.Size(54, 15)
    Me.Lbl_Dt_Retirado.TabIndex = 92
    Me.Lbl_Dt_Retirado.Text = "Retirado:"
    Me.Lbl_Dt_Retirado.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Lbl_Nivel
    '
    Me.Lbl_Nivel.AutoSize = True
    Me.Lbl_Nivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Nivel.Location = New System.Drawing.Point(422, 185)
    Me.Lbl_Nivel.Name = "Lbl_Nivel"
    Me.Lbl_Nivel.Size = New System.Drawing.Size(37, 15)
    Me.Lbl_Nivel.TabIndex = 82
    Me.Lbl_Nivel.Text = "Nível:"
    Me.Lbl_Nivel.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Dtp_Dt_Retirado
    '
    Me.Dtp_Dt_Retirado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Dtp_Dt_Retirado.Enabled = False
    Me.Dtp_Dt_Retirado.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.Dtp_Dt_Retirado.Location = New System.Drawing.Point(856, 210)
    Me.Dtp_Dt_Retirado.Name = "Dtp_Dt_Retirado"
    Me.Dtp_Dt_Retirado.Size = New System.Drawing.Size(95, 23)
    Me.Dtp_Dt_Retirado.TabIndex = 93
    Me.Dtp_Dt_Retirado.TabStop = False
    '
    'Chk_Energizada
    '
    Me.Chk_Energizada.AutoSize = True
    Me.Chk_Energizada.Enabled = False
    Me.Chk_Energizada.Location = New System.Drawing.Point(656, 212)
    Me.Chk_Energizada.Name = "Chk_Energizada"
    Me.Chk_Energizada.Size = New System.Drawing.Size(83, 19)
    Me.Chk_Energizada.TabIndex = 89
    Me.Chk_Energizada.TabStop = False
    Me.Chk_Energizada.Text = "Energizada"
    Me.Chk_Energizada.UseVisualStyleBackColor = True
    '
    'Txt_Vl_Comprimento
    '
    Me.Txt_Vl_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Vl_Comprimento.Location = New System.Drawing.Point(104, 181)
    Me.Txt_Vl_Comprimento.MaxLength = 17
    Me.Txt_Vl_Comprimento.Name = "Txt_Vl_Comprimento"
    Me.Txt_Vl_Comprimento.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Vl_Comprimento.TabIndex = 71
    Me.Txt_Vl_Comprimento.Text = "0,00"
    Me.Txt_Vl_Comprimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Lbl_Dt_Instalacao
    '
    Me.Lbl_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Lbl_Dt_Instalacao.AutoSize = True
    Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(792, 185)
    Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
    Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(58, 15)
    Me.Lbl_Dt_Instalacao.TabIndex = 90
    Me.Lbl_Dt_Instalacao.Text = "Intalação:"
    Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Chk_Espacador
    '
    Me.Chk_Espacador.AutoSize = True
    Me.Chk_Espacador.Location = New System.Drawing.Point(656, 183)
    Me.Chk_Espacador.Name = "Chk_Espacador"
    Me.Chk_Espacador.Size = New System.Drawing.Size(80, 19)
    Me.Chk_Espacador.TabIndex = 88
    Me.Chk_Espacador.Text = "Espaçador"
    Me.Chk_Espacador.UseVisualStyleBackColor = True
    '
    'Txt_Sg_Tipo_Fase_Conexao
    '
    Me.Txt_Sg_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Sg_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Sg_Tipo_Fase_Conexao.Location = New System.Drawing.Point(380, 94)
    Me.Txt_Sg_Tipo_Fase_Conexao.MaxLength = 4
    Me.Txt_Sg_Tipo_Fase_Conexao.Name = "Txt_Sg_Tipo_Fase_Conexao"
    Me.Txt_Sg_Tipo_Fase_Conexao.ReadOnly = True
    Me.Txt_Sg_Tipo_Fase_Conexao.Size = New System.Drawing.Size(48, 23)
    Me.Txt_Sg_Tipo_Fase_Conexao.TabIndex = 38
    Me.Txt_Sg_Tipo_Fase_Conexao.TabStop = False
    Me.Txt_Sg_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Txt_Nivel
    '
    Me.Txt_Nivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Nivel.Location = New System.Drawing.Point(491, 181)
    Me.Txt_Nivel.MaxLength = 11
    Me.Txt_Nivel.Name = "Txt_Nivel"
    Me.Txt_Nivel.Size = New System.Drawing.Size(82, 23)
    Me.Txt_Nivel.TabIndex = 83
    Me.Txt_Nivel.Text = "0"
    Me.Txt_Nivel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Dtp_Dt_Instalacao
    '
    Me.Dtp_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Dtp_Dt_Instalacao.Enabled = False
    Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(856, 181)
    Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
    Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
    Me.Dtp_Dt_Instalacao.TabIndex = 91
    Me.Dtp_Dt_Instalacao.TabStop = False
    '
    'Lbl_Tipo_Fase_Conexao
    '
    Me.Lbl_Tipo_Fase_Conexao.AutoSize = True
    Me.Lbl_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  End Sub

End Class
