Partial Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tlp_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Dwg_Segmento_Baixa_Tensao_Retirar, 1, 0)
        Me.Tlp_Segmento_Baixa_Tensao_Retirar.Location = New System.Drawing.Point(6, 529)
        Me.Tlp_Segmento_Baixa_Tensao_Retirar.MinimumSize = New System.Drawing.Size(912, 105)
        Me.Tlp_Segmento_Baixa_Tensao_Retirar.Name = "Tlp_Segmento_Baixa_Tensao_Retirar"
        Me.Tlp_Segmento_Baixa_Tensao_Retirar.RowCount = 1
        Me.Tlp_Segmento_Baixa_Tensao_Retirar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Retirar.Size = New System.Drawing.Size(912, 105)
        Me.Tlp_Segmento_Baixa_Tensao_Retirar.TabIndex = 6
        '
        'Tlp_Segmento_Baixa_Tensao_Retirar_Action
        '
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action.ColumnCount = 1
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action.Controls.Add(Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar, 0, 0)
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action.Controls.Add(Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar, 0, 1)
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action.Name = "Tlp_Segmento_Baixa_Tensao_Retirar_Action"
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action.RowCount = 2
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action.Size = New System.Drawing.Size(41, 99)
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action.TabIndex = 0
        '
        'Btn_Adiciona_Segmento_Baixa_Tensao_Retirar
        '
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.AutoSize = True
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.Name = "Btn_Adiciona_Segmento_Baixa_Tensao_Retirar"
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.TabIndex = 0
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.TabStop = False
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.UseVisualStyleBackColor = True
        '
        'Btn_Remove_Segmento_Baixa_Tensao_Retirar
        '
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.AutoSize = True
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.Name = "Btn_Remove_Segmento_Baixa_Tensao_Retirar"
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.TabIndex = 1
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.TabStop = False
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.UseVisualStyleBackColor = True
        '
        'Dwg_Segmento_Baixa_Tensao_Retirar
        '
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.AllowUserToOrderColumns = True
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.EnableHeadersVisualStyles = False
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.Location = New System.Drawing.Point(47, 0)
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.MultiSelect = False
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.Name = "Dwg_Segmento_Baixa_Tensao_Retirar"
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.ReadOnly = True
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.RowHeadersVisible = False
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.ShowCellToolTips = False
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.Size = New System.Drawing.Size(865, 105)
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.TabIndex = 1
        Me.Dwg_Segmento_Baixa_Tensao_Retirar.TabStop = False
        '
        'Gbx_Tipo_Pnt_Movimento
        '
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Reg_Ult_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Reg_Pri_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Reg_Prox_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Reg_Ant_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Cadastro_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Txt_Sg_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Lbl_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Txt_Ds_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Localiza_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Txt_Id_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(6, 6)
        Me.Gbx_Tipo_Pnt_Movimento.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Movimento.Name = "Gbx_Tipo_Pnt_Movimento"
        Me.Gbx_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Movimento.TabIndex = 0
        Me.Gbx_Tipo_Pnt_Movimento.TabStop = False
        Me.Gbx_Tipo_Pnt_Movimento.Text = "Tipo do Movimento"
        '
        'Btn_Reg_Ult_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Name = "Btn_Reg_Ult_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.TabStop = False
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Name = "Btn_Reg_Pri_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.TabStop = False
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(274, 16)
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Name = "Btn_Reg_Prox_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.TabStop = False
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(251, 16)
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Name = "Btn_Reg_Ant_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.TabStop = False
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Movimento
        '
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Name = "Btn_Cadastro_Tipo_Pnt_Movimento"
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.TabStop = False
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Pnt_Movimento
        '
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Name = "Btn_Localiza_Tipo_Pnt_Movimento"
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Movimento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Pnt_Movimento.TabStop = False
        Me.Btn_Localiza_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Gbx_Pat
        '
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Inicio)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Cadastro_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Localiza_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Ds_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Inicio)
        Me.Gbx_Pat.Location = New System.Drawing.Point(6, 94)
        Me.Gbx_Pat.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Pat.Name = "Gbx_Pat"
        Me.Gbx_Pat.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Pat.TabIndex = 2
        Me.Gbx_Pat.TabStop = False
        Me.Gbx_Pat.Text = "Patrimônio"
        '
        'Txt_Dt_Termino
        '
        Me.Txt_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Termino.Location = New System.Drawing.Point(834, 16)
        Me.Txt_Dt_Termino.MaxLength = 255
        Me.Txt_Dt_Termino.Name = "Txt_Dt_Termino"
        Me.Txt_Dt_Termino.ReadOnly = True
        Me.Txt_Dt_Termino.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Termino.TabIndex = 8
        Me.Txt_Dt_Termino.TabStop = False
        Me.Txt_Dt_Termino.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Dt_Inicio
        '
        Me.Txt_Dt_Inicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Inicio.Location = New System.Drawing.Point(737, 16)
        Me.Txt_Dt_Inicio.MaxLength = 255
        Me.Txt_Dt_Inicio.Name = "Txt_Dt_Inicio"
        Me.Txt_Dt_Inicio.ReadOnly = True
        Me.Txt_Dt_Inicio.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Inicio.TabIndex = 6
        Me.Txt_Dt_Inicio.TabStop = False
        Me.Txt_Dt_Inicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Id_Pat
        '
        Me.Lbl_Id_Pat.AutoSize = True
        Me.Lbl_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Pat.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Pat.Name = "Lbl_Id_Pat"
        Me.Lbl_Id_Pat.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Pat.TabIndex = 0
        Me.Lbl_Id_Pat.Text = "Código:"
        Me.Lbl_Id_Pat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Cadastro_Pat
        '
        Me.Btn_Cadastro_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Pat.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Pat.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Cadastro_Pat.Name = "Btn_Cadastro_Pat"
        Me.Btn_Cadastro_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Pat.TabIndex = 3
        Me.Btn_Cadastro_Pat.TabStop = False
        Me.Btn_Cadastro_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Pat
        '
        Me.Btn_Localiza_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Pat.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Pat.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Pat.Name = "Btn_Localiza_Pat"
        Me.Btn_Localiza_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Pat.TabIndex = 2
        Me.Btn_Localiza_Pat.TabStop = False
        Me.Btn_Localiza_Pat.UseVisualStyleBackColor = True
        '
        'Txt_Id_Pat
        '
        Me.Txt_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Pat.MaxLength = 20
        Me.Txt_Id_Pat.Name = "Txt_Id_Pat"
        Me.Txt_Id_Pat.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat.TabIndex = 1
        Me.Txt_Id_Pat.Text = "0"
        Me.Txt_Id_Pat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Dt_Termino
        '
        Me.Lbl_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Termino.AutoSize = True
        Me.Lbl_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Termino.Location = New System.Drawing.Point(809, 20)
        Me.Lbl_Dt_Termino.Name = "Lbl_Dt_Termino"
        Me.Lbl_Dt_Termino.Size = New System.Drawing.Size(25, 15)
        Me.Lbl_Dt_Termino.TabIndex = 7
        Me.Lbl_Dt_Termino.Text = "Até"
        Me.Lbl_Dt_Termino.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Inicio
        '
        Me.Lbl_Dt_Inicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Inicio.AutoSize = True
        Me.Lbl_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Inicio.Location = New System.Drawing.Point(716, 20)
        Me.Lbl_Dt_Inicio.Name = "Lbl_Dt_Inicio"
        Me.Lbl_Dt_Inicio.Size = New System.Drawing.Size(21, 15)
        Me.Lbl_Dt_Inicio.TabIndex = 5
        Me.Lbl_Dt_Inicio.Text = "De"
        Me.Lbl_Dt_Inicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Tipo_Pnt_Mov_Clas
        '
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Ult_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Pri_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Prox_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Ant_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Cadastro_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Sg_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Lbl_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Ds_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Localiza_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Id_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Lbl_Observacao)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Observacao)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Sg_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Lbl_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Ds_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Btn_Localiza_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Me.Txt_Id_Tipo_Pnt_Mov_Clas)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(6, 182)
        Me.Gbx_Tipo_Pnt_Mov_Clas.MinimumSize = New System.Drawing.Size(912, 109)
        Me.Gbx_Tipo_Pnt_Mov_Clas.Name = "Gbx_Tipo_Pnt_Mov_Clas"
        Me.Gbx_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(912, 109)
        Me.Gbx_Tipo_Pnt_Mov_Clas.TabIndex = 4
        Me.Gbx_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Gbx_Tipo_Pnt_Mov_Clas.Text = "Outros"
        '
        'Btn_Reg_Ult_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Name = "Btn_Reg_Ult_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.TabStop = False
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Name = "Btn_Reg_Pri_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.TabStop = False
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(274, 16)
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Name = "Btn_Reg_Prox_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.TabStop = False
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(251, 16)
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Name = "Btn_Reg_Ant_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.TabStop = False
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Motivo_Movimento
        '
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Name = "Btn_Cadastro_Tipo_Motivo_Movimento"
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.TabStop = False
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Motivo_Movimento
        '
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Name = "Btn_Localiza_Tipo_Motivo_Movimento"
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Motivo_Movimento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Motivo_Movimento.TabStop = False
        Me.Btn_Localiza_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(297, 40)
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Ult_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(228, 40)
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Pri_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(274, 40)
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Prox_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(251, 40)
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Ant_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(320, 40)
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Name = "Btn_Cadastro_Tipo_Pnt_Mov_Clas"
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Pnt_Mov_Clas
        '
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(344, 40)
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.MaxLength = 2
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Name = "Txt_Sg_Tipo_Pnt_Mov_Clas"
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.ReadOnly = True
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.TabIndex = 18
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Pnt_Mov_Clas
        '
        Me.Lbl_Tipo_Pnt_Mov_Clas.AutoSize = True
        Me.Lbl_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Tipo_Pnt_Mov_Clas.Name = "Lbl_Tipo_Pnt_Mov_Clas"
        Me.Lbl_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Tipo_Pnt_Mov_Clas.TabIndex = 10
        Me.Lbl_Tipo_Pnt_Mov_Clas.Text = "Classif.:"
        Me.Lbl_Tipo_Pnt_Mov_Clas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Pnt_Mov_Clas
        '
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(381, 40)
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.MaxLength = 255
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Name = "Txt_Ds_Tipo_Pnt_Mov_Clas"
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.ReadOnly = True
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(525, 23)
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.TabIndex = 19
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.TabStop = False
        '
        'Btn_Localiza_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(205, 40)
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Name = "Btn_Localiza_Tipo_Pnt_Mov_Clas"
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.TabIndex = 12
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Pnt_Mov_Clas
        '
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(73, 40)
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.MaxLength = 20
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Name = "Txt_Id_Tipo_Pnt_Mov_Clas"
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.TabIndex = 11
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Text = "0"
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Almoxarifado
        '
        Me.Tcl_Dados_Tpg_Almoxarifado.AutoScroll = True
        Me.Tcl_Dados_Tpg_Almoxarifado.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Tlp_Almoxarifado)
        Me.Tcl_Dados_Tpg_Almoxarifado.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Almoxarifado.Name = "Tcl_Dados_Tpg_Almoxarifado"
        Me.Tcl_Dados_Tpg_Almoxarifado.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Almoxarifado.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Almoxarifado.TabIndex = 1
        Me.Tcl_Dados_Tpg_Almoxarifado.Text = "Almoxarifado"
        '
        'Tlp_Almoxarifado
        '
        Me.Tlp_Almoxarifado.ColumnCount = 1
        Me.Tlp_Almoxarifado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Almoxarifado.Controls.Add(Me.Pnl_Saida_Almox, 0, 1)
        Me.Tlp_Almoxarifado.Controls.Add(Me.Pnl_Laudo_Almox, 0, 0)
        Me.Tlp_Almoxarifado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Almoxarifado.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Almoxarifado.Name = "Tlp_Almoxarifado"
        Me.Tlp_Almoxarifado.RowCount = 2
        Me.Tlp_Almoxarifado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Almoxarifado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Almoxarifado.Size = New System.Drawing.Size(934, 555)
        Me.Tlp_Almoxarifado.TabIndex = 0
        '
        'Pnl_Saida_Almox
        '
        Me.Pnl_Saida_Almox.Controls.Add(Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv)
        Me.Pnl_Saida_Almox.Controls.Add(Me.Pnl_Saida_Almox_Total)
        Me.Pnl_Saida_Almox.Controls.Add(Me.Pnl_Saida_Almox_Dados)
        Me.Pnl_Saida_Almox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Saida_Almox.Location = New System.Drawing.Point(0, 277)
        Me.Pnl_Saida_Almox.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Saida_Almox.Name = "Pnl_Saida_Almox"
        Me.Pnl_Saida_Almox.Size = New System.Drawing.Size(934, 278)
        Me.Pnl_Saida_Almox.TabIndex = 1
        '
        'Tlp_Segmento_Baixa_Tensao_Saida_Dmv
        '
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.ColumnCount = 2
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.Controls.Add(Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action, 0, 0)
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.Controls.Add(Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv, 1, 0)
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.Location = New System.Drawing.Point(0, 60)
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.Name = "Tlp_Segmento_Baixa_Tensao_Saida_Dmv"
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.RowCount = 1
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.Size = New System.Drawing.Size(934, 190)
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.TabIndex = 1
        '
        'Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action
        '
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action.ColumnCount = 1
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action.Controls.Add(Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv, 0, 0)
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action.Controls.Add(Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv, 0, 1)
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action.Name = "Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action"
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action.RowCount = 2
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action.Size = New System.Drawing.Size(41, 99)
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action.TabIndex = 0
        '
        'Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv
        '
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.AutoSize = True
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.Name = "Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv"
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.TabIndex = 0
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.TabStop = False
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv
        '
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.AutoSize = True
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.Name = "Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv"
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.TabIndex = 1
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.TabStop = False
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.UseVisualStyleBackColor = True
        '
        'Dwg_Segmento_Baixa_Tensao_Saida_Dmv
        '
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.Location = New System.Drawing.Point(47, 0)
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.Name = "Dwg_Segmento_Baixa_Tensao_Saida_Dmv"
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.ReadOnly = True
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.RowHeadersVisible = False
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.ShowCellToolTips = False
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.Size = New System.Drawing.Size(887, 190)
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.TabIndex = 1
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.TabStop = False
        '
        'Pnl_Saida_Almox_Total
        '
        Me.Pnl_Saida_Almox_Total.Controls.Add(Me.TextBox3)
        Me.Pnl_Saida_Almox_Total.Controls.Add(Me.TextBox4)
        Me.Pnl_Saida_Almox_Total.Controls.Add(Me.Label3)
        Me.Pnl_Saida_Almox_Total.Controls.Add(Me.Label4)
        Me.Pnl_Saida_Almox_Total.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Pnl_Saida_Almox_Total.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Pnl_Saida_Almox_Total.Location = New System.Drawing.Point(0, 250)
        Me.Pnl_Saida_Almox_Total.Name = "Pnl_Saida_Almox_Total"
        Me.Pnl_Saida_Almox_Total.Size = New System.Drawing.Size(934, 28)
        Me.Pnl_Saida_Almox_Total.TabIndex = 2
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox3.Location = New System.Drawing.Point(785, 3)
        Me.TextBox3.MaxLength = 17
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(130, 23)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "0,00000"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox4.Location = New System.Drawing.Point(577, 3)
        Me.TextBox4.MaxLength = 17
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(130, 23)
        Me.TextBox4.TabIndex = 1
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "0,00"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(496, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Total Metros:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(707, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Total Quilos:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Pnl_Saida_Almox_Dados
        '
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Btn_Localiza_Outra_Saida)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Id_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Id_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Saida)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Data_Requisicao_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Data_Requisicao_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Data_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Tipo_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Data_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Ds_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Sub_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Tipo_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Lbl_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Controls.Add(Me.Txt_Sub_Ordem_Saida_Almox)
        Me.Pnl_Saida_Almox_Dados.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Saida_Almox_Dados.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Saida_Almox_Dados.Margin = New System.Windows.Forms.Padding(1)
        Me.Pnl_Saida_Almox_Dados.Name = "Pnl_Saida_Almox_Dados"
        Me.Pnl_Saida_Almox_Dados.Size = New System.Drawing.Size(934, 60)
        Me.Pnl_Saida_Almox_Dados.TabIndex = 0
        '
        'Btn_Localiza_Outra_Saida
        '
        Me.Btn_Localiza_Outra_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outra_Saida.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Localiza_Outra_Saida.Image = My.Resources.Resources._22
        Me.Btn_Localiza_Outra_Saida.Location = New System.Drawing.Point(185, 3)
        Me.Btn_Localiza_Outra_Saida.Name = "Btn_Localiza_Outra_Saida"
        Me.Btn_Localiza_Outra_Saida.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outra_Saida.TabIndex = 2
        Me.Btn_Localiza_Outra_Saida.UseVisualStyleBackColor = True
        '
        'Txt_Id_Ordem_Saida_Almox
        '
        Me.Txt_Id_Ordem_Saida_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Id_Ordem_Saida_Almox.Location = New System.Drawing.Point(905, 32)
        Me.Txt_Id_Ordem_Saida_Almox.MaxLength = 20
        Me.Txt_Id_Ordem_Saida_Almox.Name = "Txt_Id_Ordem_Saida_Almox"
        Me.Txt_Id_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Id_Ordem_Saida_Almox.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Id_Ordem_Saida_Almox.TabIndex = 14
        Me.Txt_Id_Ordem_Saida_Almox.TabStop = False
        Me.Txt_Id_Ordem_Saida_Almox.Text = "0"
        Me.Txt_Id_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Ordem_Saida_Almox.Visible = False
        '
        'Txt_Id_Saida_Almox
        '
        Me.Txt_Id_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Saida_Almox.Location = New System.Drawing.Point(54, 3)
        Me.Txt_Id_Saida_Almox.MaxLength = 20
        Me.Txt_Id_Saida_Almox.Name = "Txt_Id_Saida_Almox"
        Me.Txt_Id_Saida_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Saida_Almox.TabIndex = 1
        Me.Txt_Id_Saida_Almox.Text = "0"
        Me.Txt_Id_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Saida
        '
        Me.Lbl_Saida.AutoSize = True
        Me.Lbl_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Saida.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lbl_Saida.Location = New System.Drawing.Point(6, 7)
        Me.Lbl_Saida.Name = "Lbl_Saida"
        Me.Lbl_Saida.Size = New System.Drawing.Size(33, 15)
    End Sub

End Class
