Partial Class Frm_Movimento_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tcl_Dados.Location = New System.Drawing.Point(3, 57)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(948, 589)
        Me.Tcl_Dados.TabIndex = 1
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.AutoScroll = True
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Tlp_Segmento_Media_Tensao_Instalar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Tlp_Segmento_Media_Tensao_Retirar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Pnt_Movimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Pat)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Segmento_Media_Tensao_Retirar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Pnt_Mov_Clas)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Segmento_Media_Tensao_Instalar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Pnt_Causas)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Os_Comercial)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Tlp_Segmento_Media_Tensao_Instalar
        '
        Me.Tlp_Segmento_Media_Tensao_Instalar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tlp_Segmento_Media_Tensao_Instalar.ColumnCount = 2
        Me.Tlp_Segmento_Media_Tensao_Instalar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Tlp_Segmento_Media_Tensao_Instalar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Tlp_Segmento_Media_Tensao_Instalar_Action, 0, 0)
        Me.Tlp_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Dwg_Segmento_Media_Tensao_Instalar, 1, 0)
        Me.Tlp_Segmento_Media_Tensao_Instalar.Location = New System.Drawing.Point(6, 874)
        Me.Tlp_Segmento_Media_Tensao_Instalar.MinimumSize = New System.Drawing.Size(912, 105)
        Me.Tlp_Segmento_Media_Tensao_Instalar.Name = "Tlp_Segmento_Media_Tensao_Instalar"
        Me.Tlp_Segmento_Media_Tensao_Instalar.RowCount = 1
        Me.Tlp_Segmento_Media_Tensao_Instalar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Media_Tensao_Instalar.Size = New System.Drawing.Size(912, 105)
        Me.Tlp_Segmento_Media_Tensao_Instalar.TabIndex = 8
        '
        'Tlp_Segmento_Media_Tensao_Instalar_Action
        '
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.ColumnCount = 1
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.Controls.Add(Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar, 0, 0)
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.Controls.Add(Me.Btn_Remove_Segmento_Media_Tensao_Instalar, 0, 1)
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.Name = "Tlp_Segmento_Media_Tensao_Instalar_Action"
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.RowCount = 2
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.Size = New System.Drawing.Size(41, 99)
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.TabIndex = 0
        '
        'Dwg_Segmento_Media_Tensao_Instalar
        '
        Me.Dwg_Segmento_Media_Tensao_Instalar.AllowUserToOrderColumns = True
        Me.Dwg_Segmento_Media_Tensao_Instalar.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Segmento_Media_Tensao_Instalar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dwg_Segmento_Media_Tensao_Instalar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Media_Tensao_Instalar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Segmento_Media_Tensao_Instalar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Segmento_Media_Tensao_Instalar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Dwg_Segmento_Media_Tensao_Instalar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Segmento_Media_Tensao_Instalar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Segmento_Media_Tensao_Instalar.EnableHeadersVisualStyles = False
        Me.Dwg_Segmento_Media_Tensao_Instalar.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Media_Tensao_Instalar.Location = New System.Drawing.Point(47, 0)
        Me.Dwg_Segmento_Media_Tensao_Instalar.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Segmento_Media_Tensao_Instalar.MultiSelect = False
        Me.Dwg_Segmento_Media_Tensao_Instalar.Name = "Dwg_Segmento_Media_Tensao_Instalar"
        Me.Dwg_Segmento_Media_Tensao_Instalar.ReadOnly = True
        Me.Dwg_Segmento_Media_Tensao_Instalar.RowHeadersVisible = False
        Me.Dwg_Segmento_Media_Tensao_Instalar.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Segmento_Media_Tensao_Instalar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Segmento_Media_Tensao_Instalar.ShowCellToolTips = False
        Me.Dwg_Segmento_Media_Tensao_Instalar.Size = New System.Drawing.Size(865, 105)
        Me.Dwg_Segmento_Media_Tensao_Instalar.TabIndex = 1
        Me.Dwg_Segmento_Media_Tensao_Instalar.TabStop = False
        '
        'Tlp_Segmento_Media_Tensao_Retirar
        '
        Me.Tlp_Segmento_Media_Tensao_Retirar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tlp_Segmento_Media_Tensao_Retirar.ColumnCount = 2
        Me.Tlp_Segmento_Media_Tensao_Retirar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Tlp_Segmento_Media_Tensao_Retirar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Tlp_Segmento_Media_Tensao_Retirar_Action, 0, 0)
        Me.Tlp_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Dwg_Segmento_Media_Tensao_Retirar, 1, 0)
        Me.Tlp_Segmento_Media_Tensao_Retirar.Location = New System.Drawing.Point(6, 529)
        Me.Tlp_Segmento_Media_Tensao_Retirar.MinimumSize = New System.Drawing.Size(912, 105)
        Me.Tlp_Segmento_Media_Tensao_Retirar.Name = "Tlp_Segmento_Media_Tensao_Retirar"
        Me.Tlp_Segmento_Media_Tensao_Retirar.RowCount = 1
        Me.Tlp_Segmento_Media_Tensao_Retirar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Segmento_Media_Tensao_Retirar.Size = New System.Drawing.Size(912, 105)
        Me.Tlp_Segmento_Media_Tensao_Retirar.TabIndex = 6
        '
        'Tlp_Segmento_Media_Tensao_Retirar_Action
        '
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.ColumnCount = 1
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.Controls.Add(Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar, 0, 0)
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.Controls.Add(Me.Btn_Remove_Segmento_Media_Tensao_Retirar, 0, 1)
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.Name = "Tlp_Segmento_Media_Tensao_Retirar_Action"
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.RowCount = 2
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.Size = New System.Drawing.Size(41, 99)
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.TabIndex = 0
        '
        'Dwg_Segmento_Media_Tensao_Retirar
        '
        Me.Dwg_Segmento_Media_Tensao_Retirar.AllowUserToOrderColumns = True
        Me.Dwg_Segmento_Media_Tensao_Retirar.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Segmento_Media_Tensao_Retirar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dwg_Segmento_Media_Tensao_Retirar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Media_Tensao_Retirar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Segmento_Media_Tensao_Retirar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Segmento_Media_Tensao_Retirar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Dwg_Segmento_Media_Tensao_Retirar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Segmento_Media_Tensao_Retirar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Segmento_Media_Tensao_Retirar.EnableHeadersVisualStyles = False
        Me.Dwg_Segmento_Media_Tensao_Retirar.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Media_Tensao_Retirar.Location = New System.Drawing.Point(47, 0)
        Me.Dwg_Segmento_Media_Tensao_Retirar.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Segmento_Media_Tensao_Retirar.MultiSelect = False
        Me.Dwg_Segmento_Media_Tensao_Retirar.Name = "Dwg_Segmento_Media_Tensao_Retirar"
        Me.Dwg_Segmento_Media_Tensao_Retirar.ReadOnly = True
        Me.Dwg_Segmento_Media_Tensao_Retirar.RowHeadersVisible = False
        Me.Dwg_Segmento_Media_Tensao_Retirar.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Segmento_Media_Tensao_Retirar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Segmento_Media_Tensao_Retirar.ShowCellToolTips = False
        Me.Dwg_Segmento_Media_Tensao_Retirar.Size = New System.Drawing.Size(865, 105)
        Me.Dwg_Segmento_Media_Tensao_Retirar.TabIndex = 1
        Me.Dwg_Segmento_Media_Tensao_Retirar.TabStop = False
        '
        'Gbx_Tipo_Pnt_Movimento
        '
        Me.Gbx_Tipo_Pnt_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        'Gbx_Pat
        '
        Me.Gbx_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        'Txt_Sg_Tipo_Motivo_Movimento
        '
        Me.Txt_Sg_Tipo_Motivo_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(344, 16)
        Me.Txt_Sg_Tipo_Motivo_Movimento.MaxLength = 2
        Me.Txt_Sg_Tipo_Motivo_Movimento.Name = "Txt_Sg_Tipo_Motivo_Movimento"
        Me.Txt_Sg_Tipo_Motivo_Movimento.ReadOnly = True
        Me.Txt_Sg_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Motivo_Movimento.TabIndex = 8
        Me.Txt_Sg_Tipo_Motivo_Movimento.TabStop = False
        Me.Txt_Sg_Tipo_Motivo_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Motivo_Movimento
        '
        Me.Lbl_Tipo_Motivo_Movimento.AutoSize = True
        Me.Lbl_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Motivo_Movimento.Name = "Lbl_Tipo_Motivo_Movimento"
        Me.Lbl_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(48, 15)
        Me.Lbl_Tipo_Motivo_Movimento.TabIndex = 0
        Me.Lbl_Tipo_Motivo_Movimento.Text = "Motivo:"
        Me.Lbl_Tipo_Motivo_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Motivo_Movimento
        '
        Me.Txt_Ds_Tipo_Motivo_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Motivo_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(381, 16)
        Me.Txt_Ds_Tipo_Motivo_Movimento.MaxLength = 255
        Me.Txt_Ds_Tipo_Motivo_Movimento.Name = "Txt_Ds_Tipo_Motivo_Movimento"
        Me.Txt_Ds_Tipo_Motivo_Movimento.ReadOnly = True
        Me.Txt_Ds_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(525, 23)
        Me.Txt_Ds_Tipo_Motivo_Movimento.TabIndex = 9
        Me.Txt_Ds_Tipo_Motivo_Movimento.TabStop = False
        '
        'Txt_Id_Tipo_Motivo_Movimento
        '
        Me.Txt_Id_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Tipo_Motivo_Movimento.MaxLength = 20
        Me.Txt_Id_Tipo_Motivo_Movimento.Name = "Txt_Id_Tipo_Motivo_Movimento"
        Me.Txt_Id_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Motivo_Movimento.TabIndex = 1
        Me.Txt_Id_Tipo_Motivo_Movimento.Text = "0"
        Me.Txt_Id_Tipo_Motivo_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Observacao
        '
        Me.Lbl_Observacao.AutoSize = True
        Me.Lbl_Observacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Observacao.Location = New System.Drawing.Point(6, 68)
        Me.Lbl_Observacao.Name = "Lbl_Observacao"
        Me.Lbl_Observacao.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Observacao.TabIndex = 20
        Me.Lbl_Observacao.Text = "Obs.:"
        Me.Lbl_Observacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Observacao
        '
        Me.Txt_Observacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Observacao.Location = New System.Drawing.Point(73, 64)
        Me.Txt_Observacao.MaxLength = 255
        Me.Txt_Observacao.Multiline = True
        Me.Txt_Observacao.Name = "Txt_Observacao"
        Me.Txt_Observacao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Observacao.Size = New System.Drawing.Size(833, 39)
        Me.Txt_Observacao.TabIndex = 21
        '
        'Gbx_Segmento_Media_Tensao_Instalar
        '
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Vl_Total_Kg_Fase_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Vl_Fator_Conversao_Neutro_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Id_Situacao_Segmento_Media_Tensao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Sg_Situacao_Segmento_Media_Tensao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Situacao_Segmento_Media_Tensao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Vl_Fator_Conversao_Fase_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Ds_Situacao_Segmento_Media_Tensao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Dt_Instalacao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Dt_Instalacao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Dt_Retirado_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Dt_Retirado_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Vl_Total_Kg_Neutro_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Pat_Det_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Id_Pat_Det_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Vl_Total_Comprimento_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Regiao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Vl_Comprimento_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Id_Regiao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Vl_Comprimento_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Qt_Fases_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Sg_Regiao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Ds_Regiao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Qt_Fios_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Sg_Segmento_Media_Tensao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Sg_Segmento_Media_Tensao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Id_Segmento_Condutor_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Ds_Segmento_Condutor_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Segmento_Condutor_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Sg_Segmento_Condutor_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Material_Almox_Fase_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Ds_Segmento_Media_Tensao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Ds_Material_Almox_Fase_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Ds_Segmento_Media_Tensao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Id_Material_Almox_Fase_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Id_Segmento_Media_Tensao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Material_Almox_Neutro_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Id_Segmento_Media_Tensao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Ds_Material_Almox_Neutro_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Txt_Id_Material_Almox_Neutro_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Btn_Cadastro_Segmento_Media_Tensao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Btn_Localiza_Segmento_Media_Tensao_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Vl_Total_Comprimento_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Vl_Total_Kg_Fase_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Vl_Total_Kg_Neutro_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Qt_Fios_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Qt_Fases_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Vl_Fator_Conversao_Neutro_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Controls.Add(Me.Lbl_Vl_Fator_Conversao_Fase_New)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Location = New System.Drawing.Point(6, 636)
        Me.Gbx_Segmento_Media_Tensao_Instalar.MinimumSize = New System.Drawing.Size(912, 236)
        Me.Gbx_Segmento_Media_Tensao_Instalar.Name = "Gbx_Segmento_Media_Tensao_Instalar"
        Me.Gbx_Segmento_Media_Tensao_Instalar.Size = New System.Drawing.Size(912, 236)
        Me.Gbx_Segmento_Media_Tensao_Instalar.TabIndex = 7
        Me.Gbx_Segmento_Media_Tensao_Instalar.TabStop = False
        Me.Gbx_Segmento_Media_Tensao_Instalar.Text = "Segmento de Média Tensão - Instalar"
        '
        'Txt_Vl_Fator_Conversao_Neutro_New
        '
        Me.Txt_Vl_Fator_Conversao_Neutro_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vl_Fator_Conversao_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Fator_Conversao_Neutro_New.Location = New System.Drawing.Point(845, 184)
        Me.Txt_Vl_Fator_Conversao_Neutro_New.MaxLength = 17
        Me.Txt_Vl_Fator_Conversao_Neutro_New.Name = "Txt_Vl_Fator_Conversao_Neutro_New"
        Me.Txt_Vl_Fator_Conversao_Neutro_New.ReadOnly = True
        Me.Txt_Vl_Fator_Conversao_Neutro_New.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Vl_Fator_Conversao_Neutro_New.TabIndex = 48
        Me.Txt_Vl_Fator_Conversao_Neutro_New.TabStop = False
        Me.Txt_Vl_Fator_Conversao_Neutro_New.Text = "0,00"
        Me.Txt_Vl_Fator_Conversao_Neutro_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Situacao_Segmento_Media_Tensao_New
        '
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_New.Location = New System.Drawing.Point(73, 208)
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_New.MaxLength = 20
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_New.Name = "Txt_Id_Situacao_Segmento_Media_Tensao_New"
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_New.ReadOnly = True
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_New.TabIndex = 50
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_New.TabStop = False
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_New.Text = "0"
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Segmento_Media_Tensao_New
        '
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_New.Location = New System.Drawing.Point(204, 208)
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_New.MaxLength = 2
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_New.Name = "Txt_Sg_Situacao_Segmento_Media_Tensao_New"
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_New.ReadOnly = True
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_New.Size = New System.Drawing.Size(39, 23)
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_New.TabIndex = 51
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_New.TabStop = False
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Situacao_Segmento_Media_Tensao_New
        '
        Me.Lbl_Situacao_Segmento_Media_Tensao_New.AutoSize = True
        Me.Lbl_Situacao_Segmento_Media_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Segmento_Media_Tensao_New.Location = New System.Drawing.Point(6, 212)
        Me.Lbl_Situacao_Segmento_Media_Tensao_New.Name = "Lbl_Situacao_Segmento_Media_Tensao_New"
        Me.Lbl_Situacao_Segmento_Media_Tensao_New.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Segmento_Media_Tensao_New.TabIndex = 49
        Me.Lbl_Situacao_Segmento_Media_Tensao_New.Text = "Situação:"
        Me.Lbl_Situacao_Segmento_Media_Tensao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Fator_Conversao_Fase_New
        '
        Me.Txt_Vl_Fator_Conversao_Fase_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vl_Fator_Conversao_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Fator_Conversao_Fase_New.Location = New System.Drawing.Point(845, 160)
        Me.Txt_Vl_Fator_Conversao_Fase_New.MaxLength = 17
        Me.Txt_Vl_Fator_Conversao_Fase_New.Name = "Txt_Vl_Fator_Conversao_Fase_New"
        Me.Txt_Vl_Fator_Conversao_Fase_New.ReadOnly = True
        Me.Txt_Vl_Fator_Conversao_Fase_New.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Vl_Fator_Conversao_Fase_New.TabIndex = 43
        Me.Txt_Vl_Fator_Conversao_Fase_New.TabStop = False
        Me.Txt_Vl_Fator_Conversao_Fase_New.Text = "0,00"
        Me.Txt_Vl_Fator_Conversao_Fase_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Situacao_Segmento_Media_Tensao_New
        '
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_New.Location = New System.Drawing.Point(244, 208)
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_New.MaxLength = 255
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_New.Name = "Txt_Ds_Situacao_Segmento_Media_Tensao_New"
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_New.ReadOnly = True
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_New.Size = New System.Drawing.Size(662, 23)
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_New.TabIndex = 52
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_New.TabStop = False
        '
        'Txt_Dt_Instalacao_New
        '
        Me.Txt_Dt_Instalacao_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Instalacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Instalacao_New.Location = New System.Drawing.Point(834, 64)
        Me.Txt_Dt_Instalacao_New.MaxLength = 255
        Me.Txt_Dt_Instalacao_New.Name = "Txt_Dt_Instalacao_New"
        Me.Txt_Dt_Instalacao_New.ReadOnly = True
        Me.Txt_Dt_Instalacao_New.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Instalacao_New.TabIndex = 17
        Me.Txt_Dt_Instalacao_New.TabStop = False
        Me.Txt_Dt_Instalacao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Instalacao_New
        '
        Me.Lbl_Dt_Instalacao_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao_New.AutoSize = True
        Me.Lbl_Dt_Instalacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao_New.Location = New System.Drawing.Point(744, 68)
        Me.Lbl_Dt_Instalacao_New.Name = "Lbl_Dt_Instalacao_New"
        Me.Lbl_Dt_Instalacao_New.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Dt_Instalacao_New.TabIndex = 16
        Me.Lbl_Dt_Instalacao_New.Text = "Últ.Instalação:"
        Me.Lbl_Dt_Instalacao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Dt_Retirado_New
        '
        Me.Txt_Dt_Retirado_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Retirado_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Retirado_New.Location = New System.Drawing.Point(655, 64)
        Me.Txt_Dt_Retirado_New.MaxLength = 255
        Me.Txt_Dt_Retirado_New.Name = "Txt_Dt_Retirado_New"
        Me.Txt_Dt_Retirado_New.ReadOnly = True
        Me.Txt_Dt_Retirado_New.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Retirado_New.TabIndex = 15
        Me.Txt_Dt_Retirado_New.TabStop = False
        Me.Txt_Dt_Retirado_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Retirado_New
        '
        Me.Lbl_Dt_Retirado_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado_New.AutoSize = True
        Me.Lbl_Dt_Retirado_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado_New.Location = New System.Drawing.Point(578, 68)
        Me.Lbl_Dt_Retirado_New.Name = "Lbl_Dt_Retirado_New"
        Me.Lbl_Dt_Retirado_New.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Dt_Retirado_New.TabIndex = 14
        Me.Lbl_Dt_Retirado_New.Text = "Últ.Retirada:"
        Me.Lbl_Dt_Retirado_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_New
        '
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(375, 88)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.MaxLength = 255
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_New"
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.ReadOnly = True
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(531, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.TabIndex = 22
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.TabStop = False
        '
        'Lbl_Pat_Det_New
        '
        Me.Lbl_Pat_Det_New.AutoSize = True
        Me.Lbl_Pat_Det_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Det_New.Location = New System.Drawing.Point(6, 92)
        Me.Lbl_Pat_Det_New.Name = "Lbl_Pat_Det_New"
        Me.Lbl_Pat_Det_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Pat_Det_New.TabIndex = 18
        Me.Lbl_Pat_Det_New.Text = "Vida:"
        Me.Lbl_Pat_Det_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat_Det_New
        '
        Me.Txt_Id_Pat_Det_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat_Det_New.Location = New System.Drawing.Point(73, 88)
        Me.Txt_Id_Pat_Det_New.MaxLength = 20
        Me.Txt_Id_Pat_Det_New.Name = "Txt_Id_Pat_Det_New"
        Me.Txt_Id_Pat_Det_New.ReadOnly = True
        Me.Txt_Id_Pat_Det_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat_Det_New.TabIndex = 19
        Me.Txt_Id_Pat_Det_New.TabStop = False
        Me.Txt_Id_Pat_Det_New.Text = "0"
        Me.Txt_Id_Pat_Det_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New
        '
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(204, 88)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.MaxLength = 10
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New"
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.ReadOnly = True
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(39, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TabIndex = 20
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_New
        '
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(244, 88)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_New"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabIndex = 21
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabStop = False
        '
        'Lbl_Regiao_New
        '
        Me.Lbl_Regiao_New.AutoSize = True
        Me.Lbl_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao_New.Location = New System.Drawing.Point(6, 68)
        Me.Lbl_Regiao_New.Name = "Lbl_Regiao_New"
        Me.Lbl_Regiao_New.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao_New.TabIndex = 10
        Me.Lbl_Regiao_New.Text = "Região:"
        Me.Lbl_Regiao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Regiao_New
        '
        Me.Txt_Id_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao_New.Location = New System.Drawing.Point(73, 64)
        Me.Txt_Id_Regiao_New.MaxLength = 20
        Me.Txt_Id_Regiao_New.Name = "Txt_Id_Regiao_New"
        Me.Txt_Id_Regiao_New.ReadOnly = True
        Me.Txt_Id_Regiao_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao_New.TabIndex = 11
        Me.Txt_Id_Regiao_New.TabStop = False
        Me.Txt_Id_Regiao_New.Text = "0"
        Me.Txt_Id_Regiao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Regiao_New
        '
        Me.Txt_Sg_Regiao_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao_New.Location = New System.Drawing.Point(204, 64)
        Me.Txt_Sg_Regiao_New.MaxLength = 2
        Me.Txt_Sg_Regiao_New.Name = "Txt_Sg_Regiao_New"
        Me.Txt_Sg_Regiao_New.ReadOnly = True
        Me.Txt_Sg_Regiao_New.Size = New System.Drawing.Size(39, 23)
        Me.Txt_Sg_Regiao_New.TabIndex = 12
        Me.Txt_Sg_Regiao_New.TabStop = False
        Me.Txt_Sg_Regiao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Regiao_New
        '
        Me.Txt_Ds_Regiao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao_New.Location = New System.Drawing.Point(244, 64)
        Me.Txt_Ds_Regiao_New.MaxLength = 255
        Me.Txt_Ds_Regiao_New.Name = "Txt_Ds_Regiao_New"
        Me.Txt_Ds_Regiao_New.ReadOnly = True
        Me.Txt_Ds_Regiao_New.Size = New System.Drawing.Size(332, 23)
        Me.Txt_Ds_Regiao_New.TabIndex = 13
        Me.Txt_Ds_Regiao_New.TabStop = False
        '
        'Txt_Sg_Segmento_Media_Tensao_New
        '
        Me.Txt_Sg_Segmento_Media_Tensao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Segmento_Media_Tensao_New.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sg_Segmento_Media_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Media_Tensao_New.Location = New System.Drawing.Point(288, 16)
        Me.Txt_Sg_Segmento_Media_Tensao_New.MaxLength = 30
        Me.Txt_Sg_Segmento_Media_Tensao_New.Name = "Txt_Sg_Segmento_Media_Tensao_New"
        Me.Txt_Sg_Segmento_Media_Tensao_New.ReadOnly = True
        Me.Txt_Sg_Segmento_Media_Tensao_New.Size = New System.Drawing.Size(422, 23)
        Me.Txt_Sg_Segmento_Media_Tensao_New.TabIndex = 5
        Me.Txt_Sg_Segmento_Media_Tensao_New.TabStop = False
        '
        'Lbl_Sg_Segmento_Media_Tensao_New
        '
        Me.Lbl_Sg_Segmento_Media_Tensao_New.AutoSize = True
        Me.Lbl_Sg_Segmento_Media_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sg_Segmento_Media_Tensao_New.Location = New System.Drawing.Point(252, 20)
        Me.Lbl_Sg_Segmento_Media_Tensao_New.Name = "Lbl_Sg_Segmento_Media_Tensao_New"
        Me.Lbl_Sg_Segmento_Media_Tensao_New.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Sg_Segmento_Media_Tensao_New.TabIndex = 4
        Me.Lbl_Sg_Segmento_Media_Tensao_New.Text = "Sigla:"
        Me.Lbl_Sg_Segmento_Media_Tensao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Instalacao
        '
        Me.Lbl_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(727, 20)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(78, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 6
        Me.Lbl_Dt_Instalacao.Text = "Instalado em:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Instalacao
        '
        Me.Dtp_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(811, 16)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 7
        '
        'Txt_Ds_Segmento_Media_Tensao_New
        '
        Me.Txt_Ds_Segmento_Media_Tensao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Media_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Media_Tensao_New.Location = New System.Drawing.Point(73, 40)
        Me.Txt_Ds_Segmento_Media_Tensao_New.MaxLength = 255
        Me.Txt_Ds_Segmento_Media_Tensao_New.Name = "Txt_Ds_Segmento_Media_Tensao_New"
        Me.Txt_Ds_Segmento_Media_Tensao_New.ReadOnly = True
        Me.Txt_Ds_Segmento_Media_Tensao_New.Size = New System.Drawing.Size(833, 23)
        Me.Txt_Ds_Segmento_Media_Tensao_New.TabIndex = 9
        Me.Txt_Ds_Segmento_Media_Tensao_New.TabStop = False
        '
        'Lbl_Ds_Segmento_Media_Tensao_New
        '
        Me.Lbl_Ds_Segmento_Media_Tensao_New.AutoSize = True
        Me.Lbl_Ds_Segmento_Media_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Segmento_Media_Tensao_New.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Ds_Segmento_Media_Tensao_New.Name = "Lbl_Ds_Segmento_Media_Tensao_New"
        Me.Lbl_Ds_Segmento_Media_Tensao_New.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Segmento_Media_Tensao_New.TabIndex = 8
        Me.Lbl_Ds_Segmento_Media_Tensao_New.Text = "Descrição:"
        Me.Lbl_Ds_Segmento_Media_Tensao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Segmento_Media_Tensao_New
        '
        Me.Txt_Id_Segmento_Media_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Media_Tensao_New.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Segmento_Media_Tensao_New.MaxLength = 20
        Me.Txt_Id_Segmento_Media_Tensao_New.Name = "Txt_Id_Segmento_Media_Tensao_New"
        Me.Txt_Id_Segmento_Media_Tensao_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Media_Tensao_New.TabIndex = 1
        Me.Txt_Id_Segmento_Media_Tensao_New.Text = "0"
        Me.Txt_Id_Segmento_Media_Tensao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Segmento_Media_Tensao_New
        '
        Me.Lbl_Id_Segmento_Media_Tensao_New.AutoSize = True
        Me.Lbl_Id_Segmento_Media_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Segmento_Media_Tensao_New.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Segmento_Media_Tensao_New.Name = "Lbl_Id_Segmento_Media_Tensao_New"
        Me.Lbl_Id_Segmento_Media_Tensao_New.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Segmento_Media_Tensao_New.TabIndex = 0
        Me.Lbl_Id_Segmento_Media_Tensao_New.Text = "Código:"
        Me.Lbl_Id_Segmento_Media_Tensao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Fator_Conversao_Neutro_New
        '
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.AutoSize = True
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.Location = New System.Drawing.Point(812, 188)
    End Sub

End Class
