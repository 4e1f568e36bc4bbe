Partial Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Fonte, "(F11) Aponta as Coordenadas (x, y) do Ponto Notável")
        '
        'Btn_No_Fonte
        '
        Me.Btn_No_Fonte.UseVisualStyleBackColor = True
        '
        'Btn_No_Texto
        '
        Me.Btn_No_Texto.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Texto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Texto.Location = New System.Drawing.Point(6, 64)
        Me.Btn_No_Texto.Name = "Btn_No_Texto"
        Me.Btn_No_Texto.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Texto.TabIndex = 16
        Me.Btn_No_Texto.Text = "Texto"
        Me.Btn_No_Texto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Texto, "Aponta as Coordenadas (x, y) do Texto")
        Me.Btn_No_Texto.UseVisualStyleBackColor = True
        '
        'Btn_No_Desenho
        '
        Me.Btn_No_Desenho.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Desenho.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Desenho.Location = New System.Drawing.Point(6, 35)
        Me.Btn_No_Desenho.Name = "Btn_No_Desenho"
        Me.Btn_No_Desenho.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Desenho.TabIndex = 7
        Me.Btn_No_Desenho.Text = "Desenho"
        Me.Btn_No_Desenho.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Desenho, "(F12) Aponta as Coordenadas (x, y) do Desenho")
        Me.Btn_No_Desenho.UseVisualStyleBackColor = True
        '
        'Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor
        '
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Remove_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Remove_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Pnl_Dados_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Pnl_Dados_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Txt_Sg_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Lbl_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Txt_Ds_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Txt_Id_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Reg_Ult_Tipo_Padrao_Medicao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Reg_Pri_Tipo_Padrao_Medicao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Reg_Prox_Tipo_Padrao_Medicao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Reg_Ant_Tipo_Padrao_Medicao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Cadastro_Tipo_Padrao_Medicao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Txt_Sg_Tipo_Padrao_Medicao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Lbl_Tipo_Padrao_Medicao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Txt_Ds_Tipo_Padrao_Medicao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Localiza_Tipo_Padrao_Medicao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Txt_Id_Tipo_Padrao_Medicao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Txt_Sg_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Lbl_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Txt_Ds_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Txt_Id_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Localiza_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Cadastro_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Ramal_Ligacao_Dmv)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Ramal_Ligacao_Desagrupa_Dmv)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Cadastro_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Controls.Add(Me.Btn_Eq_Medidor_Dmv)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Name = "Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor"
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Size = New System.Drawing.Size(946, 269)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.TabIndex = 5
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.Text = "Ramal Ligação / Medidor"
        '
        'Btn_Remove_Eq_Medidor
        '
        Me.Btn_Remove_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Eq_Medidor.Image = My.Resources.Resources.remove16x16
        Me.Btn_Remove_Eq_Medidor.Location = New System.Drawing.Point(285, 184)
        Me.Btn_Remove_Eq_Medidor.Name = "Btn_Remove_Eq_Medidor"
        Me.Btn_Remove_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Remove_Eq_Medidor.TabIndex = 24
        Me.Btn_Remove_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Eq_Medidor, "Remove")
        Me.Btn_Remove_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Remove_Ramal_Ligacao
        '
        Me.Btn_Remove_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Ramal_Ligacao.Image = My.Resources.Resources.remove16x16
        Me.Btn_Remove_Ramal_Ligacao.Location = New System.Drawing.Point(331, 7)
        Me.Btn_Remove_Ramal_Ligacao.Name = "Btn_Remove_Ramal_Ligacao"
        Me.Btn_Remove_Ramal_Ligacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Remove_Ramal_Ligacao.TabIndex = 6
        Me.Btn_Remove_Ramal_Ligacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Ramal_Ligacao, "Remove")
        Me.Btn_Remove_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Pnl_Dados_Eq_Medidor
        '
        Me.Pnl_Dados_Eq_Medidor.Controls.Add(Me.Lbl_Material_Almox)
        Me.Pnl_Dados_Eq_Medidor.Controls.Add(Me.Txt_Ds_Material_Almox)
        Me.Pnl_Dados_Eq_Medidor.Controls.Add(Me.Txt_Id_Material_Almox)
        Me.Pnl_Dados_Eq_Medidor.Location = New System.Drawing.Point(3, 236)
        Me.Pnl_Dados_Eq_Medidor.Name = "Pnl_Dados_Eq_Medidor"
        Me.Pnl_Dados_Eq_Medidor.Size = New System.Drawing.Size(939, 29)
        Me.Pnl_Dados_Eq_Medidor.TabIndex = 27
        '
        'Lbl_Material_Almox
        '
        Me.Lbl_Material_Almox.AutoSize = True
        Me.Lbl_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox.Location = New System.Drawing.Point(8, 8)
        Me.Lbl_Material_Almox.Name = "Lbl_Material_Almox"
        Me.Lbl_Material_Almox.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Material_Almox.TabIndex = 0
        Me.Lbl_Material_Almox.Text = "Cód. Almox:"
        Me.Lbl_Material_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox
        '
        Me.Txt_Ds_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox.Location = New System.Drawing.Point(238, 4)
        Me.Txt_Ds_Material_Almox.MaxLength = 255
        Me.Txt_Ds_Material_Almox.Name = "Txt_Ds_Material_Almox"
        Me.Txt_Ds_Material_Almox.ReadOnly = True
        Me.Txt_Ds_Material_Almox.Size = New System.Drawing.Size(699, 23)
        Me.Txt_Ds_Material_Almox.TabIndex = 2
        Me.Txt_Ds_Material_Almox.TabStop = False
        '
        'Txt_Id_Material_Almox
        '
        Me.Txt_Id_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox.Location = New System.Drawing.Point(105, 4)
        Me.Txt_Id_Material_Almox.MaxLength = 20
        Me.Txt_Id_Material_Almox.Name = "Txt_Id_Material_Almox"
        Me.Txt_Id_Material_Almox.ReadOnly = True
        Me.Txt_Id_Material_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox.TabIndex = 1
        Me.Txt_Id_Material_Almox.TabStop = False
        Me.Txt_Id_Material_Almox.Text = "0"
        Me.Txt_Id_Material_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pnl_Dados_Ramal_Ligacao
        '
        Me.Pnl_Dados_Ramal_Ligacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Lbl_Material_Almox_Neutro)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Txt_Ds_Material_Almox_Neutro)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Txt_Id_Material_Almox_Neutro)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Lbl_Material_Almox_Fase)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Txt_Ds_Material_Almox_Fase)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Txt_Id_Material_Almox_Fase)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Txt_Qtd_Uc)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Txt_Vl_Total_Comprimento)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Txt_Ds_Proprietario)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Txt_Id_Proprietario)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Txt_Sg_Proprietario)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Lbl_Proprietario)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Txt_Vl_Comprimento)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Txt_Qt_Fases)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Txt_Qt_Fios)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Lbl_Qtd_Uc)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Lbl_Vl_Total_Comprimento)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Lbl_Qt_Fases)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Lbl_Vl_Comprimento)
        Me.Pnl_Dados_Ramal_Ligacao.Controls.Add(Me.Lbl_Qt_Fios)
        Me.Pnl_Dados_Ramal_Ligacao.Location = New System.Drawing.Point(3, 62)
        Me.Pnl_Dados_Ramal_Ligacao.MinimumSize = New System.Drawing.Size(939, 88)
        Me.Pnl_Dados_Ramal_Ligacao.Name = "Pnl_Dados_Ramal_Ligacao"
        Me.Pnl_Dados_Ramal_Ligacao.Size = New System.Drawing.Size(939, 88)
        Me.Pnl_Dados_Ramal_Ligacao.TabIndex = 9
        '
        'Lbl_Material_Almox_Neutro
        '
        Me.Lbl_Material_Almox_Neutro.AutoSize = True
        Me.Lbl_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Neutro.Location = New System.Drawing.Point(8, 66)
        Me.Lbl_Material_Almox_Neutro.Name = "Lbl_Material_Almox_Neutro"
        Me.Lbl_Material_Almox_Neutro.Size = New System.Drawing.Size(96, 15)
        Me.Lbl_Material_Almox_Neutro.TabIndex = 15
        Me.Lbl_Material_Almox_Neutro.Text = "C.Almox.Neutro:"
        Me.Lbl_Material_Almox_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Neutro
        '
        Me.Txt_Ds_Material_Almox_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Neutro.Location = New System.Drawing.Point(238, 61)
        Me.Txt_Ds_Material_Almox_Neutro.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Neutro.Name = "Txt_Ds_Material_Almox_Neutro"
        Me.Txt_Ds_Material_Almox_Neutro.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Neutro.Size = New System.Drawing.Size(536, 23)
        Me.Txt_Ds_Material_Almox_Neutro.TabIndex = 17
        Me.Txt_Ds_Material_Almox_Neutro.TabStop = False
        '
        'Txt_Id_Material_Almox_Neutro
        '
        Me.Txt_Id_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Neutro.Location = New System.Drawing.Point(105, 61)
        Me.Txt_Id_Material_Almox_Neutro.MaxLength = 20
        Me.Txt_Id_Material_Almox_Neutro.Name = "Txt_Id_Material_Almox_Neutro"
        Me.Txt_Id_Material_Almox_Neutro.ReadOnly = True
        Me.Txt_Id_Material_Almox_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Neutro.TabIndex = 16
        Me.Txt_Id_Material_Almox_Neutro.TabStop = False
        Me.Txt_Id_Material_Almox_Neutro.Text = "0"
        Me.Txt_Id_Material_Almox_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox_Fase
        '
        Me.Lbl_Material_Almox_Fase.AutoSize = True
        Me.Lbl_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Fase.Location = New System.Drawing.Point(8, 36)
        Me.Lbl_Material_Almox_Fase.Name = "Lbl_Material_Almox_Fase"
        Me.Lbl_Material_Almox_Fase.Size = New System.Drawing.Size(82, 15)
        Me.Lbl_Material_Almox_Fase.TabIndex = 10
        Me.Lbl_Material_Almox_Fase.Text = "C.Almox.Fase:"
        Me.Lbl_Material_Almox_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Fase
        '
        Me.Txt_Ds_Material_Almox_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Fase.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Fase.Location = New System.Drawing.Point(238, 32)
        Me.Txt_Ds_Material_Almox_Fase.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Fase.Name = "Txt_Ds_Material_Almox_Fase"
        Me.Txt_Ds_Material_Almox_Fase.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Fase.Size = New System.Drawing.Size(536, 23)
        Me.Txt_Ds_Material_Almox_Fase.TabIndex = 12
        Me.Txt_Ds_Material_Almox_Fase.TabStop = False
        '
        'Txt_Id_Material_Almox_Fase
        '
        Me.Txt_Id_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Fase.Location = New System.Drawing.Point(105, 32)
        Me.Txt_Id_Material_Almox_Fase.MaxLength = 20
        Me.Txt_Id_Material_Almox_Fase.Name = "Txt_Id_Material_Almox_Fase"
        Me.Txt_Id_Material_Almox_Fase.ReadOnly = True
        Me.Txt_Id_Material_Almox_Fase.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Fase.TabIndex = 11
        Me.Txt_Id_Material_Almox_Fase.TabStop = False
        Me.Txt_Id_Material_Almox_Fase.Text = "0"
        Me.Txt_Id_Material_Almox_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Qtd_Uc
        '
        Me.Txt_Qtd_Uc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qtd_Uc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qtd_Uc.Location = New System.Drawing.Point(742, 3)
        Me.Txt_Qtd_Uc.MaxLength = 3
        Me.Txt_Qtd_Uc.Name = "Txt_Qtd_Uc"
        Me.Txt_Qtd_Uc.ReadOnly = True
        Me.Txt_Qtd_Uc.Size = New System.Drawing.Size(32, 23)
        Me.Txt_Qtd_Uc.TabIndex = 5
        Me.Txt_Qtd_Uc.TabStop = False
        Me.Txt_Qtd_Uc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Vl_Total_Comprimento
        '
        Me.Txt_Vl_Total_Comprimento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vl_Total_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Comprimento.Location = New System.Drawing.Point(847, 61)
        Me.Txt_Vl_Total_Comprimento.MaxLength = 17
        Me.Txt_Vl_Total_Comprimento.Name = "Txt_Vl_Total_Comprimento"
        Me.Txt_Vl_Total_Comprimento.ReadOnly = True
        Me.Txt_Vl_Total_Comprimento.Size = New System.Drawing.Size(90, 23)
        Me.Txt_Vl_Total_Comprimento.TabIndex = 19
        Me.Txt_Vl_Total_Comprimento.TabStop = False
        Me.Txt_Vl_Total_Comprimento.Text = "0,00"
        Me.Txt_Vl_Total_Comprimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(273, 3)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.ReadOnly = True
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(398, 23)
        Me.Txt_Ds_Proprietario.TabIndex = 3
        Me.Txt_Ds_Proprietario.TabStop = False
        '
        'Txt_Id_Proprietario
        '
        Me.Txt_Id_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Proprietario.Location = New System.Drawing.Point(105, 3)
        Me.Txt_Id_Proprietario.MaxLength = 20
        Me.Txt_Id_Proprietario.Name = "Txt_Id_Proprietario"
        Me.Txt_Id_Proprietario.ReadOnly = True
        Me.Txt_Id_Proprietario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Proprietario.TabIndex = 1
        Me.Txt_Id_Proprietario.TabStop = False
        Me.Txt_Id_Proprietario.Text = "0"
        Me.Txt_Id_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Proprietario
        '
        Me.Txt_Sg_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario.Location = New System.Drawing.Point(238, 3)
        Me.Txt_Sg_Proprietario.MaxLength = 2
        Me.Txt_Sg_Proprietario.Name = "Txt_Sg_Proprietario"
        Me.Txt_Sg_Proprietario.ReadOnly = True
        Me.Txt_Sg_Proprietario.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario.TabIndex = 2
        Me.Txt_Sg_Proprietario.TabStop = False
        Me.Txt_Sg_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Proprietario
        '
        Me.Lbl_Proprietario.AutoSize = True
        Me.Lbl_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario.Location = New System.Drawing.Point(8, 6)
        Me.Lbl_Proprietario.Name = "Lbl_Proprietario"
        Me.Lbl_Proprietario.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Proprietario.TabIndex = 0
        Me.Lbl_Proprietario.Text = "Proprietário:"
        Me.Lbl_Proprietario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Comprimento
        '
        Me.Txt_Vl_Comprimento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vl_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Comprimento.Location = New System.Drawing.Point(847, 32)
        Me.Txt_Vl_Comprimento.MaxLength = 17
        Me.Txt_Vl_Comprimento.Name = "Txt_Vl_Comprimento"
        Me.Txt_Vl_Comprimento.ReadOnly = True
        Me.Txt_Vl_Comprimento.Size = New System.Drawing.Size(90, 23)
        Me.Txt_Vl_Comprimento.TabIndex = 14
        Me.Txt_Vl_Comprimento.TabStop = False
        Me.Txt_Vl_Comprimento.Text = "0,00"
        Me.Txt_Vl_Comprimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Qt_Fases
        '
        Me.Txt_Qt_Fases.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qt_Fases.Location = New System.Drawing.Point(913, 3)
        Me.Txt_Qt_Fases.MaxLength = 1
        Me.Txt_Qt_Fases.Name = "Txt_Qt_Fases"
        Me.Txt_Qt_Fases.ReadOnly = True
        Me.Txt_Qt_Fases.Size = New System.Drawing.Size(24, 23)
        Me.Txt_Qt_Fases.TabIndex = 9
        Me.Txt_Qt_Fases.TabStop = False
        Me.Txt_Qt_Fases.Text = "0"
        Me.Txt_Qt_Fases.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Qt_Fios
        '
        Me.Txt_Qt_Fios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qt_Fios.Location = New System.Drawing.Point(827, 3)
        Me.Txt_Qt_Fios.MaxLength = 1
        Me.Txt_Qt_Fios.Name = "Txt_Qt_Fios"
        Me.Txt_Qt_Fios.ReadOnly = True
        Me.Txt_Qt_Fios.Size = New System.Drawing.Size(24, 23)
        Me.Txt_Qt_Fios.TabIndex = 7
        Me.Txt_Qt_Fios.TabStop = False
        Me.Txt_Qt_Fios.Text = "0"
        Me.Txt_Qt_Fios.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Qtd_Uc
        '
        Me.Lbl_Qtd_Uc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qtd_Uc.AutoSize = True
        Me.Lbl_Qtd_Uc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qtd_Uc.Location = New System.Drawing.Point(677, 7)
        Me.Lbl_Qtd_Uc.Name = "Lbl_Qtd_Uc"
        Me.Lbl_Qtd_Uc.Size = New System.Drawing.Size(59, 15)
        Me.Lbl_Qtd_Uc.TabIndex = 4
        Me.Lbl_Qtd_Uc.Text = "Qtd. U.C.:"
        Me.Lbl_Qtd_Uc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Total_Comprimento
        '
        Me.Lbl_Vl_Total_Comprimento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Total_Comprimento.AutoSize = True
        Me.Lbl_Vl_Total_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Comprimento.Location = New System.Drawing.Point(806, 65)
        Me.Lbl_Vl_Total_Comprimento.Name = "Lbl_Vl_Total_Comprimento"
        Me.Lbl_Vl_Total_Comprimento.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Vl_Total_Comprimento.TabIndex = 18
        Me.Lbl_Vl_Total_Comprimento.Text = "Total:"
        Me.Lbl_Vl_Total_Comprimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Qt_Fases
        '
        Me.Lbl_Qt_Fases.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases.AutoSize = True
        Me.Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases.Location = New System.Drawing.Point(857, 7)
        Me.Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
        Me.Lbl_Qt_Fases.Size = New System.Drawing.Size(50, 15)
        Me.Lbl_Qt_Fases.TabIndex = 8
        Me.Lbl_Qt_Fases.Text = "Q.Fases:"
        Me.Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Comprimento
        '
        Me.Lbl_Vl_Comprimento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Comprimento.AutoSize = True
        Me.Lbl_Vl_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Comprimento.Location = New System.Drawing.Point(795, 36)
        Me.Lbl_Vl_Comprimento.Name = "Lbl_Vl_Comprimento"
        Me.Lbl_Vl_Comprimento.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Vl_Comprimento.TabIndex = 13
        Me.Lbl_Vl_Comprimento.Text = "Comp.:"
        Me.Lbl_Vl_Comprimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Qt_Fios
        '
        Me.Lbl_Qt_Fios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fios.AutoSize = True
        Me.Lbl_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios.Location = New System.Drawing.Point(778, 7)
        Me.Lbl_Qt_Fios.Name = "Lbl_Qt_Fios"
        Me.Lbl_Qt_Fios.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Qt_Fios.TabIndex = 6
        Me.Lbl_Qt_Fios.Text = "Q.Fios:"
        Me.Lbl_Qt_Fios.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Eq_Medidor
        '
        Me.Txt_Sg_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Eq_Medidor.Location = New System.Drawing.Point(310, 184)
        Me.Txt_Sg_Eq_Medidor.MaxLength = 50
        Me.Txt_Sg_Eq_Medidor.Name = "Txt_Sg_Eq_Medidor"
        Me.Txt_Sg_Eq_Medidor.ReadOnly = True
        Me.Txt_Sg_Eq_Medidor.Size = New System.Drawing.Size(630, 23)
        Me.Txt_Sg_Eq_Medidor.TabIndex = 25
        Me.Txt_Sg_Eq_Medidor.TabStop = False
        '
        'Lbl_Eq_Medidor
        '
        Me.Lbl_Eq_Medidor.AutoSize = True
        Me.Lbl_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor.Location = New System.Drawing.Point(8, 188)
        Me.Lbl_Eq_Medidor.Name = "Lbl_Eq_Medidor"
        Me.Lbl_Eq_Medidor.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Eq_Medidor.TabIndex = 20
        Me.Lbl_Eq_Medidor.Text = "Medidor:"
        Me.Lbl_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Eq_Medidor
        '
        Me.Txt_Ds_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Eq_Medidor.Location = New System.Drawing.Point(8, 211)
        Me.Txt_Ds_Eq_Medidor.MaxLength = 255
        Me.Txt_Ds_Eq_Medidor.Name = "Txt_Ds_Eq_Medidor"
        Me.Txt_Ds_Eq_Medidor.ReadOnly = True
        Me.Txt_Ds_Eq_Medidor.Size = New System.Drawing.Size(932, 23)
        Me.Txt_Ds_Eq_Medidor.TabIndex = 26
        Me.Txt_Ds_Eq_Medidor.TabStop = False
        '
        'Txt_Id_Eq_Medidor
        '
        Me.Txt_Id_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Eq_Medidor.Location = New System.Drawing.Point(108, 184)
        Me.Txt_Id_Eq_Medidor.MaxLength = 20
        Me.Txt_Id_Eq_Medidor.Name = "Txt_Id_Eq_Medidor"
        Me.Txt_Id_Eq_Medidor.ReadOnly = True
        Me.Txt_Id_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Eq_Medidor.TabIndex = 21
        Me.Txt_Id_Eq_Medidor.Text = "0"
        Me.Txt_Id_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Ult_Tipo_Padrao_Medicao
        '
        Me.Btn_Reg_Ult_Tipo_Padrao_Medicao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(331, 155)
        Me.Btn_Reg_Ult_Tipo_Padrao_Medicao.Name = "Btn_Reg_Ult_Tipo_Padrao_Medicao"
        Me.Btn_Reg_Ult_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Padrao_Medicao.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Padrao_Medicao.TabStop = False
        Me.Btn_Reg_Ult_Tipo_Padrao_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Padrao_Medicao
        '
        Me.Btn_Reg_Pri_Tipo_Padrao_Medicao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(262, 155)
        Me.Btn_Reg_Pri_Tipo_Padrao_Medicao.Name = "Btn_Reg_Pri_Tipo_Padrao_Medicao"
        Me.Btn_Reg_Pri_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Padrao_Medicao.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Padrao_Medicao.TabStop = False
        Me.Btn_Reg_Pri_Tipo_Padrao_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Padrao_Medicao
        '
        Me.Btn_Reg_Prox_Tipo_Padrao_Medicao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(308, 155)
        Me.Btn_Reg_Prox_Tipo_Padrao_Medicao.Name = "Btn_Reg_Prox_Tipo_Padrao_Medicao"
        Me.Btn_Reg_Prox_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Padrao_Medicao.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Padrao_Medicao.TabStop = False
        Me.Btn_Reg_Prox_Tipo_Padrao_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Padrao_Medicao
        '
        Me.Btn_Reg_Ant_Tipo_Padrao_Medicao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(285, 155)
        Me.Btn_Reg_Ant_Tipo_Padrao_Medicao.Name = "Btn_Reg_Ant_Tipo_Padrao_Medicao"
        Me.Btn_Reg_Ant_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Padrao_Medicao.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Padrao_Medicao.TabStop = False
        Me.Btn_Reg_Ant_Tipo_Padrao_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Padrao_Medicao
        '
        Me.Btn_Cadastro_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Padrao_Medicao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(354, 155)
        Me.Btn_Cadastro_Tipo_Padrao_Medicao.Name = "Btn_Cadastro_Tipo_Padrao_Medicao"
        Me.Btn_Cadastro_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Padrao_Medicao.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Padrao_Medicao.TabStop = False
        Me.Btn_Cadastro_Tipo_Padrao_Medicao.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Padrao_Medicao
        '
        Me.Txt_Sg_Tipo_Padrao_Medicao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(380, 155)
        Me.Txt_Sg_Tipo_Padrao_Medicao.MaxLength = 2
        Me.Txt_Sg_Tipo_Padrao_Medicao.Name = "Txt_Sg_Tipo_Padrao_Medicao"
        Me.Txt_Sg_Tipo_Padrao_Medicao.ReadOnly = True
        Me.Txt_Sg_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Padrao_Medicao.TabIndex = 18
        Me.Txt_Sg_Tipo_Padrao_Medicao.TabStop = False
        Me.Txt_Sg_Tipo_Padrao_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Padrao_Medicao
        '
        Me.Lbl_Tipo_Padrao_Medicao.AutoSize = True
        Me.Lbl_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(8, 159)
        Me.Lbl_Tipo_Padrao_Medicao.Name = "Lbl_Tipo_Padrao_Medicao"
        Me.Lbl_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Tipo_Padrao_Medicao.TabIndex = 10
        Me.Lbl_Tipo_Padrao_Medicao.Text = "Tipo Padrão:"
        Me.Lbl_Tipo_Padrao_Medicao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Padrao_Medicao
        '
        Me.Txt_Ds_Tipo_Padrao_Medicao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Padrao_Medicao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(427, 155)
        Me.Txt_Ds_Tipo_Padrao_Medicao.MaxLength = 255
        Me.Txt_Ds_Tipo_Padrao_Medicao.Name = "Txt_Ds_Tipo_Padrao_Medicao"
        Me.Txt_Ds_Tipo_Padrao_Medicao.ReadOnly = True
        Me.Txt_Ds_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(513, 23)
        Me.Txt_Ds_Tipo_Padrao_Medicao.TabIndex = 19
        Me.Txt_Ds_Tipo_Padrao_Medicao.TabStop = False
        '
        'Btn_Localiza_Tipo_Padrao_Medicao
        '
        Me.Btn_Localiza_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Padrao_Medicao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(239, 155)
        Me.Btn_Localiza_Tipo_Padrao_Medicao.Name = "Btn_Localiza_Tipo_Padrao_Medicao"
        Me.Btn_Localiza_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Padrao_Medicao.TabIndex = 12
        Me.Btn_Localiza_Tipo_Padrao_Medicao.TabStop = False
        Me.Btn_Localiza_Tipo_Padrao_Medicao.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Padrao_Medicao
        '
        Me.Txt_Id_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(108, 155)
        Me.Txt_Id_Tipo_Padrao_Medicao.MaxLength = 20
        Me.Txt_Id_Tipo_Padrao_Medicao.Name = "Txt_Id_Tipo_Padrao_Medicao"
        Me.Txt_Id_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Padrao_Medicao.TabIndex = 11
        Me.Txt_Id_Tipo_Padrao_Medicao.Text = "0"
        Me.Txt_Id_Tipo_Padrao_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Ramal_Ligacao
        '
        Me.Txt_Sg_Ramal_Ligacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ramal_Ligacao.Location = New System.Drawing.Point(356, 7)
        Me.Txt_Sg_Ramal_Ligacao.MaxLength = 50
        Me.Txt_Sg_Ramal_Ligacao.Name = "Txt_Sg_Ramal_Ligacao"
        Me.Txt_Sg_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Sg_Ramal_Ligacao.Size = New System.Drawing.Size(584, 23)
        Me.Txt_Sg_Ramal_Ligacao.TabIndex = 7
        Me.Txt_Sg_Ramal_Ligacao.TabStop = False
        '
        'Lbl_Ramal_Ligacao
        '
        Me.Lbl_Ramal_Ligacao.AutoSize = True
        Me.Lbl_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao.Location = New System.Drawing.Point(8, 11)
        Me.Lbl_Ramal_Ligacao.Name = "Lbl_Ramal_Ligacao"
        Me.Lbl_Ramal_Ligacao.Size = New System.Drawing.Size(87, 15)
        Me.Lbl_Ramal_Ligacao.TabIndex = 0
        Me.Lbl_Ramal_Ligacao.Text = "Ramal Ligação:"
        Me.Lbl_Ramal_Ligacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ramal_Ligacao
        '
        Me.Txt_Ds_Ramal_Ligacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ds_Ramal_Ligacao.Location = New System.Drawing.Point(11, 35)
        Me.Txt_Ds_Ramal_Ligacao.MaxLength = 255
        Me.Txt_Ds_Ramal_Ligacao.Name = "Txt_Ds_Ramal_Ligacao"
        Me.Txt_Ds_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Ds_Ramal_Ligacao.Size = New System.Drawing.Size(929, 23)
        Me.Txt_Ds_Ramal_Ligacao.TabIndex = 8
        Me.Txt_Ds_Ramal_Ligacao.TabStop = False
        '
        'Txt_Id_Ramal_Ligacao
        '
        Me.Txt_Id_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ramal_Ligacao.Location = New System.Drawing.Point(108, 7)
        Me.Txt_Id_Ramal_Ligacao.MaxLength = 20
        Me.Txt_Id_Ramal_Ligacao.Name = "Txt_Id_Ramal_Ligacao"
        Me.Txt_Id_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Id_Ramal_Ligacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Ramal_Ligacao.TabIndex = 1
        Me.Txt_Id_Ramal_Ligacao.Text = "0"
        Me.Txt_Id_Ramal_Ligacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Localiza_Ramal_Ligacao
        '
        Me.Btn_Localiza_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Ramal_Ligacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Ramal_Ligacao.Location = New System.Drawing.Point(239, 7)
        Me.Btn_Localiza_Ramal_Ligacao.Name = "Btn_Localiza_Ramal_Ligacao"
        Me.Btn_Localiza_Ramal_Ligacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Ramal_Ligacao.TabIndex = 2
        Me.Btn_Localiza_Ramal_Ligacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Ramal_Ligacao, "Localiza")
        Me.Btn_Localiza_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Ramal_Ligacao
        '
        Me.Btn_Cadastro_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Ramal_Ligacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Ramal_Ligacao.Location = New System.Drawing.Point(262, 7)
        Me.Btn_Cadastro_Ramal_Ligacao.Name = "Btn_Cadastro_Ramal_Ligacao"
        Me.Btn_Cadastro_Ramal_Ligacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Ramal_Ligacao.TabIndex = 3
        Me.Btn_Cadastro_Ramal_Ligacao.TabStop = False
        Me.Btn_Cadastro_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Btn_Ramal_Ligacao_Dmv
        '
        Me.Btn_Ramal_Ligacao_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ramal_Ligacao_Dmv.Image = My.Resources.Resources.seta_left_right_16x16
        Me.Btn_Ramal_Ligacao_Dmv.Location = New System.Drawing.Point(285, 7)
        Me.Btn_Ramal_Ligacao_Dmv.Name = "Btn_Ramal_Ligacao_Dmv"
        Me.Btn_Ramal_Ligacao_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Ramal_Ligacao_Dmv.TabIndex = 4
        Me.Btn_Ramal_Ligacao_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Ramal_Ligacao_Dmv, "Trocar")
        Me.Btn_Ramal_Ligacao_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Ramal_Ligacao_Desagrupa_Dmv
        '
        Me.Btn_Ramal_Ligacao_Desagrupa_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ramal_Ligacao_Desagrupa_Dmv.Image = My.Resources.Resources.seta_left_right_2_16x16
        Me.Btn_Ramal_Ligacao_Desagrupa_Dmv.Location = New System.Drawing.Point(308, 7)
        Me.Btn_Ramal_Ligacao_Desagrupa_Dmv.Name = "Btn_Ramal_Ligacao_Desagrupa_Dmv"
        Me.Btn_Ramal_Ligacao_Desagrupa_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Ramal_Ligacao_Desagrupa_Dmv.TabIndex = 5
        Me.Btn_Ramal_Ligacao_Desagrupa_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Ramal_Ligacao_Desagrupa_Dmv, "Desagrupar")
        Me.Btn_Ramal_Ligacao_Desagrupa_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Eq_Medidor
        '
        Me.Btn_Cadastro_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Eq_Medidor.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Eq_Medidor.Location = New System.Drawing.Point(239, 184)
        Me.Btn_Cadastro_Eq_Medidor.Name = "Btn_Cadastro_Eq_Medidor"
        Me.Btn_Cadastro_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Eq_Medidor.TabIndex = 22
        Me.Btn_Cadastro_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Eq_Medidor, "Cadastro")
        Me.Btn_Cadastro_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Eq_Medidor_Dmv
        '
        Me.Btn_Eq_Medidor_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Eq_Medidor_Dmv.Image = My.Resources.Resources.seta_left_right_16x16
        Me.Btn_Eq_Medidor_Dmv.Location = New System.Drawing.Point(262, 184)
        Me.Btn_Eq_Medidor_Dmv.Name = "Btn_Eq_Medidor_Dmv"
        Me.Btn_Eq_Medidor_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Eq_Medidor_Dmv.TabIndex = 23
        Me.Btn_Eq_Medidor_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Eq_Medidor_Dmv, "Trocar")
        Me.Btn_Eq_Medidor_Dmv.UseVisualStyleBackColor = True
        '
        'Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp
        '
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Controls.Add(Me.Btn_Cadastro_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Controls.Add(Me.Txt_Sg_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Controls.Add(Me.Lbl_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Controls.Add(Me.Txt_Ds_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Controls.Add(Me.Txt_Id_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Controls.Add(Me.Btn_Localiza_Conjunto_Medicao)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Name = "Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp"
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Size = New System.Drawing.Size(946, 269)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.TabIndex = 6
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.Text = "Conj.Med. / TC e TP"
        '
        'Btn_Reg_Ult_Conjunto_Medicao
        '
        Me.Btn_Reg_Ult_Conjunto_Medicao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Conjunto_Medicao.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Conjunto_Medicao.Name = "Btn_Reg_Ult_Conjunto_Medicao"
        Me.Btn_Reg_Ult_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Conjunto_Medicao.TabIndex = 6
        Me.Btn_Reg_Ult_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Conjunto_Medicao, "Último Registro")
        Me.Btn_Reg_Ult_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Conjunto_Medicao
        '
        Me.Btn_Reg_Pri_Conjunto_Medicao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Conjunto_Medicao.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Conjunto_Medicao.Name = "Btn_Reg_Pri_Conjunto_Medicao"
        Me.Btn_Reg_Pri_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Conjunto_Medicao.TabIndex = 3
        Me.Btn_Reg_Pri_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Conjunto_Medicao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Conjunto_Medicao
        '
        Me.Btn_Reg_Prox_Conjunto_Medicao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Conjunto_Medicao.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Conjunto_Medicao.Name = "Btn_Reg_Prox_Conjunto_Medicao"
        Me.Btn_Reg_Prox_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Conjunto_Medicao.TabIndex = 5
        Me.Btn_Reg_Prox_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Conjunto_Medicao, "Próximo Registro")
        Me.Btn_Reg_Prox_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Conjunto_Medicao
        '
        Me.Btn_Reg_Ant_Conjunto_Medicao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Conjunto_Medicao.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Conjunto_Medicao.Name = "Btn_Reg_Ant_Conjunto_Medicao"
        Me.Btn_Reg_Ant_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Conjunto_Medicao.TabIndex = 4
        Me.Btn_Reg_Ant_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Conjunto_Medicao, "Registro Anterior")
        Me.Btn_Reg_Ant_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Conjunto_Medicao
        '
        Me.Btn_Cadastro_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Conjunto_Medicao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Conjunto_Medicao.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Conjunto_Medicao.Name = "Btn_Cadastro_Conjunto_Medicao"
        Me.Btn_Cadastro_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Conjunto_Medicao.TabIndex = 7
        Me.Btn_Cadastro_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Conjunto_Medicao, "Cadastro")
        Me.Btn_Cadastro_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Conjunto_Medicao
        '
        Me.Txt_Sg_Conjunto_Medicao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Conjunto_Medicao.Enabled = False
        Me.Txt_Sg_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Conjunto_Medicao.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Conjunto_Medicao.MaxLength = 9
        Me.Txt_Sg_Conjunto_Medicao.Name = "Txt_Sg_Conjunto_Medicao"
        Me.Txt_Sg_Conjunto_Medicao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Conjunto_Medicao.TabIndex = 8
        Me.Txt_Sg_Conjunto_Medicao.TabStop = False
        Me.Txt_Sg_Conjunto_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Conjunto_Medicao
        '
        Me.Lbl_Conjunto_Medicao.AutoSize = True
        Me.Lbl_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Conjunto_Medicao.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Conjunto_Medicao.Name = "Lbl_Conjunto_Medicao"
        Me.Lbl_Conjunto_Medicao.Size = New System.Drawing.Size(84, 15)
        Me.Lbl_Conjunto_Medicao.TabIndex = 0
        Me.Lbl_Conjunto_Medicao.Text = "Conj.Medição:"
        Me.Lbl_Conjunto_Medicao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Conjunto_Medicao
        '
        Me.Txt_Ds_Conjunto_Medicao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Conjunto_Medicao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Conjunto_Medicao.Enabled = False
        Me.Txt_Ds_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Conjunto_Medicao.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Conjunto_Medicao.MaxLength = 255
        Me.Txt_Ds_Conjunto_Medicao.Name = "Txt_Ds_Conjunto_Medicao"

    End Sub

End Class
