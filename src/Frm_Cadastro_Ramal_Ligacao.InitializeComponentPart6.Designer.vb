Partial Class Frm_Cadastro_Ramal_Ligacao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar
        '
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar.Name = "Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar"
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar.Size = New System.Drawing.Size(120, 22)
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar.Text = "Exportar"
        '
        'Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir
        '
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir.Image = My.Resources.Resources.Impressora16x16
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir.Name = "Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir"
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir.Size = New System.Drawing.Size(120, 22)
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir.Text = "Imprimir"
        '
        'Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar
        '
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar.Image = My.Resources.Resources._22
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar.Name = "Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar"
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar.Size = New System.Drawing.Size(120, 22)
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar.Text = "Carregar"
        '
        'Tcl_Dados_Tpg_MCPSE
        '
        Me.Tcl_Dados_Tpg_MCPSE.AutoScroll = True
        Me.Tcl_Dados_Tpg_MCPSE.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Dt_Desativacao)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Dt_Imobilizacao)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Dtp_Dt_Desativacao)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Dtp_Dt_Imobilizacao)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Odi)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Odi)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Sc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Sc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Sc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Ti)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ti)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Ti)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Uar)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Uar)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Uar)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A6_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A6_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A6_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A5_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A5_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A5_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A4_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A4_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A4_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A3_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A3_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A3_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A2_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A2_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A2_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A1_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A1_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A1_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Cm_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Cm_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Cm_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Cm_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Cm_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Cm_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A6_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A6_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A6_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A5_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A5_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A5_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A4_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A4_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A4_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A3_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A3_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A3_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A2_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A2_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A2_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A1_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A1_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A1_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Tuc_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Tuc_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Tuc_Fase)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Tuc_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Tuc_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Tuc_Neutro)
        Me.Tcl_Dados_Tpg_MCPSE.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_MCPSE.Name = "Tcl_Dados_Tpg_MCPSE"
        Me.Tcl_Dados_Tpg_MCPSE.Size = New System.Drawing.Size(957, 234)
        Me.Tcl_Dados_Tpg_MCPSE.TabIndex = 5
        Me.Tcl_Dados_Tpg_MCPSE.Text = "Contábil"
        '
        'Lbl_Dt_Desativacao
        '
        Me.Lbl_Dt_Desativacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Desativacao.AutoSize = True
        Me.Lbl_Dt_Desativacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Desativacao.Location = New System.Drawing.Point(313, 298)
        Me.Lbl_Dt_Desativacao.Name = "Lbl_Dt_Desativacao"
        Me.Lbl_Dt_Desativacao.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Dt_Desativacao.TabIndex = 63
        Me.Lbl_Dt_Desativacao.Text = "Desativação:"
        Me.Lbl_Dt_Desativacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Imobilizacao
        '
        Me.Lbl_Dt_Imobilizacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Imobilizacao.AutoSize = True
        Me.Lbl_Dt_Imobilizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Imobilizacao.Location = New System.Drawing.Point(122, 298)
        Me.Lbl_Dt_Imobilizacao.Name = "Lbl_Dt_Imobilizacao"
        Me.Lbl_Dt_Imobilizacao.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Dt_Imobilizacao.TabIndex = 61
        Me.Lbl_Dt_Imobilizacao.Text = "Imobilização:"
        Me.Lbl_Dt_Imobilizacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Desativacao
        '
        Me.Dtp_Dt_Desativacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Desativacao.Location = New System.Drawing.Point(386, 294)
        Me.Dtp_Dt_Desativacao.Name = "Dtp_Dt_Desativacao"
        Me.Dtp_Dt_Desativacao.ShowCheckBox = True
        Me.Dtp_Dt_Desativacao.Size = New System.Drawing.Size(102, 23)
        Me.Dtp_Dt_Desativacao.TabIndex = 64
        Me.Dtp_Dt_Desativacao.TabStop = False
        '
        'Dtp_Dt_Imobilizacao
        '
        Me.Dtp_Dt_Imobilizacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Imobilizacao.Location = New System.Drawing.Point(205, 294)
        Me.Dtp_Dt_Imobilizacao.Name = "Dtp_Dt_Imobilizacao"
        Me.Dtp_Dt_Imobilizacao.ShowCheckBox = True
        Me.Dtp_Dt_Imobilizacao.Size = New System.Drawing.Size(102, 23)
        Me.Dtp_Dt_Imobilizacao.TabIndex = 62
        Me.Dtp_Dt_Imobilizacao.TabStop = False
        '
        'Txt_Odi
        '
        Me.Txt_Odi.Location = New System.Drawing.Point(41, 294)
        Me.Txt_Odi.MaxLength = 99
        Me.Txt_Odi.Name = "Txt_Odi"
        Me.Txt_Odi.ReadOnly = True
        Me.Txt_Odi.Size = New System.Drawing.Size(75, 23)
        Me.Txt_Odi.TabIndex = 60
        Me.Txt_Odi.TabStop = False
        Me.Txt_Odi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Odi
        '
        Me.Lbl_Odi.AutoSize = True
        Me.Lbl_Odi.Location = New System.Drawing.Point(11, 298)
        Me.Lbl_Odi.Name = "Lbl_Odi"
        Me.Lbl_Odi.Size = New System.Drawing.Size(30, 15)
        Me.Lbl_Odi.TabIndex = 59
        Me.Lbl_Odi.Text = "ODI:"
        '
        'Txt_Ds_Sc
        '
        Me.Txt_Ds_Sc.Location = New System.Drawing.Point(547, 267)
        Me.Txt_Ds_Sc.MaxLength = 255
        Me.Txt_Ds_Sc.Name = "Txt_Ds_Sc"
        Me.Txt_Ds_Sc.ReadOnly = True
        Me.Txt_Ds_Sc.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_Sc.TabIndex = 58
        Me.Txt_Ds_Sc.TabStop = False
        '
        'Txt_Sc
        '
        Me.Txt_Sc.Location = New System.Drawing.Point(499, 267)
        Me.Txt_Sc.MaxLength = 3
        Me.Txt_Sc.Name = "Txt_Sc"
        Me.Txt_Sc.ReadOnly = True
        Me.Txt_Sc.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Sc.TabIndex = 57
        Me.Txt_Sc.TabStop = False
        Me.Txt_Sc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Sc
        '
        Me.Lbl_Sc.AutoSize = True
        Me.Lbl_Sc.Location = New System.Drawing.Point(475, 271)
        Me.Lbl_Sc.Name = "Lbl_Sc"
        Me.Lbl_Sc.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_Sc.TabIndex = 56
        Me.Lbl_Sc.Text = "SC:"
        '
        'Txt_Ds_Ti
        '
        Me.Txt_Ds_Ti.Location = New System.Drawing.Point(89, 267)
        Me.Txt_Ds_Ti.MaxLength = 255
        Me.Txt_Ds_Ti.Name = "Txt_Ds_Ti"
        Me.Txt_Ds_Ti.ReadOnly = True
        Me.Txt_Ds_Ti.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_Ti.TabIndex = 55
        Me.Txt_Ds_Ti.TabStop = False
        '
        'Txt_Ti
        '
        Me.Txt_Ti.Location = New System.Drawing.Point(41, 267)
        Me.Txt_Ti.MaxLength = 2
        Me.Txt_Ti.Name = "Txt_Ti"
        Me.Txt_Ti.ReadOnly = True
        Me.Txt_Ti.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Ti.TabIndex = 54
        Me.Txt_Ti.TabStop = False
        Me.Txt_Ti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ti
        '
        Me.Lbl_Ti.AutoSize = True
        Me.Lbl_Ti.Location = New System.Drawing.Point(22, 271)
        Me.Lbl_Ti.Name = "Lbl_Ti"
        Me.Lbl_Ti.Size = New System.Drawing.Size(19, 15)
        Me.Lbl_Ti.TabIndex = 53
        Me.Lbl_Ti.Text = "TI:"
        '
        'Txt_Ds_Uar
        '
        Me.Txt_Ds_Uar.Location = New System.Drawing.Point(89, 240)
        Me.Txt_Ds_Uar.MaxLength = 255
        Me.Txt_Ds_Uar.Name = "Txt_Ds_Uar"
        Me.Txt_Ds_Uar.ReadOnly = True
        Me.Txt_Ds_Uar.Size = New System.Drawing.Size(830, 23)
        Me.Txt_Ds_Uar.TabIndex = 52
        Me.Txt_Ds_Uar.TabStop = False
        '
        'Txt_Uar
        '
        Me.Txt_Uar.Location = New System.Drawing.Point(41, 240)
        Me.Txt_Uar.MaxLength = 6
        Me.Txt_Uar.Name = "Txt_Uar"
        Me.Txt_Uar.ReadOnly = True
        Me.Txt_Uar.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Uar.TabIndex = 51
        Me.Txt_Uar.TabStop = False
        Me.Txt_Uar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Uar
        '
        Me.Lbl_Uar.AutoSize = True
        Me.Lbl_Uar.Location = New System.Drawing.Point(8, 244)
        Me.Lbl_Uar.Name = "Lbl_Uar"
        Me.Lbl_Uar.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Uar.TabIndex = 50
        Me.Lbl_Uar.Text = "UAR:"
        '
        'Lbl_Neutro
        '
        Me.Lbl_Neutro.AutoSize = True
        Me.Lbl_Neutro.Location = New System.Drawing.Point(702, 5)
        Me.Lbl_Neutro.Name = "Lbl_Neutro"
        Me.Lbl_Neutro.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_Neutro.TabIndex = 1
        Me.Lbl_Neutro.Text = "N E U T R O"
        '
        'Lbl_Fase
        '
        Me.Lbl_Fase.AutoSize = True
        Me.Lbl_Fase.Location = New System.Drawing.Point(221, 5)
        Me.Lbl_Fase.Name = "Lbl_Fase"
        Me.Lbl_Fase.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Fase.TabIndex = 0
        Me.Lbl_Fase.Text = "F A S E"
        '
        'Txt_Ds_A6_Neutro
        '
        Me.Txt_Ds_A6_Neutro.Location = New System.Drawing.Point(547, 213)
        Me.Txt_Ds_A6_Neutro.MaxLength = 255
        Me.Txt_Ds_A6_Neutro.Name = "Txt_Ds_A6_Neutro"
        Me.Txt_Ds_A6_Neutro.ReadOnly = True
        Me.Txt_Ds_A6_Neutro.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_A6_Neutro.TabIndex = 49
        Me.Txt_Ds_A6_Neutro.TabStop = False
        '
        'Txt_A6_Neutro
        '
        Me.Txt_A6_Neutro.Location = New System.Drawing.Point(499, 213)
        Me.Txt_A6_Neutro.MaxLength = 2
        Me.Txt_A6_Neutro.Name = "Txt_A6_Neutro"
        Me.Txt_A6_Neutro.ReadOnly = True
        Me.Txt_A6_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A6_Neutro.TabIndex = 48
        Me.Txt_A6_Neutro.TabStop = False
        Me.Txt_A6_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A6_Neutro
        '
        Me.Lbl_A6_Neutro.AutoSize = True
        Me.Lbl_A6_Neutro.Location = New System.Drawing.Point(475, 217)
        Me.Lbl_A6_Neutro.Name = "Lbl_A6_Neutro"
        Me.Lbl_A6_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A6_Neutro.TabIndex = 47
        Me.Lbl_A6_Neutro.Text = "A6:"
        '
        'Txt_Ds_A5_Neutro
        '
        Me.Txt_Ds_A5_Neutro.Location = New System.Drawing.Point(547, 186)
        Me.Txt_Ds_A5_Neutro.MaxLength = 255
        Me.Txt_Ds_A5_Neutro.Name = "Txt_Ds_A5_Neutro"
        Me.Txt_Ds_A5_Neutro.ReadOnly = True
        Me.Txt_Ds_A5_Neutro.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_A5_Neutro.TabIndex = 43
        Me.Txt_Ds_A5_Neutro.TabStop = False
        '
        'Txt_A5_Neutro
        '
        Me.Txt_A5_Neutro.Location = New System.Drawing.Point(499, 186)
        Me.Txt_A5_Neutro.MaxLength = 2
        Me.Txt_A5_Neutro.Name = "Txt_A5_Neutro"
        Me.Txt_A5_Neutro.ReadOnly = True
        Me.Txt_A5_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A5_Neutro.TabIndex = 42
        Me.Txt_A5_Neutro.TabStop = False
        Me.Txt_A5_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A5_Neutro
        '
        Me.Lbl_A5_Neutro.AutoSize = True
        Me.Lbl_A5_Neutro.Location = New System.Drawing.Point(475, 190)
        Me.Lbl_A5_Neutro.Name = "Lbl_A5_Neutro"
        Me.Lbl_A5_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A5_Neutro.TabIndex = 41
        Me.Lbl_A5_Neutro.Text = "A5:"
        '
        'Txt_Ds_A4_Neutro
        '
        Me.Txt_Ds_A4_Neutro.Location = New System.Drawing.Point(547, 159)
        Me.Txt_Ds_A4_Neutro.MaxLength = 255
        Me.Txt_Ds_A4_Neutro.Name = "Txt_Ds_A4_Neutro"
        Me.Txt_Ds_A4_Neutro.ReadOnly = True
        Me.Txt_Ds_A4_Neutro.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_A4_Neutro.TabIndex = 37
        Me.Txt_Ds_A4_Neutro.TabStop = False
        '
        'Txt_A4_Neutro
        '
        Me.Txt_A4_Neutro.Location = New System.Drawing.Point(499, 159)
        Me.Txt_A4_Neutro.MaxLength = 2
        Me.Txt_A4_Neutro.Name = "Txt_A4_Neutro"
        Me.Txt_A4_Neutro.ReadOnly = True
        Me.Txt_A4_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A4_Neutro.TabIndex = 36
        Me.Txt_A4_Neutro.TabStop = False
        Me.Txt_A4_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A4_Neutro
        '
        Me.Lbl_A4_Neutro.AutoSize = True
        Me.Lbl_A4_Neutro.Location = New System.Drawing.Point(475, 163)
        Me.Lbl_A4_Neutro.Name = "Lbl_A4_Neutro"
        Me.Lbl_A4_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A4_Neutro.TabIndex = 35
        Me.Lbl_A4_Neutro.Text = "A4:"
        '
        'Txt_Ds_A3_Neutro
        '
        Me.Txt_Ds_A3_Neutro.Location = New System.Drawing.Point(547, 132)
        Me.Txt_Ds_A3_Neutro.MaxLength = 255
        Me.Txt_Ds_A3_Neutro.Name = "Txt_Ds_A3_Neutro"
        Me.Txt_Ds_A3_Neutro.ReadOnly = True
        Me.Txt_Ds_A3_Neutro.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_A3_Neutro.TabIndex = 31
        Me.Txt_Ds_A3_Neutro.TabStop = False
        '
        'Txt_A3_Neutro
        '
        Me.Txt_A3_Neutro.Location = New System.Drawing.Point(499, 132)
        Me.Txt_A3_Neutro.MaxLength = 2
        Me.Txt_A3_Neutro.Name = "Txt_A3_Neutro"
        Me.Txt_A3_Neutro.ReadOnly = True
        Me.Txt_A3_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A3_Neutro.TabIndex = 30
        Me.Txt_A3_Neutro.TabStop = False
        Me.Txt_A3_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A3_Neutro
        '
        Me.Lbl_A3_Neutro.AutoSize = True
        Me.Lbl_A3_Neutro.Location = New System.Drawing.Point(475, 136)
        Me.Lbl_A3_Neutro.Name = "Lbl_A3_Neutro"
        Me.Lbl_A3_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A3_Neutro.TabIndex = 29
        Me.Lbl_A3_Neutro.Text = "A3:"
        '
        'Txt_Ds_A2_Neutro
        '
        Me.Txt_Ds_A2_Neutro.Location = New System.Drawing.Point(547, 105)
        Me.Txt_Ds_A2_Neutro.MaxLength = 255
        Me.Txt_Ds_A2_Neutro.Name = "Txt_Ds_A2_Neutro"
        Me.Txt_Ds_A2_Neutro.ReadOnly = True
        Me.Txt_Ds_A2_Neutro.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_A2_Neutro.TabIndex = 25
        Me.Txt_Ds_A2_Neutro.TabStop = False
        '
        'Txt_A2_Neutro
        '
        Me.Txt_A2_Neutro.Location = New System.Drawing.Point(499, 105)
        Me.Txt_A2_Neutro.MaxLength = 2
        Me.Txt_A2_Neutro.Name = "Txt_A2_Neutro"
        Me.Txt_A2_Neutro.ReadOnly = True
        Me.Txt_A2_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A2_Neutro.TabIndex = 24
        Me.Txt_A2_Neutro.TabStop = False
        Me.Txt_A2_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A2_Neutro
        '
        Me.Lbl_A2_Neutro.AutoSize = True
        Me.Lbl_A2_Neutro.Location = New System.Drawing.Point(475, 109)
        Me.Lbl_A2_Neutro.Name = "Lbl_A2_Neutro"
        Me.Lbl_A2_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A2_Neutro.TabIndex = 23
        Me.Lbl_A2_Neutro.Text = "A2:"
        '
        'Txt_Ds_A1_Neutro
        '
        Me.Txt_Ds_A1_Neutro.Location = New System.Drawing.Point(547, 78)
        Me.Txt_Ds_A1_Neutro.MaxLength = 255
        Me.Txt_Ds_A1_Neutro.Name = "Txt_Ds_A1_Neutro"
        Me.Txt_Ds_A1_Neutro.ReadOnly = True
        Me.Txt_Ds_A1_Neutro.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_A1_Neutro.TabIndex = 19
        Me.Txt_Ds_A1_Neutro.TabStop = False
        '
        'Txt_A1_Neutro
        '
        Me.Txt_A1_Neutro.Location = New System.Drawing.Point(499, 78)
        Me.Txt_A1_Neutro.MaxLength = 2
        Me.Txt_A1_Neutro.Name = "Txt_A1_Neutro"
        Me.Txt_A1_Neutro.ReadOnly = True
        Me.Txt_A1_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A1_Neutro.TabIndex = 18
        Me.Txt_A1_Neutro.TabStop = False
        Me.Txt_A1_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A1_Neutro
        '
        Me.Lbl_A1_Neutro.AutoSize = True
        Me.Lbl_A1_Neutro.Location = New System.Drawing.Point(475, 82)
        Me.Lbl_A1_Neutro.Name = "Lbl_A1_Neutro"
        Me.Lbl_A1_Neutro.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A1_Neutro.TabIndex = 17
        Me.Lbl_A1_Neutro.Text = "A1:"
        '
        'Txt_Ds_Cm_Neutro
        '
        Me.Txt_Ds_Cm_Neutro.Location = New System.Drawing.Point(547, 51)
        Me.Txt_Ds_Cm_Neutro.MaxLength = 255
        Me.Txt_Ds_Cm_Neutro.Name = "Txt_Ds_Cm_Neutro"
        Me.Txt_Ds_Cm_Neutro.ReadOnly = True
        Me.Txt_Ds_Cm_Neutro.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_Cm_Neutro.TabIndex = 13
        Me.Txt_Ds_Cm_Neutro.TabStop = False
        '
        'Txt_Cm_Neutro
        '
        Me.Txt_Cm_Neutro.Location = New System.Drawing.Point(499, 51)
        Me.Txt_Cm_Neutro.MaxLength = 3
        Me.Txt_Cm_Neutro.Name = "Txt_Cm_Neutro"
        Me.Txt_Cm_Neutro.ReadOnly = True
        Me.Txt_Cm_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Cm_Neutro.TabIndex = 12
        Me.Txt_Cm_Neutro.TabStop = False
        Me.Txt_Cm_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Cm_Neutro
        '
        Me.Lbl_Cm_Neutro.AutoSize = True
        Me.Lbl_Cm_Neutro.Location = New System.Drawing.Point(470, 55)
        Me.Lbl_Cm_Neutro.Name = "Lbl_Cm_Neutro"
        Me.Lbl_Cm_Neutro.Size = New System.Drawing.Size(29, 15)
        Me.Lbl_Cm_Neutro.TabIndex = 11
        Me.Lbl_Cm_Neutro.Text = "CM:"
        '
        'Txt_Ds_Cm_Fase
        '
        Me.Txt_Ds_Cm_Fase.Location = New System.Drawing.Point(89, 51)
        Me.Txt_Ds_Cm_Fase.MaxLength = 255
        Me.Txt_Ds_Cm_Fase.Name = "Txt_Ds_Cm_Fase"
        Me.Txt_Ds_Cm_Fase.ReadOnly = True
        Me.Txt_Ds_Cm_Fase.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_Cm_Fase.TabIndex = 10
        Me.Txt_Ds_Cm_Fase.TabStop = False
        '
        'Txt_Cm_Fase
        '
        Me.Txt_Cm_Fase.Location = New System.Drawing.Point(41, 51)
        Me.Txt_Cm_Fase.MaxLength = 3
        Me.Txt_Cm_Fase.Name = "Txt_Cm_Fase"
        Me.Txt_Cm_Fase.ReadOnly = True
        Me.Txt_Cm_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Cm_Fase.TabIndex = 9
        Me.Txt_Cm_Fase.TabStop = False
        Me.Txt_Cm_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Cm_Fase
        '
        Me.Lbl_Cm_Fase.AutoSize = True
        Me.Lbl_Cm_Fase.Location = New System.Drawing.Point(12, 55)
        Me.Lbl_Cm_Fase.Name = "Lbl_Cm_Fase"
        Me.Lbl_Cm_Fase.Size = New System.Drawing.Size(29, 15)
        Me.Lbl_Cm_Fase.TabIndex = 8
        Me.Lbl_Cm_Fase.Text = "CM:"
        '
        'Txt_Ds_A6_Fase
        '
        Me.Txt_Ds_A6_Fase.Location = New System.Drawing.Point(89, 213)
        Me.Txt_Ds_A6_Fase.MaxLength = 255
        Me.Txt_Ds_A6_Fase.Name = "Txt_Ds_A6_Fase"
        Me.Txt_Ds_A6_Fase.ReadOnly = True
        Me.Txt_Ds_A6_Fase.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_A6_Fase.TabIndex = 46
        Me.Txt_Ds_A6_Fase.TabStop = False
        '
        'Txt_A6_Fase
        '
        Me.Txt_A6_Fase.Location = New System.Drawing.Point(41, 213)
        Me.Txt_A6_Fase.MaxLength = 2
        Me.Txt_A6_Fase.Name = "Txt_A6_Fase"
        Me.Txt_A6_Fase.ReadOnly = True
        Me.Txt_A6_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A6_Fase.TabIndex = 45
        Me.Txt_A6_Fase.TabStop = False
        Me.Txt_A6_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A6_Fase
        '
        Me.Lbl_A6_Fase.AutoSize = True
        Me.Lbl_A6_Fase.Location = New System.Drawing.Point(17, 217)
        Me.Lbl_A6_Fase.Name = "Lbl_A6_Fase"
        Me.Lbl_A6_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A6_Fase.TabIndex = 44
        Me.Lbl_A6_Fase.Text = "A6:"
        '
        'Txt_Ds_A5_Fase
        '
        Me.Txt_Ds_A5_Fase.Location = New System.Drawing.Point(89, 186)
        Me.Txt_Ds_A5_Fase.MaxLength = 255
        Me.Txt_Ds_A5_Fase.Name = "Txt_Ds_A5_Fase"
        Me.Txt_Ds_A5_Fase.ReadOnly = True
        Me.Txt_Ds_A5_Fase.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_A5_Fase.TabIndex = 40
        Me.Txt_Ds_A5_Fase.TabStop = False
        '
        'Txt_A5_Fase
        '
        Me.Txt_A5_Fase.Location = New System.Drawing.Point(41, 186)
        Me.Txt_A5_Fase.MaxLength = 2
        Me.Txt_A5_Fase.Name = "Txt_A5_Fase"
        Me.Txt_A5_Fase.ReadOnly = True
        Me.Txt_A5_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A5_Fase.TabIndex = 39
        Me.Txt_A5_Fase.TabStop = False
        Me.Txt_A5_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A5_Fase
        '
        Me.Lbl_A5_Fase.AutoSize = True
        Me.Lbl_A5_Fase.Location = New System.Drawing.Point(17, 190)
        Me.Lbl_A5_Fase.Name = "Lbl_A5_Fase"
        Me.Lbl_A5_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A5_Fase.TabIndex = 38
        Me.Lbl_A5_Fase.Text = "A5:"
        '
        'Txt_Ds_A4_Fase
        '
        Me.Txt_Ds_A4_Fase.Location = New System.Drawing.Point(89, 159)
        Me.Txt_Ds_A4_Fase.MaxLength = 255
        Me.Txt_Ds_A4_Fase.Name = "Txt_Ds_A4_Fase"
        Me.Txt_Ds_A4_Fase.ReadOnly = True
        Me.Txt_Ds_A4_Fase.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_A4_Fase.TabIndex = 34
        Me.Txt_Ds_A4_Fase.TabStop = False
        '
        'Txt_A4_Fase
        '
        Me.Txt_A4_Fase.Location = New System.Drawing.Point(41, 159)
        Me.Txt_A4_Fase.MaxLength = 2
        Me.Txt_A4_Fase.Name = "Txt_A4_Fase"
        Me.Txt_A4_Fase.ReadOnly = True
        Me.Txt_A4_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A4_Fase.TabIndex = 33
        Me.Txt_A4_Fase.TabStop = False
        Me.Txt_A4_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A4_Fase
        '
        Me.Lbl_A4_Fase.AutoSize = True
        Me.Lbl_A4_Fase.Location = New System.Drawing.Point(17, 163)
        Me.Lbl_A4_Fase.Name = "Lbl_A4_Fase"
        Me.Lbl_A4_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A4_Fase.TabIndex = 32
        Me.Lbl_A4_Fase.Text = "A4:"
        '
        'Txt_Ds_A3_Fase
        '
        Me.Txt_Ds_A3_Fase.Location = New System.Drawing.Point(89, 132)
        Me.Txt_Ds_A3_Fase.MaxLength = 255
        Me.Txt_Ds_A3_Fase.Name = "Txt_Ds_A3_Fase"
        Me.Txt_Ds_A3_Fase.ReadOnly = True
        Me.Txt_Ds_A3_Fase.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_A3_Fase.TabIndex = 28
        Me.Txt_Ds_A3_Fase.TabStop = False
        '
        'Txt_A3_Fase
        '
        Me.Txt_A3_Fase.Location = New System.Drawing.Point(41, 132)
        Me.Txt_A3_Fase.MaxLength = 2
        Me.Txt_A3_Fase.Name = "Txt_A3_Fase"
        Me.Txt_A3_Fase.ReadOnly = True
        Me.Txt_A3_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A3_Fase.TabIndex = 27
        Me.Txt_A3_Fase.TabStop = False
        Me.Txt_A3_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A3_Fase
        '
        Me.Lbl_A3_Fase.AutoSize = True
        Me.Lbl_A3_Fase.Location = New System.Drawing.Point(17, 136)
        Me.Lbl_A3_Fase.Name = "Lbl_A3_Fase"
        Me.Lbl_A3_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A3_Fase.TabIndex = 26
        Me.Lbl_A3_Fase.Text = "A3:"
        '
        'Txt_Ds_A2_Fase
        '
        Me.Txt_Ds_A2_Fase.Location = New System.Drawing.Point(89, 105)
        Me.Txt_Ds_A2_Fase.MaxLength = 255
        Me.Txt_Ds_A2_Fase.Name = "Txt_Ds_A2_Fase"
        Me.Txt_Ds_A2_Fase.ReadOnly = True
        Me.Txt_Ds_A2_Fase.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_A2_Fase.TabIndex = 22
        Me.Txt_Ds_A2_Fase.TabStop = False
        '
        'Txt_A2_Fase
        '
        Me.Txt_A2_Fase.Location = New System.Drawing.Point(41, 105)
        Me.Txt_A2_Fase.MaxLength = 2
        Me.Txt_A2_Fase.Name = "Txt_A2_Fase"
        Me.Txt_A2_Fase.ReadOnly = True
        Me.Txt_A2_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A2_Fase.TabIndex = 21
        Me.Txt_A2_Fase.TabStop = False
        Me.Txt_A2_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A2_Fase
        '
        Me.Lbl_A2_Fase.AutoSize = True
        Me.Lbl_A2_Fase.Location = New System.Drawing.Point(17, 109)
        Me.Lbl_A2_Fase.Name = "Lbl_A2_Fase"
        Me.Lbl_A2_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A2_Fase.TabIndex = 20
        Me.Lbl_A2_Fase.Text = "A2:"
        '
        'Txt_Ds_A1_Fase
        '
        Me.Txt_Ds_A1_Fase.Location = New System.Drawing.Point(89, 78)
        Me.Txt_Ds_A1_Fase.MaxLength = 255
        Me.Txt_Ds_A1_Fase.Name = "Txt_Ds_A1_Fase"
        Me.Txt_Ds_A1_Fase.ReadOnly = True
        Me.Txt_Ds_A1_Fase.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_A1_Fase.TabIndex = 16
        Me.Txt_Ds_A1_Fase.TabStop = False
        '
        'Txt_A1_Fase
        '
        Me.Txt_A1_Fase.Location = New System.Drawing.Point(41, 78)
        Me.Txt_A1_Fase.MaxLength = 2
        Me.Txt_A1_Fase.Name = "Txt_A1_Fase"
        Me.Txt_A1_Fase.ReadOnly = True
        Me.Txt_A1_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A1_Fase.TabIndex = 15
        Me.Txt_A1_Fase.TabStop = False
        Me.Txt_A1_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A1_Fase
        '
        Me.Lbl_A1_Fase.AutoSize = True
        Me.Lbl_A1_Fase.Location = New System.Drawing.Point(17, 82)
        Me.Lbl_A1_Fase.Name = "Lbl_A1_Fase"
        Me.Lbl_A1_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A1_Fase.TabIndex = 14
        Me.Lbl_A1_Fase.Text = "A1:"
        '
        'Txt_Ds_Tuc_Fase
        '
        Me.Txt_Ds_Tuc_Fase.Location = New System.Drawing.Point(89, 24)
        Me.Txt_Ds_Tuc_Fase.MaxLength = 255
        Me.Txt_Ds_Tuc_Fase.Name = "Txt_Ds_Tuc_Fase"
        Me.Txt_Ds_Tuc_Fase.ReadOnly = True
        Me.Txt_Ds_Tuc_Fase.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_Tuc_Fase.TabIndex = 4
        Me.Txt_Ds_Tuc_Fase.TabStop = False
        '
        'Txt_Tuc_Fase
        '
        Me.Txt_Tuc_Fase.Location = New System.Drawing.Point(41, 24)
        Me.Txt_Tuc_Fase.MaxLength = 3
        Me.Txt_Tuc_Fase.Name = "Txt_Tuc_Fase"
        Me.Txt_Tuc_Fase.ReadOnly = True
        Me.Txt_Tuc_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Tuc_Fase.TabIndex = 3
        Me.Txt_Tuc_Fase.TabStop = False
        Me.Txt_Tuc_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tuc_Fase
        '
        Me.Lbl_Tuc_Fase.AutoSize = True
        Me.Lbl_Tuc_Fase.Location = New System.Drawing.Point(9, 28)
        Me.Lbl_Tuc_Fase.Name = "Lbl_Tuc_Fase"
        Me.Lbl_Tuc_Fase.Size = New System.Drawing.Size(32, 15)
        Me.Lbl_Tuc_Fase.TabIndex = 2
        Me.Lbl_Tuc_Fase.Text = "TUC:"
        '
        'Txt_Ds_Tuc_Neutro
        '
        Me.Txt_Ds_Tuc_Neutro.Location = New System.Drawing.Point(547, 24)
        Me.Txt_Ds_Tuc_Neutro.MaxLength = 255
        Me.Txt_Ds_Tuc_Neutro.Name = "Txt_Ds_Tuc_Neutro"
        Me.Txt_Ds_Tuc_Neutro.ReadOnly = True
        Me.Txt_Ds_Tuc_Neutro.Size = New System.Drawing.Size(372, 23)
        Me.Txt_Ds_Tuc_Neutro.TabIndex = 7
        Me.Txt_Ds_Tuc_Neutro.TabStop = False
        '
        'Txt_Tuc_Neutro
        '
        Me.Txt_Tuc_Neutro.Location = New System.Drawing.Point(499, 24)
        Me.Txt_Tuc_Neutro.MaxLength = 3
        Me.Txt_Tuc_Neutro.Name = "Txt_Tuc_Neutro"
        Me.Txt_Tuc_Neutro.ReadOnly = True
        Me.Txt_Tuc_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Tuc_Neutro.TabIndex = 6
        Me.Txt_Tuc_Neutro.TabStop = False
        Me.Txt_Tuc_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tuc_Neutro
        '
        Me.Lbl_Tuc_Neutro.AutoSize = True
        Me.Lbl_Tuc_Neutro.Location = New System.Drawing.Point(467, 28)
        Me.Lbl_Tuc_Neutro.Name = "Lbl_Tuc_Neutro"
        Me.Lbl_Tuc_Neutro.Size = New System.Drawing.Size(32, 15)
        Me.Lbl_Tuc_Neutro.TabIndex = 5
        Me.Lbl_Tuc_Neutro.Text = "TUC:"
        '
        'Tsp_Barra_Opcoes_Tsb_Atualizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Image = My.Resources.Resources.Refresh32x32
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Name = "Tsp_Barra_Opcoes_Tsb_Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Text = "&Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ToolTipText = "Atualizar (Alt + A ou F5)"
        '
        'Frm_Cadastro_Ramal_Ligacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(979, 456)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Ramal_Ligacao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro do Ramal de Ligação"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.PerformLayout()
        Me.Tcl_Dados_Tpg_Condutor.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Condutor.PerformLayout()
        Me.Tcl_Dados_Condutor.ResumeLayout(False)
        Me.Tcl_Dados_Condutor_Tpg_Material.ResumeLayout(False)
        Me.Tcl_Dados_Condutor_Tpg_Material.PerformLayout()
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.ResumeLayout(False)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.PerformLayout()
        Me.Tcl_Dados_Condutor_Tpg_Bitola.ResumeLayout(False)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.PerformLayout()
        Me.Tcl_Dados_Condutor_Tpg_Outros.ResumeLayout(False)
        Me.Tcl_Dados_Condutor_Tpg_Outros.PerformLayout()
        Me.Gbx_Dados_Fator_Conversao.ResumeLayout(False)
        Me.Gbx_Dados_Fator_Conversao.PerformLayout()
        Me.Gbx_Dados_Tracao_Projeto.ResumeLayout(False)
        Me.Gbx_Dados_Tracao_Projeto.PerformLayout()
        Me.Gbx_Dados_Corrente.ResumeLayout(False)
        Me.Gbx_Dados_Corrente.PerformLayout()
        Me.Gbx_Dados_RN_XN_Neutro.ResumeLayout(False)
        Me.Gbx_Dados_RN_XN_Neutro.PerformLayout()
        Me.Gbx_Dados_R1_X1_Positiva.ResumeLayout(False)
        Me.Gbx_Dados_R1_X1_Positiva.PerformLayout()
        Me.Gbx_Dados_R0_X0_Zero.ResumeLayout(False)
        Me.Gbx_Dados_R0_X0_Zero.PerformLayout()
        Me.Tcl_Dados_Tpg_Localizacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Localizacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Coordenadas.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Coordenadas.PerformLayout()
        Me.Tcl_Dados_Tpg_Un_Consumidor.ResumeLayout(False)
        CType(Me.Dwg_Vw_UnC_Rl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tsp_Vw_UnC_Rl.ResumeLayout(False)
        Me.Tsp_Vw_UnC_Rl.PerformLayout()
        Me.Tcl_Dados_Tpg_MCPSE.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_MCPSE.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
