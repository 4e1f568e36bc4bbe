Partial Class Frm_Movimento_Eq_Seccionador_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Gbx_Eq_Seccionador_Old.Controls.Add(Me.Txt_Ds_Tipo_Corrente_Old)
        Me.Gbx_Eq_Seccionador_Old.Controls.Add(Me.Txt_Id_Tipo_Corrente_Old)
        Me.Gbx_Eq_Seccionador_Old.Location = New System.Drawing.Point(6, 6)
        Me.Gbx_Eq_Seccionador_Old.Name = "Gbx_Eq_Seccionador_Old"
        Me.Gbx_Eq_Seccionador_Old.Size = New System.Drawing.Size(928, 116)
        Me.Gbx_Eq_Seccionador_Old.TabIndex = 0
        Me.Gbx_Eq_Seccionador_Old.TabStop = False
        Me.Gbx_Eq_Seccionador_Old.Text = "Equipamento Seccionador - Retirar"
        '
        'Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old
        '
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old.Enabled = False
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old.Location = New System.Drawing.Point(185, 64)
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old.MaxLength = 5
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old.Name = "Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old"
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old.TabIndex = 10
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old.TabStop = False
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old, "Sigla do tipo de capacidade do elo fusível")
        '
        'Lbl_Tipo_Capacidade_Elo_Fusivel_Old
        '
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_Old.AutoSize = True
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_Old.Location = New System.Drawing.Point(6, 68)
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_Old.Name = "Lbl_Tipo_Capacidade_Elo_Fusivel_Old"
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_Old.Size = New System.Drawing.Size(39, 15)
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_Old.TabIndex = 8
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_Old.Text = "C.E.F.:"
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Capacidade_Elo_Fusivel_Old, "Capacidade do Elo Fusível")
        '
        'Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old
        '
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old.Enabled = False
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old.Location = New System.Drawing.Point(247, 64)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old.MaxLength = 255
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old.Name = "Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old"
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old.Size = New System.Drawing.Size(674, 23)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old.TabIndex = 11
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old, "Descrição do tipo de capacidade do elo fusível")
        '
        'Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old
        '
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old.Location = New System.Drawing.Point(54, 64)
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old.MaxLength = 20
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old.Name = "Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old"
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old.ReadOnly = True
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old.TabIndex = 9
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old.TabStop = False
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old.Text = "0"
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old, "Código do tipo de capacidade do elo fusível")
        '
        'Txt_Sg_Tipo_Eq_Seccionador_Old
        '
        Me.Txt_Sg_Tipo_Eq_Seccionador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Eq_Seccionador_Old.Enabled = False
        Me.Txt_Sg_Tipo_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Eq_Seccionador_Old.Location = New System.Drawing.Point(185, 40)
        Me.Txt_Sg_Tipo_Eq_Seccionador_Old.MaxLength = 2
        Me.Txt_Sg_Tipo_Eq_Seccionador_Old.Name = "Txt_Sg_Tipo_Eq_Seccionador_Old"
        Me.Txt_Sg_Tipo_Eq_Seccionador_Old.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Eq_Seccionador_Old.TabIndex = 6
        Me.Txt_Sg_Tipo_Eq_Seccionador_Old.TabStop = False
        Me.Txt_Sg_Tipo_Eq_Seccionador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Eq_Seccionador_Old, "Sigla do tipo de equipamento seccionador")
        '
        'Lbl_Tipo_Eq_Seccionador_Old
        '
        Me.Lbl_Tipo_Eq_Seccionador_Old.AutoSize = True
        Me.Lbl_Tipo_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Eq_Seccionador_Old.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Tipo_Eq_Seccionador_Old.Name = "Lbl_Tipo_Eq_Seccionador_Old"
        Me.Lbl_Tipo_Eq_Seccionador_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Eq_Seccionador_Old.TabIndex = 4
        Me.Lbl_Tipo_Eq_Seccionador_Old.Text = "Tipo:"
        Me.Lbl_Tipo_Eq_Seccionador_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Eq_Seccionador_Old, "Tipo de equipamento seccionador")
        '
        'Txt_Ds_Tipo_Eq_Seccionador_Old
        '
        Me.Txt_Ds_Tipo_Eq_Seccionador_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Eq_Seccionador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Eq_Seccionador_Old.Enabled = False
        Me.Txt_Ds_Tipo_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Eq_Seccionador_Old.Location = New System.Drawing.Point(229, 40)
        Me.Txt_Ds_Tipo_Eq_Seccionador_Old.MaxLength = 255
        Me.Txt_Ds_Tipo_Eq_Seccionador_Old.Name = "Txt_Ds_Tipo_Eq_Seccionador_Old"
        Me.Txt_Ds_Tipo_Eq_Seccionador_Old.Size = New System.Drawing.Size(692, 23)
        Me.Txt_Ds_Tipo_Eq_Seccionador_Old.TabIndex = 7
        Me.Txt_Ds_Tipo_Eq_Seccionador_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Eq_Seccionador_Old, "Descrição do tipo do equipamento seccionador")
        '
        'Txt_Id_Tipo_Eq_Seccionador_Old
        '
        Me.Txt_Id_Tipo_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Eq_Seccionador_Old.Location = New System.Drawing.Point(54, 40)
        Me.Txt_Id_Tipo_Eq_Seccionador_Old.MaxLength = 20
        Me.Txt_Id_Tipo_Eq_Seccionador_Old.Name = "Txt_Id_Tipo_Eq_Seccionador_Old"
        Me.Txt_Id_Tipo_Eq_Seccionador_Old.ReadOnly = True
        Me.Txt_Id_Tipo_Eq_Seccionador_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Eq_Seccionador_Old.TabIndex = 5
        Me.Txt_Id_Tipo_Eq_Seccionador_Old.TabStop = False
        Me.Txt_Id_Tipo_Eq_Seccionador_Old.Text = "0"
        Me.Txt_Id_Tipo_Eq_Seccionador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Eq_Seccionador_Old, "Código do tipo de equipamento seccionador")
        '
        'Lbl_Material_Almox_Old
        '
        Me.Lbl_Material_Almox_Old.AutoSize = True
        Me.Lbl_Material_Almox_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Old.Location = New System.Drawing.Point(6, 92)
        Me.Lbl_Material_Almox_Old.Name = "Lbl_Material_Almox_Old"
        Me.Lbl_Material_Almox_Old.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Material_Almox_Old.TabIndex = 12
        Me.Lbl_Material_Almox_Old.Text = "Mat.:"
        Me.Lbl_Material_Almox_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Material_Almox_Old, "Material no almoxarifado")
        '
        'Txt_Ds_Material_Almox_Old
        '
        Me.Txt_Ds_Material_Almox_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Old.Enabled = False
        Me.Txt_Ds_Material_Almox_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Old.Location = New System.Drawing.Point(185, 88)
        Me.Txt_Ds_Material_Almox_Old.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Old.Name = "Txt_Ds_Material_Almox_Old"
        Me.Txt_Ds_Material_Almox_Old.Size = New System.Drawing.Size(736, 23)
        Me.Txt_Ds_Material_Almox_Old.TabIndex = 14
        Me.Txt_Ds_Material_Almox_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Material_Almox_Old, "Descrição do material no almoxarifado")
        '
        'Txt_Id_Material_Almox_Old
        '
        Me.Txt_Id_Material_Almox_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Old.Location = New System.Drawing.Point(54, 88)
        Me.Txt_Id_Material_Almox_Old.MaxLength = 20
        Me.Txt_Id_Material_Almox_Old.Name = "Txt_Id_Material_Almox_Old"
        Me.Txt_Id_Material_Almox_Old.ReadOnly = True
        Me.Txt_Id_Material_Almox_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Old.TabIndex = 13
        Me.Txt_Id_Material_Almox_Old.TabStop = False
        Me.Txt_Id_Material_Almox_Old.Text = "0"
        Me.Txt_Id_Material_Almox_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Material_Almox_Old, "Código do material no almoxarifado")
        '
        'Txt_Vl_Tipo_Corrente_Old
        '
        Me.Txt_Vl_Tipo_Corrente_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Corrente_Old.Enabled = False
        Me.Txt_Vl_Tipo_Corrente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Corrente_Old.Location = New System.Drawing.Point(185, 16)
        Me.Txt_Vl_Tipo_Corrente_Old.MaxLength = 18
        Me.Txt_Vl_Tipo_Corrente_Old.Name = "Txt_Vl_Tipo_Corrente_Old"
        Me.Txt_Vl_Tipo_Corrente_Old.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Corrente_Old.TabIndex = 2
        Me.Txt_Vl_Tipo_Corrente_Old.TabStop = False
        Me.Txt_Vl_Tipo_Corrente_Old.Text = "0,00"
        Me.Txt_Vl_Tipo_Corrente_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Tipo_Corrente_Old, "Valor  do tipo de corrente nominal (A)")
        '
        'Lbl_Tipo_Corrente_Old
        '
        Me.Lbl_Tipo_Corrente_Old.AutoSize = True
        Me.Lbl_Tipo_Corrente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Corrente_Old.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Corrente_Old.Name = "Lbl_Tipo_Corrente_Old"
        Me.Lbl_Tipo_Corrente_Old.Size = New System.Drawing.Size(41, 15)
        Me.Lbl_Tipo_Corrente_Old.TabIndex = 0
        Me.Lbl_Tipo_Corrente_Old.Text = "C.N.A:"
        Me.Lbl_Tipo_Corrente_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Corrente_Old, "Corrente Nominal (A)")
        '
        'Txt_Ds_Tipo_Corrente_Old
        '
        Me.Txt_Ds_Tipo_Corrente_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Corrente_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Corrente_Old.Enabled = False
        Me.Txt_Ds_Tipo_Corrente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Corrente_Old.Location = New System.Drawing.Point(287, 16)
        Me.Txt_Ds_Tipo_Corrente_Old.MaxLength = 255
        Me.Txt_Ds_Tipo_Corrente_Old.Name = "Txt_Ds_Tipo_Corrente_Old"
        Me.Txt_Ds_Tipo_Corrente_Old.Size = New System.Drawing.Size(634, 23)
        Me.Txt_Ds_Tipo_Corrente_Old.TabIndex = 3
        Me.Txt_Ds_Tipo_Corrente_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Corrente_Old, "Descrição  do tipo de corrente nominal (A)")
        '
        'Txt_Id_Tipo_Corrente_Old
        '
        Me.Txt_Id_Tipo_Corrente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Corrente_Old.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Id_Tipo_Corrente_Old.MaxLength = 20
        Me.Txt_Id_Tipo_Corrente_Old.Name = "Txt_Id_Tipo_Corrente_Old"
        Me.Txt_Id_Tipo_Corrente_Old.ReadOnly = True
        Me.Txt_Id_Tipo_Corrente_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Corrente_Old.TabIndex = 1
        Me.Txt_Id_Tipo_Corrente_Old.TabStop = False
        Me.Txt_Id_Tipo_Corrente_Old.Text = "0"
        Me.Txt_Id_Tipo_Corrente_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Corrente_Old, "Código do tipo de corrente nominal (A)")
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Almoxarifado)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Validacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Laudo)
        Me.Tcl_Dados.Location = New System.Drawing.Point(4, 57)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(948, 589)
        Me.Tcl_Dados.TabIndex = 1
        '
        'Tcl_Dados_Tpg_Validacao
        '
        Me.Tcl_Dados_Tpg_Validacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Validacao.Controls.Add(Me.Tlp_Validacao)
        Me.Tcl_Dados_Tpg_Validacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Validacao.Name = "Tcl_Dados_Tpg_Validacao"
        Me.Tcl_Dados_Tpg_Validacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Validacao.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Validacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Validacao.Text = "Validação"
        '
        'Tlp_Validacao
        '
        Me.Tlp_Validacao.ColumnCount = 1
        Me.Tlp_Validacao.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Validacao.Controls.Add(Me.Txt_Analise_Requisicao, 0, 1)
        Me.Tlp_Validacao.Controls.Add(Me.Txt_Analise_Laudo, 0, 0)
        Me.Tlp_Validacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Validacao.Name = "Tlp_Validacao"
        Me.Tlp_Validacao.RowCount = 2
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao.Size = New System.Drawing.Size(934, 555)
        Me.Tlp_Validacao.TabIndex = 0
        '
        'Txt_Analise_Requisicao
        '
        Me.Txt_Analise_Requisicao.AcceptsReturn = True
        Me.Txt_Analise_Requisicao.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Requisicao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Requisicao.Location = New System.Drawing.Point(3, 280)
        Me.Txt_Analise_Requisicao.Multiline = True
        Me.Txt_Analise_Requisicao.Name = "Txt_Analise_Requisicao"
        Me.Txt_Analise_Requisicao.ReadOnly = True
        Me.Txt_Analise_Requisicao.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Requisicao.Size = New System.Drawing.Size(928, 272)
        Me.Txt_Analise_Requisicao.TabIndex = 1
        Me.Txt_Analise_Requisicao.TabStop = False
        '
        'Txt_Analise_Laudo
        '
        Me.Txt_Analise_Laudo.AcceptsReturn = True
        Me.Txt_Analise_Laudo.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Laudo.Location = New System.Drawing.Point(3, 3)
        Me.Txt_Analise_Laudo.Multiline = True
        Me.Txt_Analise_Laudo.Name = "Txt_Analise_Laudo"
        Me.Txt_Analise_Laudo.ReadOnly = True
        Me.Txt_Analise_Laudo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Laudo.Size = New System.Drawing.Size(928, 271)
        Me.Txt_Analise_Laudo.TabIndex = 0
        Me.Txt_Analise_Laudo.TabStop = False
        '
        'Tcl_Dados_Tpg_Laudo
        '
        Me.Tcl_Dados_Tpg_Laudo.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Laudo.Controls.Add(Me.Gbx_Laudo)
        Me.Tcl_Dados_Tpg_Laudo.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Laudo.Name = "Tcl_Dados_Tpg_Laudo"
        Me.Tcl_Dados_Tpg_Laudo.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Tcl_Dados_Tpg_Laudo.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Laudo.TabIndex = 3
        Me.Tcl_Dados_Tpg_Laudo.Text = "Laudo Técnico"
        '
        'Gbx_Laudo
        '
        Me.Gbx_Laudo.Controls.Add(Me.Txt_Parecer)
        Me.Gbx_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Gbx_Laudo.Location = New System.Drawing.Point(6, 3)
        Me.Gbx_Laudo.Name = "Gbx_Laudo"
        Me.Gbx_Laudo.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Gbx_Laudo.Size = New System.Drawing.Size(928, 555)
        Me.Gbx_Laudo.TabIndex = 0
        Me.Gbx_Laudo.TabStop = False
        Me.Gbx_Laudo.Text = "Parecer Técnico"
        '
        'Txt_Parecer
        '
        Me.Txt_Parecer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Parecer.Location = New System.Drawing.Point(6, 19)
        Me.Txt_Parecer.MaxLength = 255
        Me.Txt_Parecer.Multiline = True
        Me.Txt_Parecer.Name = "Txt_Parecer"
        Me.Txt_Parecer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Parecer.Size = New System.Drawing.Size(916, 533)
        Me.Txt_Parecer.TabIndex = 0
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 646)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(957, 22)
        Me.Sts_Barra_Situacao.TabIndex = 2
        Me.Sts_Barra_Situacao.Text = "StatusStrip1"
        '
        'Sts_Barra_Situacao_Tssl_Data_Cadastro
        '
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Name = "Sts_Barra_Situacao_Tssl_Data_Cadastro"
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Size = New System.Drawing.Size(140, 17)
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Text = "Cadastrado em:__/__/____"
        '
        'Sts_Barra_Situacao_Tssl_Ultima_Movimentacao
        '
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Name = "Sts_Barra_Situacao_Tssl_Ultima_Movimentacao"
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Size = New System.Drawing.Size(128, 17)
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Text = "Última Movimentação:"
        '
        'Sts_Barra_Situacao_Tssl_Usuario_Data
        '
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Name = "Sts_Barra_Situacao_Tssl_Usuario_Data"
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Size = New System.Drawing.Size(0, 17)
        '
        'Tsp_Barra_Opcoes_Tss_Separator4
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Name = "Tsp_Barra_Opcoes_Tss_Separator4"
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Visible = False
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(957, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
        '
        'Tsp_Barra_Opcoes_Tsb_Novo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Image = My.Resources.Resources.add
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Name = "Tsp_Barra_Opcoes_Tsb_Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Size = New System.Drawing.Size(40, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Text = "&Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Salvar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Image = My.Resources.Resources.accept
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Name = "Tsp_Barra_Opcoes_Tsb_Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Size = New System.Drawing.Size(42, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text = "&Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Excluir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = False
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Image = My.Resources.Resources.remove
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Name = "Tsp_Barra_Opcoes_Tsb_Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text = "&Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Localizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Image = My.Resources.Resources.search
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Name = "Tsp_Barra_Opcoes_Tsb_Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text = "&Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Imprimir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Image = My.Resources.Resources.Impressora32x32
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Name = "Tsp_Barra_Opcoes_Tsb_Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Text = "&Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Primeiro
        '
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Image = My.Resources.Resources.seta_primeiro32x32
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Name = "Tsp_Barra_Opcoes_Tsb_Primeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Text = "P&rimeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Anterior
        '
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Image = My.Resources.Resources.seta_anterior32x32
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Name = "Tsp_Barra_Opcoes_Tsb_Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Text = "&Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Proximo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Image = My.Resources.Resources.seta_proximo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Name = "Tsp_Barra_Opcoes_Tsb_Proximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Text = "Pró&ximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Ultimo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Image = My.Resources.Resources.seta_ultimo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Name = "Tsp_Barra_Opcoes_Tsb_Ultimo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Text = "Úl&timo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Fechar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Image = My.Resources.Resources.home
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Name = "Tsp_Barra_Opcoes_Tsb_Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Text = "&Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Padrao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Image = My.Resources.Resources.start32x32
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Name = "Tsp_Barra_Opcoes_Tsb_Padrao"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Size = New System.Drawing.Size(48, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Text = "Padrão"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = False
        '
        'Txt_Status_Sub_Os_Comercial
        '
        Me.Txt_Status_Sub_Os_Comercial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Status_Sub_Os_Comercial.Location = New System.Drawing.Point(809, 16)
        Me.Txt_Status_Sub_Os_Comercial.MaxLength = 255
        Me.Txt_Status_Sub_Os_Comercial.Name = "Txt_Status_Sub_Os_Comercial"
        Me.Txt_Status_Sub_Os_Comercial.ReadOnly = True
        Me.Txt_Status_Sub_Os_Comercial.Size = New System.Drawing.Size(97, 23)
        Me.Txt_Status_Sub_Os_Comercial.TabIndex = 6
        Me.Txt_Status_Sub_Os_Comercial.TabStop = False
        '
        'Txt_Status_Os_Comercial
        '
        Me.Txt_Status_Os_Comercial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Status_Os_Comercial.Location = New System.Drawing.Point(706, 16)
        Me.Txt_Status_Os_Comercial.MaxLength = 255
        Me.Txt_Status_Os_Comercial.Name = "Txt_Status_Os_Comercial"
        Me.Txt_Status_Os_Comercial.ReadOnly = True
        Me.Txt_Status_Os_Comercial.Size = New System.Drawing.Size(98, 23)
        Me.Txt_Status_Os_Comercial.TabIndex = 5
        Me.Txt_Status_Os_Comercial.TabStop = False
        '
        'Frm_Movimento_Eq_Seccionador_Dmv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(957, 668)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(953, 707)
        Me.Name = "Frm_Movimento_Eq_Seccionador_Dmv"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Movimento Equipamento Seccionador"
        Me.Gbx_Eq_Seccionador_New.ResumeLayout(False)
        Me.Gbx_Eq_Seccionador_New.PerformLayout()
        CType(Me.Dwg_Saida_Det_Almox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gbx_Saida_Almox.ResumeLayout(False)
        Me.Gbx_Saida_Almox.PerformLayout()
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Mov_Clas.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Mov_Clas.PerformLayout()
        Me.Tcl_Instalacao.ResumeLayout(False)
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.ResumeLayout(False)
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.PerformLayout()
        Me.Tcl_Instalacao_Tpg_Un_Transformador.ResumeLayout(False)
        Me.Tcl_Instalacao_Tpg_Un_Transformador.PerformLayout()
        Me.Tcl_Instalacao_Tpg_Un_Regulador.ResumeLayout(False)
        Me.Tcl_Instalacao_Tpg_Un_Regulador.PerformLayout()
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.ResumeLayout(False)
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.PerformLayout()
        Me.Gbx_Tipo_Pnt_Movimento.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Movimento.PerformLayout()
        Me.Gbx_Os_Comercial.ResumeLayout(False)
        Me.Gbx_Os_Comercial.PerformLayout()
        Me.Gbx_Pat.ResumeLayout(False)
        Me.Gbx_Pat.PerformLayout()
        Me.Gbx_Eq_Seccionador_Retirar.ResumeLayout(False)
        Me.Gbx_Eq_Seccionador_Retirar.PerformLayout()
        Me.Gbx_Tipo_Pnt_Causas.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Causas.PerformLayout()
        Me.Gbx_Eq_Seccionador_Instalar.ResumeLayout(False)
        Me.Gbx_Eq_Seccionador_Instalar.PerformLayout()
        Me.Tcl_Dados_Tpg_Almoxarifado.ResumeLayout(False)
        Me.Gbx_Laudo_Almox.ResumeLayout(False)
        Me.Gbx_Laudo_Almox.PerformLayout()
        CType(Me.Dwg_Laudo_Det_Almox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gbx_Eq_Seccionador_Old.ResumeLayout(False)
        Me.Gbx_Eq_Seccionador_Old.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Laudo.ResumeLayout(False)
        Me.Gbx_Laudo.ResumeLayout(False)
        Me.Gbx_Laudo.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
